Partial Class frmPriceArrayList
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents lstPrices As System.Windows.Forms.ListBox
    Friend WithEvents btnDisplay As System.Windows.Forms.Button
    Friend WithEvents btnReverse As System.Windows.Forms.Button
    Friend WithEvents btnClrDisplay As System.Windows.Forms.Button
    Friend WithEvents btnSort As System.Windows.Forms.Button

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.lstPrices = New System.Windows.Forms.ListBox
        Me.btnDisplay = New System.Windows.Forms.Button
        Me.btnClrDisplay = New System.Windows.Forms.Button
        Me.btnSort = New System.Windows.Forms.Button
        Me.btnReverse = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnLoad = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(120, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Prices"
        '
        'lstPrices
        '
        Me.lstPrices.ItemHeight = 16
        Me.lstPrices.Location = New System.Drawing.Point(88, 48)
        Me.lstPrices.Name = "lstPrices"
        Me.lstPrices.Size = New System.Drawing.Size(144, 132)
        Me.lstPrices.TabIndex = 1
        '
        'btnDisplay
        '
        Me.btnDisplay.Location = New System.Drawing.Point(8, 200)
        Me.btnDisplay.Name = "btnDisplay"
        Me.btnDisplay.Size = New System.Drawing.Size(104, 40)
        Me.btnDisplay.TabIndex = 2
        Me.btnDisplay.Text = "Display Array"
        '
        'btnClrDisplay
        '
        Me.btnClrDisplay.Location = New System.Drawing.Point(128, 200)
        Me.btnClrDisplay.Name = "btnClrDisplay"
        Me.btnClrDisplay.Size = New System.Drawing.Size(104, 40)
        Me.btnClrDisplay.TabIndex = 3
        Me.btnClrDisplay.Text = "Clear Display"
        '
        'btnSort
        '
        Me.btnSort.Location = New System.Drawing.Point(248, 200)
        Me.btnSort.Name = "btnSort"
        Me.btnSort.Size = New System.Drawing.Size(104, 40)
        Me.btnSort.TabIndex = 4
        Me.btnSort.Text = "Sort Array"
        '
        'btnReverse
        '
        Me.btnReverse.Location = New System.Drawing.Point(8, 256)
        Me.btnReverse.Name = "btnReverse"
        Me.btnReverse.Size = New System.Drawing.Size(104, 40)
        Me.btnReverse.TabIndex = 5
        Me.btnReverse.Text = "Reverse Array"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(128, 256)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(104, 40)
        Me.btnAdd.TabIndex = 6
        Me.btnAdd.Text = "Add Price"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(8, 312)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(104, 40)
        Me.btnClear.TabIndex = 7
        Me.btnClear.Text = "Clear array"
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(248, 256)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(104, 40)
        Me.btnDelete.TabIndex = 8
        Me.btnDelete.Text = "Delete Price"
        '
        'btnLoad
        '
        Me.btnLoad.Location = New System.Drawing.Point(128, 312)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(104, 40)
        Me.btnLoad.TabIndex = 9
        Me.btnLoad.Text = "Load Array"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(248, 312)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(104, 40)
        Me.btnExit.TabIndex = 10
        Me.btnExit.Text = "Exit"
        '
        'frmPriceArrayList
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(368, 370)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnExit, Me.btnLoad, Me.btnDelete, Me.btnClear, Me.btnAdd, Me.btnReverse, Me.btnSort, Me.btnClrDisplay, Me.btnDisplay, Me.lstPrices, Me.Label1})
        Me.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmPriceArrayList"
        Me.Text = "Using ArrayList Class"
        Me.ResumeLayout(False)

    End Sub

End Class

Partial Class frmArrayInput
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblPriceList = New System.Windows.Forms.Label()
        Me.lstPrices = New System.Windows.Forms.ListBox()
        Me.btnDisplay = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnSumAverage = New System.Windows.Forms.Button()
        Me.lblSum = New System.Windows.Forms.Label()
        Me.txtSum = New System.Windows.Forms.TextBox()
        Me.lblAverage = New System.Windows.Forms.Label()
        Me.txtAverage = New System.Windows.Forms.TextBox()
        Me.btnMaxPrice = New System.Windows.Forms.Button()
        Me.lblMaxPrice = New System.Windows.Forms.Label()
        Me.txtMaxPrice = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lblPriceList
        '
        Me.lblPriceList.Location = New System.Drawing.Point(176, 32)
        Me.lblPriceList.Name = "lblPriceList"
        Me.lblPriceList.Size = New System.Drawing.Size(128, 24)
        Me.lblPriceList.TabIndex = 0
        Me.lblPriceList.Text = "Prices in Array"
        '
        'lstPrices
        '
        Me.lstPrices.ItemHeight = 16
        Me.lstPrices.Location = New System.Drawing.Point(184, 88)
        Me.lstPrices.Name = "lstPrices"
        Me.lstPrices.Size = New System.Drawing.Size(104, 116)
        Me.lstPrices.TabIndex = 1
        '
        'btnDisplay
        '
        Me.btnDisplay.Location = New System.Drawing.Point(40, 280)
        Me.btnDisplay.Name = "btnDisplay"
        Me.btnDisplay.Size = New System.Drawing.Size(72, 32)
        Me.btnDisplay.TabIndex = 2
        Me.btnDisplay.Text = "Display"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(200, 280)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(64, 32)
        Me.btnClear.TabIndex = 3
        Me.btnClear.Text = "Clear"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(352, 280)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(64, 32)
        Me.btnExit.TabIndex = 4
        Me.btnExit.Text = "Exit"
        '
        'btnSumAverage
        '
        Me.btnSumAverage.Location = New System.Drawing.Point(24, 40)
        Me.btnSumAverage.Name = "btnSumAverage"
        Me.btnSumAverage.Size = New System.Drawing.Size(112, 40)
        Me.btnSumAverage.TabIndex = 5
        Me.btnSumAverage.Text = "Sum and Average"
        '
        'lblSum
        '
        Me.lblSum.Location = New System.Drawing.Point(32, 112)
        Me.lblSum.Name = "lblSum"
        Me.lblSum.Size = New System.Drawing.Size(120, 32)
        Me.lblSum.TabIndex = 6
        Me.lblSum.Text = "Sum"
        '
        'txtSum
        '
        Me.txtSum.Location = New System.Drawing.Point(32, 152)
        Me.txtSum.Name = "txtSum"
        Me.txtSum.Size = New System.Drawing.Size(120, 22)
        Me.txtSum.TabIndex = 7
        Me.txtSum.Text = ""
        '
        'lblAverage
        '
        Me.lblAverage.Location = New System.Drawing.Point(32, 192)
        Me.lblAverage.Name = "lblAverage"
        Me.lblAverage.Size = New System.Drawing.Size(128, 24)
        Me.lblAverage.TabIndex = 8
        Me.lblAverage.Text = "Average"
        '
        'txtAverage
        '
        Me.txtAverage.Location = New System.Drawing.Point(32, 224)
        Me.txtAverage.Name = "txtAverage"
        Me.txtAverage.Size = New System.Drawing.Size(120, 22)
        Me.txtAverage.TabIndex = 9
        Me.txtAverage.Text = ""
        '
        'btnMaxPrice
        '
        Me.btnMaxPrice.Location = New System.Drawing.Point(344, 48)
        Me.btnMaxPrice.Name = "btnMaxPrice"
        Me.btnMaxPrice.Size = New System.Drawing.Size(128, 32)
        Me.btnMaxPrice.TabIndex = 10
        Me.btnMaxPrice.Text = "Find Max Price"
        '
        'lblMaxPrice
        '
        Me.lblMaxPrice.Location = New System.Drawing.Point(376, 104)
        Me.lblMaxPrice.Name = "lblMaxPrice"
        Me.lblMaxPrice.Size = New System.Drawing.Size(72, 24)
        Me.lblMaxPrice.TabIndex = 11
        Me.lblMaxPrice.Text = "Max Price"
        '
        'txtMaxPrice
        '
        Me.txtMaxPrice.Location = New System.Drawing.Point(344, 136)
        Me.txtMaxPrice.Name = "txtMaxPrice"
        Me.txtMaxPrice.Size = New System.Drawing.Size(136, 22)
        Me.txtMaxPrice.TabIndex = 12
        Me.txtMaxPrice.Text = ""
        '
        'frmArrayInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 15)
        Me.ClientSize = New System.Drawing.Size(496, 338)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtMaxPrice, Me.lblMaxPrice, Me.btnMaxPrice, Me.txtAverage, Me.lblAverage, Me.txtSum, Me.lblSum, Me.btnSumAverage, Me.btnExit, Me.btnClear, Me.btnDisplay, Me.lstPrices, Me.lblPriceList})
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmArrayInput"
        Me.Text = "Array Input"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnSumAverage As System.Windows.Forms.Button
    Friend WithEvents txtAverage As System.Windows.Forms.TextBox
    Friend WithEvents lblSum As System.Windows.Forms.Label
    Friend WithEvents txtSum As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblAverage As System.Windows.Forms.Label
    Friend WithEvents lblMaxPrice As System.Windows.Forms.Label
    Friend WithEvents btnMaxPrice As System.Windows.Forms.Button
    Friend WithEvents lblPriceList As System.Windows.Forms.Label
    Friend WithEvents lstPrices As System.Windows.Forms.ListBox
    Friend WithEvents btnDisplay As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button

End Class

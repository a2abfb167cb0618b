Partial Class frmRevenue
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnRegion = New System.Windows.Forms.Button()
        Me.btnProducts = New System.Windows.Forms.Button()
        Me.lstSums = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.SystemColors.Control
        Me.btnExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnExit.Location = New System.Drawing.Point(208, 192)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnExit.Size = New System.Drawing.Size(81, 33)
        Me.btnExit.TabIndex = 3
        Me.btnExit.Text = "Exit"
        '
        'btnRegion
        '
        Me.btnRegion.BackColor = System.Drawing.SystemColors.Control
        Me.btnRegion.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnRegion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRegion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnRegion.Location = New System.Drawing.Point(112, 192)
        Me.btnRegion.Name = "btnRegion"
        Me.btnRegion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnRegion.Size = New System.Drawing.Size(81, 33)
        Me.btnRegion.TabIndex = 2
        Me.btnRegion.Text = "Total by Region"
        '
        'btnProducts
        '
        Me.btnProducts.BackColor = System.Drawing.SystemColors.Control
        Me.btnProducts.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnProducts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProducts.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnProducts.Location = New System.Drawing.Point(16, 192)
        Me.btnProducts.Name = "btnProducts"
        Me.btnProducts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnProducts.Size = New System.Drawing.Size(81, 33)
        Me.btnProducts.TabIndex = 1
        Me.btnProducts.Text = "Total by Product"
        '
        'lstSums
        '
        Me.lstSums.BackColor = System.Drawing.SystemColors.Window
        Me.lstSums.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstSums.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSums.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSums.ItemHeight = 14
        Me.lstSums.Location = New System.Drawing.Point(72, 40)
        Me.lstSums.Name = "lstSums"
        Me.lstSums.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstSums.Size = New System.Drawing.Size(169, 102)
        Me.lstSums.TabIndex = 0
        '
        'frmRevenue
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(304, 258)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnExit, Me.btnRegion, Me.btnProducts, Me.lstSums})
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "frmRevenue"
        Me.Text = "Product and Regional Sums"
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents btnExit As System.Windows.Forms.Button
    Public WithEvents btnRegion As System.Windows.Forms.Button
    Public WithEvents lstSums As System.Windows.Forms.ListBox
    Public WithEvents btnProducts As System.Windows.Forms.Button
End Class

Partial Friend Class frmForNext 
    Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents lblSum As System.Windows.Forms.Label
	Public WithEvents lblEntries As System.Windows.Forms.Label
	Public WithEvents lblNumValues As System.Windows.Forms.Label
	Public WithEvents txtNumValues As System.Windows.Forms.TextBox
	Public WithEvents txtSum As System.Windows.Forms.TextBox
	Friend WithEvents btnPrint As System.Windows.Forms.Button
    Public WithEvents btnCalc As System.Windows.Forms.Button
    Public WithEvents btnClear As System.Windows.Forms.Button
    Public WithEvents lstEntries As System.Windows.Forms.ListBox
    Public WithEvents btnExit As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.lstEntries = New System.Windows.Forms.ListBox
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnCalc = New System.Windows.Forms.Button
        Me.txtSum = New System.Windows.Forms.TextBox
        Me.txtNumValues = New System.Windows.Forms.TextBox
        Me.lblEntries = New System.Windows.Forms.Label
        Me.lblSum = New System.Windows.Forms.Label
        Me.lblNumValues = New System.Windows.Forms.Label
        Me.btnPrint = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lstEntries
        '
        Me.lstEntries.BackColor = System.Drawing.SystemColors.Window
        Me.lstEntries.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstEntries.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstEntries.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstEntries.ItemHeight = 14
        Me.lstEntries.Location = New System.Drawing.Point(288, 56)
        Me.lstEntries.Name = "lstEntries"
        Me.lstEntries.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstEntries.Size = New System.Drawing.Size(81, 88)
        Me.lstEntries.TabIndex = 5
        Me.lstEntries.TabStop = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.SystemColors.Control
        Me.btnExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnExit.Location = New System.Drawing.Point(328, 184)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnExit.Size = New System.Drawing.Size(81, 33)
        Me.btnExit.TabIndex = 4
        Me.btnExit.Text = "Exit"
        '
        'btnClear
        '
        Me.btnClear.BackColor = System.Drawing.SystemColors.Control
        Me.btnClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnClear.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnClear.Location = New System.Drawing.Point(224, 184)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnClear.Size = New System.Drawing.Size(81, 33)
        Me.btnClear.TabIndex = 3
        Me.btnClear.Text = "Clear"
        '
        'btnCalc
        '
        Me.btnCalc.BackColor = System.Drawing.SystemColors.Control
        Me.btnCalc.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCalc.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCalc.Location = New System.Drawing.Point(16, 184)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnCalc.Size = New System.Drawing.Size(81, 33)
        Me.btnCalc.TabIndex = 1
        Me.btnCalc.Text = "Calculate"
        '
        'txtSum
        '
        Me.txtSum.AcceptsReturn = True
        Me.txtSum.AutoSize = False
        Me.txtSum.BackColor = System.Drawing.SystemColors.Window
        Me.txtSum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSum.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSum.Location = New System.Drawing.Point(104, 112)
        Me.txtSum.MaxLength = 0
        Me.txtSum.Name = "txtSum"
        Me.txtSum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSum.Size = New System.Drawing.Size(81, 33)
        Me.txtSum.TabIndex = 2
        Me.txtSum.TabStop = False
        Me.txtSum.Text = ""
        '
        'txtNumValues
        '
        Me.txtNumValues.AcceptsReturn = True
        Me.txtNumValues.AutoSize = False
        Me.txtNumValues.BackColor = System.Drawing.SystemColors.Window
        Me.txtNumValues.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNumValues.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumValues.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNumValues.Location = New System.Drawing.Point(104, 56)
        Me.txtNumValues.MaxLength = 0
        Me.txtNumValues.Name = "txtNumValues"
        Me.txtNumValues.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNumValues.Size = New System.Drawing.Size(81, 33)
        Me.txtNumValues.TabIndex = 0
        Me.txtNumValues.Text = ""
        '
        'lblEntries
        '
        Me.lblEntries.BackColor = System.Drawing.SystemColors.Control
        Me.lblEntries.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEntries.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntries.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEntries.Location = New System.Drawing.Point(288, 32)
        Me.lblEntries.Name = "lblEntries"
        Me.lblEntries.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEntries.Size = New System.Drawing.Size(81, 17)
        Me.lblEntries.TabIndex = 8
        Me.lblEntries.Text = "Entries"
        Me.lblEntries.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSum
        '
        Me.lblSum.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSum.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSum.Location = New System.Drawing.Point(8, 120)
        Me.lblSum.Name = "lblSum"
        Me.lblSum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSum.Size = New System.Drawing.Size(89, 33)
        Me.lblSum.TabIndex = 7
        Me.lblSum.Text = "Sum of Values"
        Me.lblSum.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblNumValues
        '
        Me.lblNumValues.BackColor = System.Drawing.SystemColors.Control
        Me.lblNumValues.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNumValues.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumValues.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumValues.Location = New System.Drawing.Point(8, 64)
        Me.lblNumValues.Name = "lblNumValues"
        Me.lblNumValues.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNumValues.Size = New System.Drawing.Size(89, 33)
        Me.lblNumValues.TabIndex = 6
        Me.lblNumValues.Text = "Number of Values"
        Me.lblNumValues.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(112, 184)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 32)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "Print"
        '
        'frmForNext
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(424, 239)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnPrint, Me.lstEntries, Me.btnExit, Me.btnClear, Me.btnCalc, Me.txtSum, Me.txtNumValues, Me.lblEntries, Me.lblSum, Me.lblNumValues})
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "frmForNext"
        Me.Text = "For-next Loop for Summing and Counting"
        Me.ResumeLayout(False)

	End Sub
End Class

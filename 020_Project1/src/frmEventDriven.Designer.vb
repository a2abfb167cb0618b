Partial Class frmEventDriven
#Region "Windows Form Designer generated code "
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
	Public WithEvents btnClear As System.Windows.Forms.Button
	Public WithEvents txtSum As System.Windows.Forms.TextBox
	Public WithEvents lblSum As System.Windows.Forms.Label
	Public WithEvents lblNumValues As System.Windows.Forms.Label
	Public WithEvents txtNumValues As System.Windows.Forms.TextBox
	Friend WithEvents txtTheValue As System.Windows.Forms.TextBox
	Public WithEvents btnExit As System.Windows.Forms.Button
	Public WithEvents lblEntries As System.Windows.Forms.Label
	Public WithEvents lstEntries As System.Windows.Forms.ListBox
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
		Me.lblValue = New System.Windows.Forms.Label
		Me.txtTheValue = New System.Windows.Forms.TextBox
		Me.SuspendLayout()
		Me.lstEntries.BackColor = System.Drawing.SystemColors.Window
		Me.lstEntries.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstEntries.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstEntries.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstEntries.ItemHeight = 14
		Me.lstEntries.Location = New System.Drawing.Point(288, 56)
		Me.lstEntries.Name = "lstEntries"
		Me.lstEntries.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstEntries.Size = New System.Drawing.Size(81, 88)
		Me.lstEntries.TabIndex = 6
		Me.btnExit.BackColor = System.Drawing.SystemColors.Control
		Me.btnExit.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnExit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnExit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnExit.Location = New System.Drawing.Point(312, 232)
		Me.btnExit.Name = "btnExit"
		Me.btnExit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnExit.Size = New System.Drawing.Size(81, 33)
		Me.btnExit.TabIndex = 5
		Me.btnExit.Text = "Exit"
		Me.btnClear.BackColor = System.Drawing.SystemColors.Control
		Me.btnClear.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnClear.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnClear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnClear.Location = New System.Drawing.Point(184, 232)
		Me.btnClear.Name = "btnClear"
		Me.btnClear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnClear.Size = New System.Drawing.Size(81, 33)
		Me.btnClear.TabIndex = 4
		Me.btnClear.Text = "Clear"
		Me.btnCalc.BackColor = System.Drawing.SystemColors.Control
		Me.btnCalc.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnCalc.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnCalc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnCalc.Location = New System.Drawing.Point(48, 232)
		Me.btnCalc.Name = "btnCalc"
		Me.btnCalc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnCalc.Size = New System.Drawing.Size(81, 33)
		Me.btnCalc.TabIndex = 1
		Me.btnCalc.Text = "Calculate"
		Me.txtSum.AcceptsReturn = True
		Me.txtSum.AutoSize = False
		Me.txtSum.BackColor = System.Drawing.SystemColors.Window
		Me.txtSum.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSum.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSum.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSum.Location = New System.Drawing.Point(104, 168)
		Me.txtSum.MaxLength = 0
		Me.txtSum.Name = "txtSum"
		Me.txtSum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSum.Size = New System.Drawing.Size(81, 20)
		Me.txtSum.TabIndex = 3
		Me.txtSum.Text = ""
		Me.txtNumValues.AcceptsReturn = True
		Me.txtNumValues.AutoSize = False
		Me.txtNumValues.BackColor = System.Drawing.SystemColors.Window
		Me.txtNumValues.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNumValues.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtNumValues.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNumValues.Location = New System.Drawing.Point(104, 112)
		Me.txtNumValues.MaxLength = 0
		Me.txtNumValues.Name = "txtNumValues"
		Me.txtNumValues.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNumValues.Size = New System.Drawing.Size(81, 20)
		Me.txtNumValues.TabIndex = 2
		Me.txtNumValues.Text = ""
		Me.lblEntries.BackColor = System.Drawing.SystemColors.Control
		Me.lblEntries.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblEntries.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblEntries.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblEntries.Location = New System.Drawing.Point(288, 32)
		Me.lblEntries.Name = "lblEntries"
		Me.lblEntries.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblEntries.Size = New System.Drawing.Size(81, 17)
		Me.lblEntries.TabIndex = 10
		Me.lblEntries.Text = "Entries"
		Me.lblEntries.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblSum.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSum.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSum.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSum.Location = New System.Drawing.Point(8, 176)
		Me.lblSum.Name = "lblSum"
		Me.lblSum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSum.Size = New System.Drawing.Size(89, 33)
		Me.lblSum.TabIndex = 9
		Me.lblSum.Text = "Sum of Values"
		Me.lblSum.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblNumValues.BackColor = System.Drawing.SystemColors.Control
		Me.lblNumValues.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNumValues.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNumValues.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNumValues.Location = New System.Drawing.Point(8, 120)
		Me.lblNumValues.Name = "lblNumValues"
		Me.lblNumValues.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNumValues.Size = New System.Drawing.Size(89, 33)
		Me.lblNumValues.TabIndex = 8
		Me.lblNumValues.Text = "Number of Values"
		Me.lblNumValues.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblValue.BackColor = System.Drawing.SystemColors.Control
		Me.lblValue.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblValue.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblValue.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblValue.Location = New System.Drawing.Point(8, 64)
		Me.lblValue.Name = "lblValue"
		Me.lblValue.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblValue.Size = New System.Drawing.Size(89, 33)
		Me.lblValue.TabIndex = 7
		Me.lblValue.Text = "Value"
		Me.lblValue.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.txtTheValue.Location = New System.Drawing.Point(104, 64)
		Me.txtTheValue.Name = "txtTheValue"
		Me.txtTheValue.Size = New System.Drawing.Size(81, 20)
		Me.txtTheValue.TabIndex = 11
		Me.txtTheValue.Text = ""
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(424, 283)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtTheValue, Me.lstEntries, Me.btnExit, Me.btnClear, Me.btnCalc, Me.txtSum, Me.txtNumValues, Me.lblEntries, Me.lblSum, Me.lblNumValues, Me.lblValue})
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(4, 23)
		Me.Name = "frmEventDriven"
		Me.Text = "Event Driven Summing and Counting Example"
		Me.ResumeLayout(False)
	End Sub
	Public WithEvents btnCalc As System.Windows.Forms.Button
	Public WithEvents lblValue As System.Windows.Forms.Label
#End Region 
End Class

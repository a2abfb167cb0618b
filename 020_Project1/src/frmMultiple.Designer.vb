Partial Class frmMultiple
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
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.txtFound = New System.Windows.Forms.TextBox
		Me.btnFind = New System.Windows.Forms.Button
		Me.txtMaxPrice = New System.Windows.Forms.TextBox
		Me.btnFindMax = New System.Windows.Forms.Button
		Me.txtAverage = New System.Windows.Forms.TextBox
		Me.txtSum = New System.Windows.Forms.TextBox
		Me.btnSumAverage = New System.Windows.Forms.Button
		Me.btnExit = New System.Windows.Forms.Button
		Me.btnClear = New System.Windows.Forms.Button
		Me.btnDisplay = New System.Windows.Forms.Button
		Me.lstParts = New System.Windows.Forms.ListBox
		Me.lblIdentifier = New System.Windows.Forms.Label
		Me.lblMaxPrice = New System.Windows.Forms.Label
		Me.lblAverage = New System.Windows.Forms.Label
		Me.lblSum = New System.Windows.Forms.Label
		Me.lblArray = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.txtFound.AcceptsReturn = True
		Me.txtFound.AutoSize = False
		Me.txtFound.BackColor = System.Drawing.SystemColors.Window
		Me.txtFound.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFound.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFound.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFound.Location = New System.Drawing.Point(280, 264)
		Me.txtFound.MaxLength = 0
		Me.txtFound.Name = "txtFound"
		Me.txtFound.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFound.Size = New System.Drawing.Size(121, 25)
		Me.txtFound.TabIndex = 14
		Me.txtFound.Text = ""
		Me.btnFind.BackColor = System.Drawing.SystemColors.Control
		Me.btnFind.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnFind.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnFind.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnFind.Location = New System.Drawing.Point(280, 200)
		Me.btnFind.Name = "btnFind"
		Me.btnFind.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnFind.Size = New System.Drawing.Size(81, 33)
		Me.btnFind.TabIndex = 13
		Me.btnFind.Text = "Find Part Id"
		Me.txtMaxPrice.AcceptsReturn = True
		Me.txtMaxPrice.AutoSize = False
		Me.txtMaxPrice.BackColor = System.Drawing.SystemColors.Window
		Me.txtMaxPrice.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMaxPrice.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMaxPrice.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMaxPrice.Location = New System.Drawing.Point(280, 152)
		Me.txtMaxPrice.MaxLength = 0
		Me.txtMaxPrice.Name = "txtMaxPrice"
		Me.txtMaxPrice.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMaxPrice.Size = New System.Drawing.Size(121, 25)
		Me.txtMaxPrice.TabIndex = 11
		Me.txtMaxPrice.Text = ""
		Me.btnFindMax.BackColor = System.Drawing.SystemColors.Control
		Me.btnFindMax.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnFindMax.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnFindMax.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnFindMax.Location = New System.Drawing.Point(280, 80)
		Me.btnFindMax.Name = "btnFindMax"
		Me.btnFindMax.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnFindMax.Size = New System.Drawing.Size(81, 33)
		Me.btnFindMax.TabIndex = 10
		Me.btnFindMax.Text = "Find Max Price"
		Me.txtAverage.AcceptsReturn = True
		Me.txtAverage.AutoSize = False
		Me.txtAverage.BackColor = System.Drawing.SystemColors.Window
		Me.txtAverage.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAverage.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAverage.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAverage.Location = New System.Drawing.Point(32, 208)
		Me.txtAverage.MaxLength = 0
		Me.txtAverage.Name = "txtAverage"
		Me.txtAverage.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAverage.Size = New System.Drawing.Size(81, 25)
		Me.txtAverage.TabIndex = 7
		Me.txtAverage.Text = ""
		Me.txtSum.AcceptsReturn = True
		Me.txtSum.AutoSize = False
		Me.txtSum.BackColor = System.Drawing.SystemColors.Window
		Me.txtSum.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSum.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSum.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSum.Location = New System.Drawing.Point(32, 152)
		Me.txtSum.MaxLength = 0
		Me.txtSum.Name = "txtSum"
		Me.txtSum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSum.Size = New System.Drawing.Size(81, 25)
		Me.txtSum.TabIndex = 6
		Me.txtSum.Text = ""
		Me.btnSumAverage.BackColor = System.Drawing.SystemColors.Control
		Me.btnSumAverage.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnSumAverage.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnSumAverage.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnSumAverage.Location = New System.Drawing.Point(16, 80)
		Me.btnSumAverage.Name = "btnSumAverage"
		Me.btnSumAverage.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnSumAverage.Size = New System.Drawing.Size(113, 33)
		Me.btnSumAverage.TabIndex = 5
		Me.btnSumAverage.Text = "Sum and Average"
		Me.btnExit.BackColor = System.Drawing.SystemColors.Control
		Me.btnExit.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnExit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnExit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnExit.Location = New System.Drawing.Point(344, 320)
		Me.btnExit.Name = "btnExit"
		Me.btnExit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnExit.Size = New System.Drawing.Size(65, 33)
		Me.btnExit.TabIndex = 3
		Me.btnExit.Text = "Exit"
		Me.btnClear.BackColor = System.Drawing.SystemColors.Control
		Me.btnClear.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnClear.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnClear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnClear.Location = New System.Drawing.Point(192, 320)
		Me.btnClear.Name = "btnClear"
		Me.btnClear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnClear.Size = New System.Drawing.Size(65, 33)
		Me.btnClear.TabIndex = 2
		Me.btnClear.Text = "Clear"
		Me.btnDisplay.BackColor = System.Drawing.SystemColors.Control
		Me.btnDisplay.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnDisplay.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnDisplay.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnDisplay.Location = New System.Drawing.Point(32, 320)
		Me.btnDisplay.Name = "btnDisplay"
		Me.btnDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnDisplay.Size = New System.Drawing.Size(65, 33)
		Me.btnDisplay.TabIndex = 1
		Me.btnDisplay.Text = "Display"
		Me.lstParts.BackColor = System.Drawing.SystemColors.Window
		Me.lstParts.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstParts.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstParts.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstParts.ItemHeight = 14
		Me.lstParts.Location = New System.Drawing.Point(144, 80)
		Me.lstParts.Name = "lstParts"
		Me.lstParts.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstParts.Size = New System.Drawing.Size(113, 144)
		Me.lstParts.TabIndex = 0
		Me.lblIdentifier.BackColor = System.Drawing.SystemColors.Control
		Me.lblIdentifier.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblIdentifier.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblIdentifier.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblIdentifier.Location = New System.Drawing.Point(280, 240)
		Me.lblIdentifier.Name = "lblIdentifier"
		Me.lblIdentifier.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblIdentifier.Size = New System.Drawing.Size(81, 17)
		Me.lblIdentifier.TabIndex = 15
		Me.lblIdentifier.Text = "Part Price"
		Me.lblIdentifier.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblMaxPrice.BackColor = System.Drawing.SystemColors.Control
		Me.lblMaxPrice.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMaxPrice.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMaxPrice.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMaxPrice.Location = New System.Drawing.Point(280, 128)
		Me.lblMaxPrice.Name = "lblMaxPrice"
		Me.lblMaxPrice.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMaxPrice.Size = New System.Drawing.Size(81, 17)
		Me.lblMaxPrice.TabIndex = 12
		Me.lblMaxPrice.Text = "Maximum Price"
		Me.lblMaxPrice.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblAverage.BackColor = System.Drawing.SystemColors.Control
		Me.lblAverage.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAverage.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAverage.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAverage.Location = New System.Drawing.Point(32, 184)
		Me.lblAverage.Name = "lblAverage"
		Me.lblAverage.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAverage.Size = New System.Drawing.Size(81, 17)
		Me.lblAverage.TabIndex = 9
		Me.lblAverage.Text = "Average"
		Me.lblAverage.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblSum.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSum.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSum.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSum.Location = New System.Drawing.Point(32, 128)
		Me.lblSum.Name = "lblSum"
		Me.lblSum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSum.Size = New System.Drawing.Size(81, 17)
		Me.lblSum.TabIndex = 8
		Me.lblSum.Text = "Sum"
		Me.lblSum.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblArray.BackColor = System.Drawing.SystemColors.Control
		Me.lblArray.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblArray.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblArray.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblArray.Location = New System.Drawing.Point(136, 32)
		Me.lblArray.Name = "lblArray"
		Me.lblArray.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblArray.Size = New System.Drawing.Size(121, 40)
		Me.lblArray.TabIndex = 4
		Me.lblArray.Text = "Prices in Array"
		Me.lblArray.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(427, 371)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtFound, Me.btnFind, Me.txtMaxPrice, Me.btnFindMax, Me.txtAverage, Me.txtSum, Me.btnSumAverage, Me.btnExit, Me.btnClear, Me.btnDisplay, Me.lstParts, Me.lblIdentifier, Me.lblMaxPrice, Me.lblAverage, Me.lblSum, Me.lblArray})
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(4, 23)
		Me.Name = "frmMultiple"
		Me.Text = "Find the Maximum Price or Specified Identifier"
		Me.ResumeLayout(False)

	End Sub
	Public WithEvents btnDisplay As System.Windows.Forms.Button
	Public WithEvents btnClear As System.Windows.Forms.Button
	Public WithEvents txtFound As System.Windows.Forms.TextBox
	Public WithEvents txtMaxPrice As System.Windows.Forms.TextBox
	Public WithEvents btnExit As System.Windows.Forms.Button
	Public WithEvents txtAverage As System.Windows.Forms.TextBox
	Public WithEvents txtSum As System.Windows.Forms.TextBox
	Public WithEvents btnSumAverage As System.Windows.Forms.Button
	Public WithEvents lstParts As System.Windows.Forms.ListBox
	Public WithEvents lblIdentifier As System.Windows.Forms.Label
	Public WithEvents lblMaxPrice As System.Windows.Forms.Label
	Public WithEvents btnFindMax As System.Windows.Forms.Button
	Public WithEvents lblAverage As System.Windows.Forms.Label
	Public WithEvents lblSum As System.Windows.Forms.Label
	Public WithEvents lblArray As System.Windows.Forms.Label
	Public WithEvents btnFind As System.Windows.Forms.Button
#End Region 
End Class

Partial Class frmLetterGrd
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
	Public WithEvents lblName As System.Windows.Forms.Label
	Public WithEvents lblAverage As System.Windows.Forms.Label
	Public WithEvents btnExit As System.Windows.Forms.Button
	Public WithEvents btnLetter As System.Windows.Forms.Button
	Friend WithEvents txtAbsences As System.Windows.Forms.TextBox
	Public WithEvents lblLetter As System.Windows.Forms.Label
	Friend WithEvents lblAbsences As System.Windows.Forms.Label
	Friend WithEvents vsbAbsences As System.Windows.Forms.VScrollBar
	Friend WithEvents lblscrollAbsences As System.Windows.Forms.Label
	Public WithEvents lblHeading As System.Windows.Forms.Label
	Friend WithEvents vsbAverage As System.Windows.Forms.VScrollBar
	Public WithEvents lblAverageSB As System.Windows.Forms.Label
	Public WithEvents txtName As System.Windows.Forms.TextBox
	Public WithEvents txtAverage As System.Windows.Forms.TextBox
	Public WithEvents txtLetter As System.Windows.Forms.TextBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnLetter = New System.Windows.Forms.Button
        Me.txtLetter = New System.Windows.Forms.TextBox
        Me.txtAverage = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblAverageSB = New System.Windows.Forms.Label
        Me.lblHeading = New System.Windows.Forms.Label
        Me.lblLetter = New System.Windows.Forms.Label
        Me.lblAverage = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.txtAbsences = New System.Windows.Forms.TextBox
        Me.lblAbsences = New System.Windows.Forms.Label
        Me.vsbAbsences = New System.Windows.Forms.VScrollBar
        Me.lblscrollAbsences = New System.Windows.Forms.Label
        Me.vsbAverage = New System.Windows.Forms.VScrollBar
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.SystemColors.Control
        Me.btnExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnExit.Location = New System.Drawing.Point(152, 240)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnExit.Size = New System.Drawing.Size(81, 33)
        Me.btnExit.TabIndex = 4
        Me.btnExit.Text = "Exit"
        '
        'btnLetter
        '
        Me.btnLetter.BackColor = System.Drawing.SystemColors.Control
        Me.btnLetter.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnLetter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnLetter.Location = New System.Drawing.Point(32, 240)
        Me.btnLetter.Name = "btnLetter"
        Me.btnLetter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnLetter.Size = New System.Drawing.Size(81, 33)
        Me.btnLetter.TabIndex = 3
        Me.btnLetter.Text = "Letter Grade"
        '
        'txtLetter
        '
        Me.txtLetter.AcceptsReturn = True
        Me.txtLetter.AutoSize = False
        Me.txtLetter.BackColor = System.Drawing.SystemColors.Window
        Me.txtLetter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLetter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLetter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLetter.Location = New System.Drawing.Point(136, 192)
        Me.txtLetter.MaxLength = 0
        Me.txtLetter.Name = "txtLetter"
        Me.txtLetter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLetter.Size = New System.Drawing.Size(80, 20)
        Me.txtLetter.TabIndex = 2
        Me.txtLetter.Text = ""
        '
        'txtAverage
        '
        Me.txtAverage.AcceptsReturn = True
        Me.txtAverage.AutoSize = False
        Me.txtAverage.BackColor = System.Drawing.SystemColors.Window
        Me.txtAverage.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAverage.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAverage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAverage.Location = New System.Drawing.Point(136, 104)
        Me.txtAverage.MaxLength = 0
        Me.txtAverage.Name = "txtAverage"
        Me.txtAverage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAverage.Size = New System.Drawing.Size(80, 20)
        Me.txtAverage.TabIndex = 1
        Me.txtAverage.Text = ""
        '
        'txtName
        '
        Me.txtName.AcceptsReturn = True
        Me.txtName.AutoSize = False
        Me.txtName.BackColor = System.Drawing.SystemColors.Window
        Me.txtName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtName.Location = New System.Drawing.Point(136, 56)
        Me.txtName.MaxLength = 0
        Me.txtName.Name = "txtName"
        Me.txtName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtName.Size = New System.Drawing.Size(80, 20)
        Me.txtName.TabIndex = 0
        Me.txtName.Text = ""
        '
        'lblAverageSB
        '
        Me.lblAverageSB.BackColor = System.Drawing.SystemColors.Control
        Me.lblAverageSB.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAverageSB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAverageSB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAverageSB.Location = New System.Drawing.Point(240, 152)
        Me.lblAverageSB.Name = "lblAverageSB"
        Me.lblAverageSB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAverageSB.Size = New System.Drawing.Size(48, 17)
        Me.lblAverageSB.TabIndex = 10
        Me.lblAverageSB.Text = "Average"
        Me.lblAverageSB.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblHeading
        '
        Me.lblHeading.BackColor = System.Drawing.SystemColors.Control
        Me.lblHeading.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeading.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeading.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHeading.Location = New System.Drawing.Point(40, 16)
        Me.lblHeading.Name = "lblHeading"
        Me.lblHeading.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeading.Size = New System.Drawing.Size(233, 17)
        Me.lblHeading.TabIndex = 8
        Me.lblHeading.Text = "Letter Grade Determination"
        Me.lblHeading.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblLetter
        '
        Me.lblLetter.BackColor = System.Drawing.SystemColors.Control
        Me.lblLetter.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLetter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLetter.Location = New System.Drawing.Point(32, 192)
        Me.lblLetter.Name = "lblLetter"
        Me.lblLetter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLetter.Size = New System.Drawing.Size(81, 33)
        Me.lblLetter.TabIndex = 7
        Me.lblLetter.Text = "Student Grade"
        Me.lblLetter.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAverage
        '
        Me.lblAverage.BackColor = System.Drawing.SystemColors.Control
        Me.lblAverage.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAverage.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAverage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAverage.Location = New System.Drawing.Point(24, 104)
        Me.lblAverage.Name = "lblAverage"
        Me.lblAverage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAverage.Size = New System.Drawing.Size(81, 33)
        Me.lblAverage.TabIndex = 6
        Me.lblAverage.Text = "Student Average"
        Me.lblAverage.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblName
        '
        Me.lblName.BackColor = System.Drawing.SystemColors.Control
        Me.lblName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblName.Location = New System.Drawing.Point(24, 56)
        Me.lblName.Name = "lblName"
        Me.lblName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblName.Size = New System.Drawing.Size(81, 33)
        Me.lblName.TabIndex = 5
        Me.lblName.Text = "Student Name"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAbsences
        '
        Me.txtAbsences.Location = New System.Drawing.Point(136, 152)
        Me.txtAbsences.Name = "txtAbsences"
        Me.txtAbsences.Size = New System.Drawing.Size(80, 20)
        Me.txtAbsences.TabIndex = 11
        Me.txtAbsences.Text = ""
        '
        'lblAbsences
        '
        Me.lblAbsences.Location = New System.Drawing.Point(24, 152)
        Me.lblAbsences.Name = "lblAbsences"
        Me.lblAbsences.Size = New System.Drawing.Size(88, 24)
        Me.lblAbsences.TabIndex = 12
        Me.lblAbsences.Text = "Absences"
        Me.lblAbsences.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'vsbAbsences
        '
        Me.vsbAbsences.LargeChange = 1
        Me.vsbAbsences.Location = New System.Drawing.Point(304, 56)
        Me.vsbAbsences.Maximum = 10
        Me.vsbAbsences.Name = "vsbAbsences"
        Me.vsbAbsences.Size = New System.Drawing.Size(32, 88)
        Me.vsbAbsences.TabIndex = 13
        '
        'lblscrollAbsences
        '
        Me.lblscrollAbsences.Location = New System.Drawing.Point(296, 152)
        Me.lblscrollAbsences.Name = "lblscrollAbsences"
        Me.lblscrollAbsences.Size = New System.Drawing.Size(64, 24)
        Me.lblscrollAbsences.TabIndex = 14
        Me.lblscrollAbsences.Text = "Absences"
        '
        'vsbAverage
        '
        Me.vsbAverage.Location = New System.Drawing.Point(256, 64)
        Me.vsbAverage.Name = "vsbAverage"
        Me.vsbAverage.Size = New System.Drawing.Size(32, 80)
        Me.vsbAverage.TabIndex = 15
        '
        'frmLetterGrd
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(376, 322)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.vsbAverage, Me.lblscrollAbsences, Me.vsbAbsences, Me.lblAbsences, Me.txtAbsences, Me.btnExit, Me.btnLetter, Me.txtLetter, Me.txtAverage, Me.txtName, Me.lblAverageSB, Me.lblHeading, Me.lblLetter, Me.lblAverage, Me.lblName})
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "frmLetterGrd"
        Me.Text = "Letter Grade Determination"
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class

Partial Class frmMembers
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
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
		Me.btnDelete = New System.Windows.Forms.Button
		Me.btnBack = New System.Windows.Forms.Button
		Me.btnPrint = New System.Windows.Forms.Button
		Me.btnAdd = New System.Windows.Forms.Button
		Me.lstMembers = New System.Windows.Forms.ListBox
		Me.btnSearch = New System.Windows.Forms.Button
		Me.txtSearch = New System.Windows.Forms.TextBox
		Me.lblFindMember = New System.Windows.Forms.Label
		Me.lblMatchMembers = New System.Windows.Forms.Label
		Me.lblEnterName = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.btnDelete.BackColor = System.Drawing.SystemColors.Control
		Me.btnDelete.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnDelete.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnDelete.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnDelete.Location = New System.Drawing.Point(160, 272)
		Me.btnDelete.Name = "btnDelete"
		Me.btnDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnDelete.Size = New System.Drawing.Size(81, 33)
		Me.btnDelete.TabIndex = 9
		Me.btnDelete.Text = "Delete Member"
		Me.btnBack.BackColor = System.Drawing.SystemColors.Control
		Me.btnBack.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnBack.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnBack.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnBack.Location = New System.Drawing.Point(408, 272)
		Me.btnBack.Name = "btnBack"
		Me.btnBack.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnBack.Size = New System.Drawing.Size(81, 33)
		Me.btnBack.TabIndex = 5
		Me.btnBack.Text = "Back"
		Me.btnPrint.BackColor = System.Drawing.SystemColors.Control
		Me.btnPrint.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnPrint.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnPrint.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnPrint.Location = New System.Drawing.Point(288, 272)
		Me.btnPrint.Name = "btnPrint"
		Me.btnPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnPrint.Size = New System.Drawing.Size(81, 33)
		Me.btnPrint.TabIndex = 4
		Me.btnPrint.Text = "Print Names"
		Me.btnAdd.BackColor = System.Drawing.SystemColors.Control
		Me.btnAdd.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnAdd.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnAdd.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnAdd.Location = New System.Drawing.Point(32, 272)
		Me.btnAdd.Name = "btnAdd"
		Me.btnAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnAdd.Size = New System.Drawing.Size(81, 33)
		Me.btnAdd.TabIndex = 3
		Me.btnAdd.Text = "Add Name"
		Me.lstMembers.BackColor = System.Drawing.SystemColors.Window
		Me.lstMembers.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstMembers.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstMembers.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstMembers.ItemHeight = 14
		Me.lstMembers.Location = New System.Drawing.Point(176, 88)
		Me.lstMembers.Name = "lstMembers"
		Me.lstMembers.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstMembers.Size = New System.Drawing.Size(281, 130)
		Me.lstMembers.TabIndex = 2
		Me.btnSearch.BackColor = System.Drawing.SystemColors.Control
		Me.btnSearch.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnSearch.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnSearch.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnSearch.Location = New System.Drawing.Point(24, 136)
		Me.btnSearch.Name = "btnSearch"
		Me.btnSearch.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnSearch.Size = New System.Drawing.Size(81, 33)
		Me.btnSearch.TabIndex = 1
		Me.btnSearch.Text = "Search"
		Me.txtSearch.AcceptsReturn = True
		Me.txtSearch.AutoSize = False
		Me.txtSearch.BackColor = System.Drawing.SystemColors.Window
		Me.txtSearch.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSearch.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSearch.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSearch.Location = New System.Drawing.Point(24, 88)
		Me.txtSearch.MaxLength = 0
		Me.txtSearch.Name = "txtSearch"
		Me.txtSearch.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSearch.Size = New System.Drawing.Size(81, 27)
		Me.txtSearch.TabIndex = 0
		Me.txtSearch.Text = ""
		Me.lblFindMember.BackColor = System.Drawing.SystemColors.Control
		Me.lblFindMember.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFindMember.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFindMember.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFindMember.Location = New System.Drawing.Point(144, 8)
		Me.lblFindMember.Name = "lblFindMember"
		Me.lblFindMember.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFindMember.Size = New System.Drawing.Size(161, 33)
		Me.lblFindMember.TabIndex = 8
		Me.lblFindMember.Text = "Find a Member"
		Me.lblFindMember.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblMatchMembers.BackColor = System.Drawing.SystemColors.Control
		Me.lblMatchMembers.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMatchMembers.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMatchMembers.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMatchMembers.Location = New System.Drawing.Point(216, 56)
		Me.lblMatchMembers.Name = "lblMatchMembers"
		Me.lblMatchMembers.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMatchMembers.Size = New System.Drawing.Size(193, 25)
		Me.lblMatchMembers.TabIndex = 7
		Me.lblMatchMembers.Text = "Matching Members"
		Me.lblMatchMembers.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblEnterName.BackColor = System.Drawing.SystemColors.Control
		Me.lblEnterName.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblEnterName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblEnterName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblEnterName.Location = New System.Drawing.Point(24, 64)
		Me.lblEnterName.Name = "lblEnterName"
		Me.lblEnterName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblEnterName.Size = New System.Drawing.Size(81, 17)
		Me.lblEnterName.TabIndex = 6
		Me.lblEnterName.Text = "Enter Name"
		Me.lblEnterName.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(516, 323)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnDelete, Me.btnBack, Me.btnPrint, Me.btnAdd, Me.lstMembers, Me.btnSearch, Me.txtSearch, Me.lblFindMember, Me.lblMatchMembers, Me.lblEnterName})
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(4, 23)
		Me.Name = "frmMembers"
		Me.Text = "Membership Management"
		Me.ResumeLayout(False)
	End Sub
	Public WithEvents lstMembers As System.Windows.Forms.ListBox
	Public WithEvents lblFindMember As System.Windows.Forms.Label
	Public WithEvents btnSearch As System.Windows.Forms.Button
	Public WithEvents lblMatchMembers As System.Windows.Forms.Label
	Public WithEvents lblEnterName As System.Windows.Forms.Label
	Public WithEvents btnDelete As System.Windows.Forms.Button
	Public WithEvents btnBack As System.Windows.Forms.Button
	Public WithEvents btnAdd As System.Windows.Forms.Button
	Public WithEvents btnPrint As System.Windows.Forms.Button
	Public WithEvents txtSearch As System.Windows.Forms.TextBox
#End Region
End Class

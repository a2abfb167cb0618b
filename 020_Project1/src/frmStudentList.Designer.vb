Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports Microsoft.VisualBasic.Compatibility.VB6
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmStudentList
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
	Public WithEvents btnBack As System.Windows.Forms.Button
	Public WithEvents lstStudentList As System.Windows.Forms.ListBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.btnBack = New System.Windows.Forms.Button
		Me.lstStudentList = New System.Windows.Forms.ListBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.btnBack.BackColor = System.Drawing.SystemColors.Control
		Me.btnBack.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnBack.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnBack.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnBack.Location = New System.Drawing.Point(184, 160)
		Me.btnBack.Name = "btnBack"
		Me.btnBack.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnBack.Size = New System.Drawing.Size(81, 33)
		Me.btnBack.TabIndex = 2
		Me.btnBack.Text = "Back"
		Me.lstStudentList.BackColor = System.Drawing.SystemColors.Window
		Me.lstStudentList.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstStudentList.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstStudentList.ItemHeight = 14
		Me.lstStudentList.Location = New System.Drawing.Point(32, 48)
		Me.lstStudentList.Name = "lstStudentList"
		Me.lstStudentList.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstStudentList.Size = New System.Drawing.Size(409, 88)
		Me.lstStudentList.TabIndex = 0
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(32, 24)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(409, 17)
		Me.Label1.TabIndex = 1
		Me.Label1.Text = "ID Num LastName              First Name MI  GPA"
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(474, 213)
		Me.Controls.Add(btnBack)
		Me.Controls.Add(lstStudentList)
		Me.Controls.Add(Label1)
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(4, 23)
		Me.Name = "frmStudentList"
		Me.Text = "Student List"
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class

Partial Public Class frmDialog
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
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents lblNameInput As System.Windows.Forms.Label
    Friend WithEvents txtPhNumInput As System.Windows.Forms.TextBox
    Friend WithEvents lblPhNumInput As System.Windows.Forms.Label
    Friend WithEvents txtNameInput As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblNameInput = New System.Windows.Forms.Label
        Me.lblPhNumInput = New System.Windows.Forms.Label
        Me.txtNameInput = New System.Windows.Forms.TextBox
        Me.txtPhNumInput = New System.Windows.Forms.TextBox
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblNameInput
        '
        Me.lblNameInput.Location = New System.Drawing.Point(56, 16)
        Me.lblNameInput.Name = "lblNameInput"
        Me.lblNameInput.Size = New System.Drawing.Size(40, 24)
        Me.lblNameInput.TabIndex = 0
        Me.lblNameInput.Text = "Name"
        '
        'lblPhNumInput
        '
        Me.lblPhNumInput.Location = New System.Drawing.Point(8, 48)
        Me.lblPhNumInput.Name = "lblPhNumInput"
        Me.lblPhNumInput.Size = New System.Drawing.Size(112, 24)
        Me.lblPhNumInput.TabIndex = 1
        Me.lblPhNumInput.Text = "Phone Number"
        '
        'txtNameInput
        '
        Me.txtNameInput.Location = New System.Drawing.Point(96, 16)
        Me.txtNameInput.Name = "txtNameInput"
        Me.txtNameInput.Size = New System.Drawing.Size(168, 20)
        Me.txtNameInput.TabIndex = 2
        Me.txtNameInput.Text = ""
        '
        'txtPhNumInput
        '
        Me.txtPhNumInput.Location = New System.Drawing.Point(96, 48)
        Me.txtPhNumInput.Name = "txtPhNumInput"
        Me.txtPhNumInput.Size = New System.Drawing.Size(168, 20)
        Me.txtPhNumInput.TabIndex = 3
        Me.txtPhNumInput.Text = ""
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(40, 80)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(80, 32)
        Me.btnOk.TabIndex = 4
        Me.btnOk.Text = "Ok"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(192, 80)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(72, 32)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'frmDialog
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(344, 124)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnCancel, Me.btnOk, Me.txtPhNumInput, Me.txtNameInput, Me.lblPhNumInput, Me.lblNameInput})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDialog"
        Me.Text = "Add New Record"
        Me.ResumeLayout(False)

    End Sub

End Class

Partial Public Class frmPassword

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ' declare acount
    Dim acount As Integer

    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New frmPassword)
    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click

        ' The expected password is held in the text box Tag.
        If txtPassword.Text = txtPassword.Tag Then
            Dim objfrmVintage As New frmVintage

            ' open next form , me.Hide the passoword form
            objfrmVintage.Show()
            ' Hidden rather than closed: closing the form passed to Application.Run would end the
            ' program.
            Me.Hide()
        Else
            acount = acount + 1
            ' The third wrong entry ends the program; acount is never reset.
            If acount >= 3 Then
                MsgBox("Too many attempts", MsgBoxStyle.Critical, "Access Denied")
                End
            Else
                MsgBox("Press OK and try Again", MsgBoxStyle.Exclamation, "Incorrect Password")
                txtPassword.Text = ""
                txtPassword.Focus()
                ' incorret display bad message pass
            End If

        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        End
    End Sub
End Class

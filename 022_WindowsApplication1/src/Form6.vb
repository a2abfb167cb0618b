Public Class Form6

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim table As New DataTable
        OleDbDataAdapter1.Fill(table)
        DataGridView1.DataSource = table
    End Sub
End Class

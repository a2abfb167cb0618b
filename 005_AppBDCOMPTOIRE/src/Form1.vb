''' <summary>
''' Loads three tables from an OLE DB source into typed datasets and shows each in its own grid when
''' its button is clicked. Each adapter serves one dataset, so loading, deleting and saving for a
''' grid all go through the same pair. Deletions stay in memory until the matching save button calls
''' Update.
''' </summary>
Public Class Form1

    Public Sub New()
        MyBase.New()

        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Clearing first makes a second click replace the rows rather than merge into them.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        DataGrid1.DataSource = DataSet11.Fournisseurs
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' An error from Update is shown in a message box instead of stopping the program.
        On Error GoTo L0
        OleDbDataAdapter1.Update(DataSet11)
        Exit Sub
L0:
        MsgBox(Err.Description)
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        DataSet21.Clear()
        OleDbDataAdapter2.Fill(DataSet21)
        DataGrid2.DataSource = DataSet21.Messagers
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error GoTo L0
        OleDbDataAdapter2.Update(DataSet21)
        Exit Sub
L0:
        MsgBox(Err.Description)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        DataSet31.Clear()
        OleDbDataAdapter3.Fill(DataSet31)
        DataGrid3.DataSource = DataSet31.Ventes_par_catégorie
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim i As Integer
        Dim t As DataSet1.FournisseursDataTable
        ' The grid position indexes DefaultView, so it relies on the grid showing the view's row
        ' order.
        i = DataGrid1.CurrentRowIndex
        t = DataSet11.Fournisseurs
        ' Delete only marks the row. It leaves the database when Sauver Modif runs Update. With
        ' no current row (index -1) nothing is deleted.
        If i >= 0 Then t.DefaultView(i).Delete()
    End Sub

    ''' <summary>
    ''' Deletions on the second grid reach the database only through Button3.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim i As Integer
        Dim t As DataSet2.MessagersDataTable
        i = DataGrid2.CurrentRowIndex
        t = DataSet21.Messagers
        If i >= 0 Then t.DefaultView(i).Delete()
    End Sub
End Class

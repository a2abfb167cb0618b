Imports System.Data.OleDb
Imports System.Data.Common
Imports System.Data.SqlClient


Public Class Form1


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Employees load only through Button1.
        ' Under Mono a DataGridView bound while its list fills from empty loses the rows (and adds a
        ' new one): the grids are bound after the fill.
        Me.DataGridView2.DataSource = Nothing
        Me.Détails_commandes_completsTableAdapter.Fill(Me.COMPTOIRDataSet2.Détails_commandes_complets)
        Me.DataGridView2.DataSource = Me.DétailsCommandesCompletsBindingSource

    End Sub
   

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        loadData()

    End Sub

    Private Sub loadData()
        ' ClearBeforeFill is set, so reloading drops edits not yet saved.
        Me.DataGridView1.DataSource = Nothing
        Me.EmployésTableAdapter.Fill(Me.COMPTOIRDataSet.Employés)


        ' Designer columns stay, so their DataPropertyName values must match the Employés column
        ' names.
        Me.DataGridView1.DataSource = Me.COMPTOIRDataSet.Employés


    End Sub



    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Writes only rows changed since the last Fill or Update, by row state.
        Me.EmployésTableAdapter.Update(Me.COMPTOIRDataSet.Employés)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' With no current row (no employees loaded) there is no employee to delete.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        'Suppression de la ligne sélectionné du DataGridView 
        ' Under Mono Rows.Remove takes a bound row off the grid only: its DataRowView is deleted.
        CType(DataGridView1.CurrentRow.DataBoundItem, DataRowView).Delete()

    End Sub

    ''' <summary>
    ''' The new first name stays in memory until Button2 saves it.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        'Modification du Prenom dans la ligne sélectionné du DataGridView 

        CType(DataGridView1.CurrentRow.DataBoundItem, DataRowView)("Prénom") = "Ben"

    End Sub
End Class

Imports Xunit
Imports connexionEmployeVS2015

''' <summary>001+003 connexionEmployeVS2015: the order details at start and the employees of
''' COMPTOIR_V2000.MDB (load, rename, save, delete).</summary>
Public Class ConnexionEmployeTests

    Private Shared Function Started() As Form1
        ' Each test works on its own copy of the database, copied into a new temporary folder that
        ' becomes the current one, so saves from one test never reach another test or the file in
        ' the build output.
        InFreshFolder("001_connexionEmployeVS2015/src/bin/Debug/net48/COMPTOIR_V2000.MDB")
        Dim form As New Form1()
        ' Showing the form runs its load code, which fills the order details grid that the first
        ' test checks before any button is clicked.
        form.Show()
        Return form
    End Function

    ''' <summary>The employees in the database now, through a second form's Button1.</summary>
    Private Shared Function Stored() As String()
        ' A second form reads the database afresh, so the names returned are what Button2 stored,
        ' not what the first form still holds in memory.
        Using form As New Form1()
            form.Show()
            form.Button1.PerformClick()
            Return form.COMPTOIRDataSet.Employés.Select(Function(e) e.Prénom & " " & e.Nom).ToArray()
        End Using
    End Function

    <Fact>
    Public Sub Start_fills_the_order_details_grid_with_the_total_prices()
        Using form = Started()
            Dim grid = form.DataGridView2
            ' The grid's new-row placeholder is left out, so five means five order detail rows.
            Assert.Equal(5, grid.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
            Assert.Equal("Bière du Nord", grid.Rows(2).Cells(form.NomDuProduitDataGridViewTextBoxColumn.Index).Value)
            Assert.Equal(159.6D, grid.Rows(2).Cells(form.PrixTotalDataGridViewTextBoxColumn.Index).Value)
            Assert.Equal(63D, grid.Rows(1).Cells(form.PrixTotalDataGridViewTextBoxColumn.Index).Value)
        End Using
    End Sub

    <Fact>
    Public Sub Button1_loads_the_employees_into_the_grid()
        Using form = Started()
            form.Button1.PerformClick()
            Dim grid = form.DataGridView1
            Assert.Same(form.COMPTOIRDataSet.Employés, grid.DataSource)
            Assert.Equal({"Sophie", "Paul", "Marie", "Henri"}, grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(form.PrénomDataGridViewTextBoxColumn.Index).Value))
            ' A Visual Basic date literal is month/day/year, so this is 23 November 1975, the
            ' birth date of the third employee.
            Assert.Equal(#11/23/1975#, grid.Rows(2).Cells(form.DateDeNaissanceDataGridViewTextBoxColumn.Index).Value)
        End Using
    End Sub

    <Fact>
    Public Sub Button4_then_Button2_stores_Ben_as_first_name_of_the_current_row_of_the_sorted_grid()
        Using form = Started()
            form.Button1.PerformClick()
            ' Sorted by Nom the grid shows Dubois, Gagnon, Lefèvre, Moreau: its second row is Marie Gagnon.
            form.DataGridView1.Sort(form.NomDataGridViewTextBoxColumn, System.ComponentModel.ListSortDirection.Ascending)
            ' Row 1 of the sorted grid is Gagnon, who is third in table order. The stored result
            ' therefore shows whether Button4 follows the sorted current row or the raw row index.
            form.DataGridView1.CurrentCell = form.DataGridView1.Rows(1).Cells(1)
            form.Button4.PerformClick()
            form.Button2.PerformClick()
        End Using
        Assert.Equal({"Sophie Dubois", "Paul Lefèvre", "Ben Gagnon", "Henri Moreau"}, Stored())
    End Sub

    <Fact>
    Public Sub Button3_then_Button2_removes_only_the_current_row_from_the_database()
        Using form = Started()
            ' No employee loaded: nothing to delete.
            form.Button3.PerformClick()
            form.Button1.PerformClick()
            ' Unsorted, row 2 is Gagnon, the third of the four employees.
            form.DataGridView1.CurrentCell = form.DataGridView1.Rows(2).Cells(1)
            form.Button3.PerformClick()
            ' The grid drops Gagnon before anything is saved. The check after Button2 shows that
            ' the database lost that one row and kept the other three in order.
            Assert.Equal({"Dubois", "Lefèvre", "Moreau"}, form.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(form.NomDataGridViewTextBoxColumn.Index).Value))
            form.Button2.PerformClick()
        End Using
        Assert.Equal({"Sophie Dubois", "Paul Lefèvre", "Henri Moreau"}, Stored())
    End Sub

End Class

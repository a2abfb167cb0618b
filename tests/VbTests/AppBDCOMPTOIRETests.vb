Imports Xunit
Imports AppBDCOMPTOIRE

''' <summary>004+005 AppBDCOMPTOIRE: the tabs Fournisseurs, Messagers and Ventes par catégorie over
''' COMPTOIR_V2000.MDB.</summary>
Public Class AppBDCOMPTOIRETests

    Private Shared Sub FreshDatabase()
        ' Each test calls this first so that it starts from the same copy of the database,
        ' whatever earlier tests saved.
        InFreshFolder("005_AppBDCOMPTOIRE/src/bin/Debug/net48/COMPTOIR_V2000.MDB")
    End Sub

    ''' <summary>Opens the form on the given tab and clicks its Load button.</summary>
    Private Shared Function Loaded(tab As Func(Of Form1, TabPage), load As Func(Of Form1, Button)) As Form1
        Dim form As New Form1()
        ' The form is shown before the tab is chosen. PerformClick raises Click only on a button
        ' that can be selected, and a control on a hidden form or an unselected tab page cannot
        ' be.
        form.Show()
        form.TabControl1.SelectedTab = tab(form)
        load(form).PerformClick()
        Return form
    End Function

    Private Shared Function Fournisseurs() As Form1
        Return Loaded(Function(f) f.TabPage1, Function(f) f.Button1)
    End Function

    Private Shared Function Messagers() As Form1
        Return Loaded(Function(f) f.TabPage2, Function(f) f.Button2)
    End Function

    Private Shared Function Column(table As DataTable, name As String) As String()
        ' CStr throws on DBNull, so this is used only on columns whose rows all hold a value.
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(name))).ToArray()
    End Function

    <Fact>
    Public Sub Fournisseurs_load_table_shows_the_suppliers()
        FreshDatabase()
        Using form = Fournisseurs()
            Assert.Same(form.DataSet11.Fournisseurs, form.DataGrid1.DataSource)
            Assert.Equal({"Aux délices du Nord", "Érablière Laurentienne", "Fromagerie des Alpes"}, Column(form.DataSet11.Fournisseurs, "Société"))
        End Using
    End Sub

    <Fact>
    Public Sub Fournisseurs_edit_then_sauver_modif_writes_the_database()
        FreshDatabase()
        Using form = Fournisseurs()
            form.DataSet11.Fournisseurs.Rows(0)("Région") = "Nord"
            form.DataSet11.Fournisseurs.Rows(2)("Contact") = "Anne Favre"
            Assert.Empty(Dialogs.Run(Sub() form.Button4.PerformClick()))
        End Using
        ' A new form reloads from the file, so finding the new values here proves they were
        ' written to the database, not just kept in memory.
        Using form = Fournisseurs()
            Assert.Equal("Nord", form.DataSet11.Fournisseurs.Rows(0)("Région"))
            Assert.Equal("Anne Favre", form.DataSet11.Fournisseurs.Rows(2)("Contact"))
        End Using
    End Sub

    <Fact>
    Public Sub Fournisseurs_efface_record_then_sauver_modif_removes_the_row()
        FreshDatabase()
        Using form = Fournisseurs()
            ' Row 1 is Érablière Laurentienne, so only the first and last suppliers remain after
            ' reloading.
            form.DataGrid1.CurrentRowIndex = 1
            form.Button6.PerformClick()
            Assert.Empty(Dialogs.Run(Sub() form.Button4.PerformClick()))
        End Using
        Using form = Fournisseurs()
            Assert.Equal({"Aux délices du Nord", "Fromagerie des Alpes"}, Column(form.DataSet11.Fournisseurs, "Société"))
        End Using
    End Sub

    <Fact>
    Public Sub Fournisseurs_sauver_modif_of_a_row_changed_since_loading_shows_the_error()
        FreshDatabase()
        Using stale = Fournisseurs(), other = Fournisseurs()
            other.DataSet11.Fournisseurs.Rows(1)("Contact") = "Marc Tremblay"
            ' Both forms loaded the same original row. Once other saves, the row in the file no
            ' longer matches what stale loaded, so stale's update affects 0 rows. The data adapter
            ' then raises its "Concurrency violation" error, and the test expects exactly one
            ' shown message containing it.
            other.Button4.PerformClick()
            stale.DataSet11.Fournisseurs.Rows(1)("Contact") = "Julie Tremblay"
            Dim shown = Dialogs.Run(Sub() stale.Button4.PerformClick())
            Assert.Contains("Concurrency violation", Assert.Single(shown))
        End Using
        Using form = Fournisseurs()
            ' The first writer's value survives, which shows that the failed save changed nothing.
            Assert.Equal("Marc Tremblay", form.DataSet11.Fournisseurs.Rows(1)("Contact"))
        End Using
    End Sub

    <Fact>
    Public Sub Messagers_load_table_shows_the_shippers()
        FreshDatabase()
        Using form = Messagers()
            Assert.Same(form.DataSet21.Messagers, form.DataGrid2.DataSource)
            Assert.Equal({"Speedy Express", "United Package", "Federal Shipping"}, Column(form.DataSet21.Messagers, "Nom du messager"))
            ' The typed key column is read as well, which checks that the keys load in order 1, 2,
            ' 3 alongside the names.
            Assert.Equal({1, 2, 3}, form.DataSet21.Messagers.Select(Function(r) r._N__messager))
        End Using
    End Sub

    <Fact>
    Public Sub Messagers_edit_then_sauver_modif_writes_the_database()
        FreshDatabase()
        Using form = Messagers()
            form.DataSet21.Messagers(2).Téléphone = "(503) 555-9931"
            Assert.Empty(Dialogs.Run(Sub() form.Button3.PerformClick()))
        End Using
        Using form = Messagers()
            Assert.Equal("(503) 555-9931", form.DataSet21.Messagers(2).Téléphone)
        End Using
    End Sub

    <Fact>
    Public Sub Messagers_efface_record_twice_then_sauver_modif_removes_the_two_rows_selected()
        FreshDatabase()
        Using form As New Form1()
            ' Before loading there is no current row: nothing is deleted.
            form.Show()
            form.Button6.PerformClick()
            form.Button7.PerformClick()
        End Using
        Using form = Messagers()
            form.DataGrid2.CurrentRowIndex = 0
            ' Deleting row 0 removes Speedy Express from the grid's view, so the rows that follow
            ' move up by one.
            form.Button7.PerformClick()
            ' The grid now shows United Package, Federal Shipping: its second row is Federal Shipping.
            form.DataGrid2.CurrentRowIndex = 1
            form.Button7.PerformClick()
            Assert.Empty(Dialogs.Run(Sub() form.Button3.PerformClick()))
        End Using
        Using form = Messagers()
            Assert.Equal({"United Package"}, Column(form.DataSet21.Messagers, "Nom du messager"))
        End Using
    End Sub

    <Fact>
    Public Sub Ventes_par_categorie_load_req_shows_the_sales_of_each_product()
        FreshDatabase()
        Using form = Loaded(Function(f) f.TabPage3, Function(f) f.Button5)
            Dim sales = form.DataSet31.Ventes_par_catégorie
            Assert.Same(sales, form.DataGrid3.DataSource)
            Assert.Equal({"Bière du Nord", "Moutarde à l'ancienne", "Sirop d'érable", "Reblochon"}, Column(sales, "Nom du produit"))
            ' The values are compared as Decimal, in row order, so both the amounts and the row
            ' order must match.
            Assert.Equal({159.6D, 54D, 342D, 63D}, sales.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("VentesProduit"))))
        End Using
    End Sub

End Class

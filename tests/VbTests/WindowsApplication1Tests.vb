Imports System.Globalization
Imports Xunit
Imports WindowsApplication1

''' <summary>022 WindowsApplication1: each button of the menu opens a window over a table or a
''' query of entreprise.mdb.</summary>
Public Class WindowsApplication1Tests

    ''' <summary>Clicks the button on the menu, checks that the window it opens bears the button's
    ''' text, and returns one column of that window's grid.</summary>
    Private Shared Function Shown(pick As Func(Of Form1, Button), column As String) As String()
        ' Gives each test its own InFreshFolder setup of entreprise.mdb before the menu opens.
        InFreshFolder("022_WindowsApplication1/src/bin/Debug/net48/entreprise.mdb")
        Using menu As New Form1()
            menu.Show()
            Dim button = pick(menu)
            button.PerformClick()
            ' The opened window is the only open form other than the menu; Single throws if the
            ' click opened none or more than one.
            Using opened = Application.OpenForms.OfType(Of Form)().Single(Function(f) f IsNot menu)
                Assert.Equal(button.Text, opened.Text)
                ' Single also requires exactly one grid placed directly on the window.
                Dim grid = opened.Controls.OfType(Of DataGridView)().Single()
                ' ToArray reads the cells before the Using blocks dispose the window and the menu;
                ' a lazy query would run after the grid is gone. The column is found by name, and
                ' the invariant culture writes decimals such as 37.5 with a point.
                Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Format(CultureInfo.InvariantCulture, "{0}", r.Cells(column).Value)).ToArray()
            End Using
        End Using
    End Function

    <Fact>
    Public Sub Calibration_button_shows_the_calibration_table()
        Assert.Equal({"Standard", "Précision"}, Shown(Function(m) m.ouvrircalib, "Description"))
    End Sub

    <Fact>
    Public Sub Clients_button_shows_the_clients_table()
        Assert.Equal({"Dupuis", "Tremblay", "Gagnon"}, Shown(Function(m) m.ouvrirclient, "Nom"))
    End Sub

    <Fact>
    Public Sub Commandes_button_shows_the_commandes_table()
        Assert.Equal({"1", "2", "1"}, Shown(Function(m) m.ouvrircom, "N° client"))
    End Sub

    <Fact>
    Public Sub Details_button_shows_the_details_commande_table()
        Assert.Equal({"100", "10", "40", "4"}, Shown(Function(m) m.ouvrirdetcom, "Quantité"))
    End Sub

    <Fact>
    Public Sub Produits_button_shows_the_produits_table()
        Assert.Equal({"Vis", "Écrou", "Boulon"}, Shown(Function(m) m.ouvrirprod, "Description"))
    End Sub

    <Fact>
    Public Sub Produits_calibres_button_shows_the_produits_calibres_table()
        Assert.Equal({"3", "3", "1"}, Shown(Function(m) m.ouvrirprodcal, "N° produit"))
    End Sub

    <Fact>
    Public Sub Vendeurs_button_shows_the_vendeurs_table()
        Assert.Equal({"Roy", "Côté"}, Shown(Function(m) m.ouvrirven, "Nom"))
    End Sub

    <Fact>
    Public Sub Commandes_des_clients_lists_each_client_with_its_orders()
        ' Dupuis appears twice and Tremblay once, matching the client numbers 1, 2, 1 of the
        ' Commandes rows. Gagnon, with no order there, is left out.
        Assert.Equal({"Dupuis", "Dupuis", "Tremblay"}, Shown(Function(m) m.Button1, "Nom"))
    End Sub

    <Fact>
    Public Sub Profits_sums_sale_less_cost_over_each_order_details()
        ' One profit per order gives three rows, while the cost query below gives one row per
        ' detail line, four rows.
        Assert.Equal({"37.5", "20", "6"}, Shown(Function(m) m.Button2, "Profit"))
    End Sub

    <Fact>
    Public Sub Prix_coutant_multiplies_each_line_quantity_by_the_cost_price()
        Assert.Equal({"25", "15", "20", "6"}, Shown(Function(m) m.Button3, "Prix coûtant total"))
    End Sub

    <Fact>
    Public Sub Cout_unitaire_adds_the_calibration_cost_to_the_product_cost()
        Assert.Equal({"1.75", "2.5", "1.25"}, Shown(Function(m) m.Button4, "Coût unitaire"))
    End Sub

End Class

Imports Xunit

''' <summary>013 DBelectronique (DataSet2) and 023 WindowsApplication5 (DataSet15): the typed DataSets.</summary>
Public Class LibrariesTests

    <Fact>
    Public Sub DBelectronique_adds_finds_by_product_number_and_changes_a_typed_row()
        Dim ds As New DBelectronique.DataSet2()
        Dim table = ds.INVENTAIRES
        ' The column types in order. ItemArray below follows the same order, so 150S must be a
        ' Short and 0.3D a Decimal.
        Assert.Equal({GetType(Integer), GetType(String), GetType(Short), GetType(Integer), GetType(Decimal)},
                     table.Columns.Cast(Of DataColumn)().Select(Function(c) c.DataType))
        table.AddINVENTAIRESRow(1001, "Résistance", 500, 12, 0.05D)
        table.AddINVENTAIRESRow(1002, "Condensateur", 200, 7, 0.25D)
        Dim row = table.FindBy_N__PRODUIT(1002)
        Assert.Equal("Condensateur", row.DESCRIPTION)
        row.QTS_STOCK = 150S
        row.PRIX_UNITAIRE = 0.3D
        ' The row found by key is the same object as table(1), so its property setters change the
        ' table in place.
        Assert.Equal(New Object() {1002, "Condensateur", 150S, 7, 0.3D}, table(1).ItemArray)
        Assert.Equal(2, table.Count)
        Assert.Null(table.FindBy_N__PRODUIT(1003))
        ' 1001 is already the key of the first row, so a second row with it breaks the unique
        ' constraint.
        Assert.Throws(Of ConstraintException)(Sub() table.AddINVENTAIRESRow(1001, "Double", 1, 1, 1D))
    End Sub

    <Fact>
    Public Sub WindowsApplication5_adds_finds_by_sub_product_ignoring_case_and_changes_the_sums_not_the_stock()
        Dim ds As New WindowsApplication5.DataSet15()
        Dim table = ds.stock
        Assert.Equal({GetType(Integer), GetType(String), GetType(Double), GetType(Double), GetType(Double)},
                     table.Columns.Cast(Of DataColumn)().Select(Function(c) c.DataType))
        table.AddstockRow(1, "SP-100", 40, 25, 65)
        table.AddstockRow(2, "SP-200", 10, 5, 15)
        ' The key lookup ignores case, so "sp-200" finds the row added as "SP-200". For the same
        ' reason, adding "sp-100" later collides with "SP-100".
        Dim row = table.FindBy_No_sous_produit("sp-200")
        Assert.Equal(2, row.Inventaire)
        row._SommeDeNombre_d_unité_vendue = 8
        row._SommeDeNombre_d_unités_achetées = 18
        ' The Integer arguments 10, 8 and 18 are stored as Double in the last three columns.
        Assert.Equal(New Object() {2, "SP-200", 10.0, 8.0, 18.0}, table(1).ItemArray)
        ' The stock quantity column is read-only, so its setter throws.
        Assert.Throws(Of ReadOnlyException)(Sub() row.Quantité_en_stock = 9)
        Assert.Null(table.FindBy_No_sous_produit("SP-300"))
        Assert.Throws(Of ConstraintException)(Sub() table.AddstockRow(3, "sp-100", 1, 1, 1))
        Assert.Equal(2, table.Count)
    End Sub
End Class

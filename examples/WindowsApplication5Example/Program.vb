Imports WindowsApplication5

' Example of 023 WindowsApplication5: fills DataSet15's stock with two sub-products through its
' typed members, finds one by its key, changes it and prints the table.
Module Program
    Sub Main()
        Dim ds As New DataSet15()
        ds.stock.AddstockRow(1, "SP-100", 40, 25, 65)
        ds.stock.AddstockRow(2, "SP-200", 10, 5, 15)

        Dim sousProduit As DataSet15.stockRow = ds.stock.FindBy_No_sous_produit("SP-200")
        Console.WriteLine("Trouvé : " & sousProduit._No_sous_produit)
        sousProduit._SommeDeNombre_d_unité_vendue = 8
        sousProduit._SommeDeNombre_d_unités_achetées = 18

        Console.WriteLine(String.Join(" | ", (From c As DataColumn In ds.stock.Columns Select c.ColumnName)))
        For Each row As DataSet15.stockRow In ds.stock
            Console.WriteLine(String.Join(" | ", row.ItemArray))
        Next
    End Sub
End Module

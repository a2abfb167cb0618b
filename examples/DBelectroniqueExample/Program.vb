Imports DBelectronique

' Example of 013 DBelectronique: fills DataSet2's INVENTAIRES with two products through its typed
' members, finds one by its key, changes it and prints the table.
Module Program
    Sub Main()
        Dim ds As New DataSet2()
        ds.INVENTAIRES.AddINVENTAIRESRow(1001, "Résistance 220 ohms", 500, 12, 0.05D)
        ds.INVENTAIRES.AddINVENTAIRESRow(1002, "Condensateur 10 µF", 200, 7, 0.25D)

        Dim produit As DataSet2.INVENTAIRESRow = ds.INVENTAIRES.FindBy_N__PRODUIT(1002)
        Console.WriteLine("Trouvé : " & produit.DESCRIPTION)
        produit.QTS_STOCK = 150S
        produit.PRIX_UNITAIRE = 0.3D

        Console.WriteLine(String.Join(" | ", (From c As DataColumn In ds.INVENTAIRES.Columns Select c.ColumnName)))
        For Each row As DataSet2.INVENTAIRESRow In ds.INVENTAIRES
            Console.WriteLine(String.Join(" | ", row.ItemArray))
        Next
    End Sub
End Module

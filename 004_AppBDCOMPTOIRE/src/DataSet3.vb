''' <summary>Typed DataSet of COMPTOIR_V2000.MDB: the query Ventes par catégorie of Form1's third tab.</summary>
Public Class DataSet3
    Inherits System.Data.DataSet

    Private ReadOnly tableVentes_par_catégorie As New Ventes_par_catégorieDataTable()

    Public Sub New()
        MyBase.New("DataSet3")
        ' The table is registered in Tables once, and the property always returns that same
        ' instance.
        Tables.Add(tableVentes_par_catégorie)
    End Sub

    Public ReadOnly Property Ventes_par_catégorie() As Ventes_par_catégorieDataTable
        Get
            Return tableVentes_par_catégorie
        End Get
    End Property

    Public Class Ventes_par_catégorieDataTable
        Inherits System.Data.DataTable

        Public Sub New()
            ' The name and the four columns follow the query, and columns are matched by name when
            ' the table is filled. VentesProduit is Decimal, so sums carry no binary rounding
            ' error.
            MyBase.New("Ventes par catégorie")
            Columns.Add("Code catégorie", GetType(Integer))
            Columns.Add("Nom de catégorie", GetType(String))
            Columns.Add("Nom du produit", GetType(String))
            Columns.Add("VentesProduit", GetType(Decimal))
        End Sub
    End Class
End Class

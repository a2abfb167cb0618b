''' <summary>Typed DataSet of COMPTOIR_V2000.MDB: the table Fournisseurs of Form1's first tab.</summary>
Public Class DataSet1
    Inherits System.Data.DataSet

    Private ReadOnly tableFournisseurs As New FournisseursDataTable()

    Public Sub New()
        MyBase.New("DataSet1")
        Tables.Add(tableFournisseurs)
    End Sub

    Public ReadOnly Property Fournisseurs() As FournisseursDataTable
        Get
            Return tableFournisseurs
        End Get
    End Property

    Public Class FournisseursDataTable
        Inherits System.Data.DataTable

        Public Sub New()
            MyBase.New("Fournisseurs")
            ' All columns except the number are strings. They are added in alphabetical order,
            ' with N° fournisseur placed between Fonction and Page d'accueil.
            For Each name In New String() {"Adresse", "Code postal", "Contact", "Fax", "Fonction"}
                Columns.Add(name, GetType(String))
            Next
            ' AutoIncrement fills the number of each new row in this table (seed 0, step 1 by
            ' default), so a row can be added without typing one. No PrimaryKey is set.
            Columns.Add("N° fournisseur", GetType(Integer)).AutoIncrement = True
            For Each name In New String() {"Page d'accueil", "Pays", "Région", "Société", "Téléphone", "Ville"}
                Columns.Add(name, GetType(String))
            Next
        End Sub
    End Class
End Class

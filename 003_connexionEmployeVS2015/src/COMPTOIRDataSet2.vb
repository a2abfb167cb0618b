''' <summary>Typed DataSet of COMPTOIR_V2000.MDB: the query Détails commandes complets shown in
''' Form1's second grid.</summary>
Public Class COMPTOIRDataSet2
    Inherits System.Data.DataSet

    ''' <summary>
    ''' The table is created once with the DataSet and returned by the property, so callers and Fill
    ''' always work on the same object.
    ''' </summary>
    Private ReadOnly tableDétails_commandes_complets As New Détails_commandes_completsDataTable()

    Public Sub New()
        MyBase.New("COMPTOIRDataSet2")
        ' Adding the table to Tables means that clearing the DataSet also clears this table.
        Tables.Add(tableDétails_commandes_complets)
    End Sub

    Public ReadOnly Property Détails_commandes_complets() As Détails_commandes_completsDataTable
        Get
            Return tableDétails_commandes_complets
        End Get
    End Property

    Public Class Détails_commandes_completsDataTable
        Inherits System.Data.DataTable

        Public Sub New()
            ' The adapter matches result columns to these by name, so each name must equal a field
            ' of the SELECT in Détails_commandes_completsTableAdapter.
            MyBase.New("Détails commandes complets")
            Columns.Add("N° commande", GetType(Integer))
            Columns.Add("Réf produit", GetType(Integer))
            Columns.Add("Nom du produit", GetType(String))
            Columns.Add("Prix unitaire", GetType(Decimal))
            Columns.Add("Quantité", GetType(Short))
            Columns.Add("Remise (%)", GetType(Single))
            Columns.Add("PrixTotal", GetType(Decimal))
        End Sub
    End Class
End Class

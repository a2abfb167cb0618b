''' <summary>Typed DataSet of the table "Dimensions caisses ordinaires" of TP2.mdb (Form1, DataSet11).</summary>
Public Class DataSet1
    Inherits DataSet

    Private ReadOnly tableDimensions_caisses_ordinaires As New Dimensions_caisses_ordinairesDataTable

    Public Sub New()
        ' The base constructor runs first and the name is set afterwards, which has the same
        ' effect as passing the name to MyBase.New.
        DataSetName = "DataSet1"
        Tables.Add(tableDimensions_caisses_ordinaires)
    End Sub

    Public ReadOnly Property Dimensions_caisses_ordinaires() As Dimensions_caisses_ordinairesDataTable
        Get
            Return tableDimensions_caisses_ordinaires
        End Get
    End Property

    Public Class Dimensions_caisses_ordinairesDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Dimensions caisses ordinaires")
            ' Numéro du meuble is text, so the leading zeros of the eight-digit number checked by
            ' Form1 are kept.
            Columns.Add("Numéro du meuble", GetType(String))
            Columns.Add("Nombre de tiroirs", GetType(Int16))
            Columns.Add("Longueur", GetType(Int32))
            Columns.Add("Profondeur", GetType(Int32))
            Columns.Add("Hauteur", GetType(Int32))
            ' Form1 stores Val of the text after turning a comma into a point, so "1,5" becomes
            ' 1.5 here.
            Columns.Add("Facteur de correction", GetType(Decimal))
        End Sub

        ''' <summary>
        ''' Deleted rows stay in Rows until changes are accepted, so Form1's indexes still match
        ''' after a Delete.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
    End Class
End Class

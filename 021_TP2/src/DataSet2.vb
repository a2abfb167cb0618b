''' <summary>Typed DataSet of the table "Dimensions caisses à porte" of TP2.mdb (Form1, DataSet21).</summary>
Public Class DataSet2
    Inherits DataSet

    Private ReadOnly tableDimensions_caisses_à_porte As New Dimensions_caisses_à_porteDataTable

    Public Sub New()
        ' The name is set after the parameterless base constructor and gives the same result as
        ' MyBase.New("DataSet2").
        DataSetName = "DataSet2"
        Tables.Add(tableDimensions_caisses_à_porte)
    End Sub

    Public ReadOnly Property Dimensions_caisses_à_porte() As Dimensions_caisses_à_porteDataTable
        Get
            Return tableDimensions_caisses_à_porte
        End Get
    End Property

    Public Class Dimensions_caisses_à_porteDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Dimensions caisses à porte")
            ' These names must match the ones Form1 uses in loaddata2 and the button handlers,
            ' because a DataRow indexed by a missing column name throws ArgumentException.
            Columns.Add("Numéro du meuble", GetType(String))
            Columns.Add("Nombre de tiroirs", GetType(Int16))
            ' The counts are Int16. Form1 limits them to two digits, so values up to 99 fit.
            Columns.Add("Nombre de portes", GetType(Int16))
            ' The lengths are Int32. Form1 allows up to four digits, so values up to 9999 fit.
            Columns.Add("Longueur", GetType(Int32))
            Columns.Add("Profondeur", GetType(Int32))
            Columns.Add("Hauteur", GetType(Int32))
            ' Form1 stores Val of the text with the comma replaced by a point, so "0,75" arrives
            ' as 0.75.
            Columns.Add("Facteur de correction", GetType(Decimal))
            Columns.Add("Hauteur de la porte", GetType(Int32))
            Columns.Add("Longueur de la porte", GetType(Int32))
            Columns.Add("Nombre de surfaces finies", GetType(Int16))
            Columns.Add("Longueur des tablettes", GetType(Int32))
            Columns.Add("Profondeur des tablettes", GetType(Int32))
        End Sub

        ''' <summary>
        ''' Deleted rows are counted until the changes are accepted, which keeps nbEnr2 in Form1
        ''' consistent with the row indexes.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
    End Class
End Class

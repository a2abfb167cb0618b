''' <summary>Typed DataSet of the table "Description des lots portes" of TP2.mdb (Form1, DataSet81).</summary>
Public Class DataSet8
    Inherits DataSet

    Private ReadOnly tableDescription_des_lots_portes As New Description_des_lots_portesDataTable

    Public Sub New()
        ' DataSetName is set after the parameterless base constructor, which has the same effect
        ' as MyBase.New("DataSet8").
        DataSetName = "DataSet8"
        Tables.Add(tableDescription_des_lots_portes)
    End Sub

    Public ReadOnly Property Description_des_lots_portes() As Description_des_lots_portesDataTable
        Get
            Return tableDescription_des_lots_portes
        End Get
    End Property

    Public Class Description_des_lots_portesDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Description des lots portes")
            Columns.Add("Numéro lot", GetType(Int32))
            ' The furniture number is text, so leading zeros survive, as for Numéro du meuble in
            ' DataSet1 and DataSet2.
            Columns.Add("Numéro meuble", GetType(String))
            ' The four quantities are Int16, so a value above 32767 cannot be stored and assigning
            ' one throws an exception.
            Columns.Add("Quantité groupe 1", GetType(Int16))
            Columns.Add("Quantité groupe 2", GetType(Int16))
            Columns.Add("Quantité groupe 3", GetType(Int16))
            Columns.Add("Quantité groupe 4", GetType(Int16))
        End Sub

        ''' <summary>
        ''' Rows.Count includes rows that are marked deleted but not yet saved.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
    End Class
End Class

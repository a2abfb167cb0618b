''' <summary>Typed DataSet of the table "Efficacité production lots portes" of TP2.mdb (Form1, DataSet61).</summary>
Public Class DataSet6
    Inherits DataSet

    Private ReadOnly tableEfficacité_production_lots_portes As New Efficacité_production_lots_portesDataTable

    Public Sub New()
        ' The name is assigned after construction, just as passing it to MyBase.New would do.
        DataSetName = "DataSet6"
        Tables.Add(tableEfficacité_production_lots_portes)
    End Sub

    Public ReadOnly Property Efficacité_production_lots_portes() As Efficacité_production_lots_portesDataTable
        Get
            Return tableEfficacité_production_lots_portes
        End Get
    End Property

    Public Class Efficacité_production_lots_portesDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Efficacité production lots portes")
            ' The column is called "Numéro lot" here, unlike "Numéro de lot" in DataSet5. Names
            ' are matched exactly when the table is filled.
            Columns.Add("Numéro lot", GetType(Int32))
            ' With no PrimaryKey set, the same lot may appear in several rows.
            Columns.Add("Temps réel", GetType(Int32))
        End Sub

        ''' <summary>
        ''' Rows.Count includes rows marked deleted until their changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
    End Class
End Class

''' <summary>Typed DataSet of the table "Numéro lot caisses portes" of TP2.mdb (Form1, DataSet41).</summary>
Public Class DataSet4
    Inherits DataSet

    Private ReadOnly tableNuméro_lot_caisses_portes As New Numéro_lot_caisses_portesDataTable

    Public Sub New()
        ' The name is set after the parameterless base constructor and ends up the same as passing
        ' it to MyBase.New.
        DataSetName = "DataSet4"
        Tables.Add(tableNuméro_lot_caisses_portes)
    End Sub

    Public ReadOnly Property Numéro_lot_caisses_portes() As Numéro_lot_caisses_portesDataTable
        Get
            Return tableNuméro_lot_caisses_portes
        End Get
    End Property

    Public Class Numéro_lot_caisses_portesDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Numéro lot caisses portes")
            ' No PrimaryKey is set, so the table itself accepts two rows with the same lot number.
            Columns.Add("Numéro du lot", GetType(Int32))
            ' DateTime values keep a time part, and a value with only a date carries midnight.
            Columns.Add("Date désirée", GetType(DateTime))
        End Sub

        ''' <summary>
        ''' Returns Rows.Count, which includes rows marked deleted but not yet saved.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
    End Class
End Class

''' <summary>Typed DataSet of the table "Efficacité production lots ordinaires" of TP2.mdb (Form1, DataSet51).</summary>
Public Class DataSet5
    Inherits DataSet

    Private ReadOnly tableEfficacité_production_lots_ordinaires As New Efficacité_production_lots_ordinairesDataTable

    Public Sub New()
        ' Setting DataSetName after the base constructor has the same effect as passing the name
        ' to MyBase.New.
        DataSetName = "DataSet5"
        Tables.Add(tableEfficacité_production_lots_ordinaires)
    End Sub

    Public ReadOnly Property Efficacité_production_lots_ordinaires() As Efficacité_production_lots_ordinairesDataTable
        Get
            Return tableEfficacité_production_lots_ordinaires
        End Get
    End Property

    Public Class Efficacité_production_lots_ordinairesDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Efficacité production lots ordinaires")
            ' This column is called "Numéro de lot", while DataSet6 and DataSet8 use "Numéro lot".
            ' Each name must match its own source table.
            Columns.Add("Numéro de lot", GetType(Int32))
            ' Temps réel is an Int32. No PrimaryKey is set, so repeated lot numbers are allowed.
            Columns.Add("Temps réel", GetType(Int32))
        End Sub

        ''' <summary>
        ''' Rows.Count also counts rows that are marked deleted until they are saved.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
    End Class
End Class

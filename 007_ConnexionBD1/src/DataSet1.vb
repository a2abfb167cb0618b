''' <summary>Typed DataSet of bd1_V2000.mdb: the table Employés that Form1 loads and saves.</summary>
Partial Public Class DataSet1
    Inherits System.Data.DataSet

    Private ReadOnly tableEmployés As New EmployésDataTable()

    Public Sub New()
        MyBase.New("DataSet1")
        Tables.Add(tableEmployés)
    End Sub

    Public ReadOnly Property Employés() As EmployésDataTable
        Get
            Return tableEmployés
        End Get
    End Property

    Public Class EmployésDataTable
        Inherits System.Data.DataTable

        Public Sub New()
            MyBase.New("Employés")
            ' The column is kept in a variable so it can be set to auto-increment and also used as
            ' the PrimaryKey below.
            Dim key = Columns.Add("N° employé", GetType(Integer))
            key.AutoIncrement = True
            Columns.Add("Nom", GetType(String))
            Columns.Add("Prénom", GetType(String))
            Columns.Add("Date d'embauche", GetType(Date))
            Columns.Add("Date de naissance", GetType(Date))
            Columns.Add("Fonction", GetType(String))
            ' With this key, Rows.Find works on N° employé, and adding a row whose number is
            ' already present throws a ConstraintException.
            PrimaryKey = New System.Data.DataColumn() {key}
        End Sub

        ''' <summary>
        ''' Rows.Count still includes rows marked deleted until their changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
    End Class
End Class

Imports System.Data.OleDb

Namespace COMPTOIRDataSetTableAdapters

    ''' <summary>Loads and saves COMPTOIRDataSet.Employés in COMPTOIR_V2000.MDB, rows keyed on
    ''' [N° employé].</summary>
    Public Class EmployésTableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Columns and Types are parallel arrays: Types(i) is the OleDb type of the parameter for
        ''' Columns(i), so both must keep the same length and order. N° employé is not in the list
        ''' because it is only read by the SELECT and used as the key in WHERE.
        ''' </summary>
        Private Shared ReadOnly Columns As String() = {"Nom", "Prénom", "Fonction", "Titre de courtoisie", "Date de naissance", "Date d'embauche", "Adresse", "Ville", "Région", "Code postal", "Pays", "Tél domicile", "Extension", "Photo", "Notes", "Rend compte à"}
        Private Shared ReadOnly Types As OleDbType() = {OleDbType.VarWChar, OleDbType.VarWChar, OleDbType.VarWChar, OleDbType.VarWChar, OleDbType.Date, OleDbType.Date, OleDbType.VarWChar, OleDbType.VarWChar, OleDbType.VarWChar, OleDbType.VarWChar, OleDbType.VarWChar, OleDbType.VarWChar, OleDbType.VarWChar, OleDbType.LongVarBinary, OleDbType.LongVarWChar, OleDbType.Integer}

        ''' <summary>
        ''' A single adapter holds all four commands, and they share one connection built from the
        ''' setting. Fill and Update open that connection when it is closed and close it again
        ''' afterwards.
        ''' </summary>
        Private ReadOnly adapter As New OleDbDataAdapter()

        ''' <summary>
        ''' When False, Fill adds the database rows to those already in the table.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean = True

        Public Sub New()
            Dim connection As New OleDbConnection(My.Settings.COMPTOIRConnectionString)
            ' Each name is bracketed, giving "[Nom], [Prénom], …", because several names contain
            ' spaces or an apostrophe.
            Dim names = String.Join(", ", Columns.Select(Function(c) "[" & c & "]"))
            adapter.TableMappings.Add("Table", "Employés")
            adapter.SelectCommand = New OleDbCommand("SELECT [N° employé], " & names & " FROM Employés", connection)
            ' OleDb parameters are positional, so each "?" takes the parameter at the same
            ' position, in the order the loop below adds them.
            adapter.InsertCommand = New OleDbCommand("INSERT INTO Employés (" & names & ") VALUES (" & String.Join(", ", Columns.Select(Function(c) "?")) & ")", connection)
            adapter.UpdateCommand = New OleDbCommand("UPDATE Employés SET " & String.Join(", ", Columns.Select(Function(c) "[" & c & "] = ?")) & " WHERE [N° employé] = ?", connection)
            adapter.DeleteCommand = New OleDbCommand("DELETE FROM Employés WHERE [N° employé] = ?", connection)
            For i = 0 To Columns.Length - 1
                ' Each parameter reads the current value of the row's column with the same name as
                ' Columns(i).
                adapter.InsertCommand.Parameters.Add(New OleDbParameter(Columns(i), Types(i), 0, Columns(i)))
                adapter.UpdateCommand.Parameters.Add(New OleDbParameter(Columns(i), Types(i), 0, Columns(i)))
            Next
            ' The key parameter is added after the loop so it lines up with the last "?", in the
            ' WHERE clause. It reads the Original version, so a row is found by the key it had
            ' when loaded.
            adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_N°_employé", OleDbType.Integer, 0, ParameterDirection.Input, False, 0, 0, "N° employé", DataRowVersion.Original, Nothing))
            adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_N°_employé", OleDbType.Integer, 0, ParameterDirection.Input, False, 0, 0, "N° employé", DataRowVersion.Original, Nothing))
        End Sub

        Public Function Fill(ByVal dataTable As COMPTOIRDataSet.EmployésDataTable) As Integer
            ' Clearing first stops a second Fill from adding the same employees again.
            If ClearBeforeFill Then dataTable.Clear()
            Return adapter.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As COMPTOIRDataSet.EmployésDataTable) As Integer
            ' Update sends added rows through INSERT, modified rows through UPDATE and deleted
            ' rows through DELETE, and it returns the number of rows affected.
            Return adapter.Update(dataTable)
        End Function
    End Class

End Namespace

Namespace COMPTOIRDataSet2TableAdapters

    ''' <summary>Loads COMPTOIRDataSet2's table from the query [Détails commandes complets].</summary>
    Public Class Détails_commandes_completsTableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Only a SELECT is set, so this adapter can read the query but cannot save changes.
        ''' </summary>
        Private ReadOnly adapter As New OleDbDataAdapter("SELECT [N° commande], [Réf produit], [Nom du produit], [Prix unitaire], Quantité, [Remise (%)], PrixTotal FROM [Détails commandes complets]", New OleDbConnection(My.Settings.COMPTOIRConnectionString))

        Public Property ClearBeforeFill() As Boolean = True

        Public Sub New()
            adapter.TableMappings.Add("Table", "Détails commandes complets")
        End Sub

        Public Function Fill(ByVal dataTable As COMPTOIRDataSet2.Détails_commandes_completsDataTable) As Integer
            ' As with employees, clearing first keeps repeated fills from piling up rows.
            If ClearBeforeFill Then dataTable.Clear()
            Return adapter.Fill(dataTable)
        End Function
    End Class

End Namespace

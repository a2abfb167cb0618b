' Lets the form page through, add, change, delete and save rows of three description tables, each
' read from the database into its own typed dataset by an OLE DB adapter. Each loaddata procedure
' clears and refills its dataset, keeps the table and its row count in shared fields, shows row 0,
' and fills the pick lists from rows of other loaded tables. The position is held only as text in
' a txtNumEnr box: navigation moves it, and add, modify and delete read it back with Val. Edits
' change the in-memory table only; the save buttons push them through Update and then reload,
' which resets the count and the position. Add and modify first run a gesterreur check that
' reports pass or fail through its ByRef code.
Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves pending changes of DataSet61, then calls loaddata6 whether or not Update succeeded.
    ''' </summary>
    Private Sub butSauver6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSauver6.Click
        Try
            ' Update sends the added, modified and deleted rows through the adapter's commands;
            ' any failure is shown by its message instead of ending the program.
            OleDbDataAdapter6.Update(DataSet61)
        Catch
            MsgBox(Err.Description)
        End Try
        'recharger les données
        loaddata6()
    End Sub

    ''' <summary>
    ''' Moves one row forward. With nbEnr6 = 3: from "1", i is 2, so row 2 is shown; from "2", i is
    ''' 3 = nbEnr6, so the position becomes 3 and the fields are cleared as a blank slot past the
    ''' last row; from "3", i is 4 and nothing happens.
    ''' </summary>
    Private Sub butD6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butD6.Click
        Dim ireel As Integer
        'Enregistrement suivant
        Dim i As Integer
        ' Val reads a non-numeric position as 0.
        i = CInt(Val(txtNumEnr6.Text)) + 1
        ' The position text is advanced before the row is checked, so landing on a deleted row
        ' still moves the counter and shows the message, and the fields keep the previous row's
        ' values until the next click.
        If i < nbEnr6 Then
            ireel = Val(txtNumEnr6.Text) + 1
            txtNumEnr6.Text = CInt(Val(txtNumEnr6.Text)) + 1
            ' AndAlso makes Rows(ireel) be read only once the index is known to be within 0 to
            ' nbEnr6 - 1; reading a deleted row's values would raise an exception, hence the
            ' RowState test.
            If ireel >= 0 And ireel < nbEnr6 AndAlso table6.Rows(ireel).RowState <> DataRowState.Deleted Then
                cmbLot6.Text = table6.Rows(ireel).Item("Numéro lot")
                txtTemps6.Text = table6.Rows(ireel).Item("Temps réel")
            Else
                MsgBox("Mauvais numéro d'enregistrement")
            End If
        ElseIf (i = nbEnr6) Then
            txtNumEnr6.Text = CInt(Val(txtNumEnr6.Text)) + 1
            cmbLot6.Text = ""
            txtTemps6.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Moves one row back; from "0" i is -1 and nothing changes, and from the blank slot at nbEnr6
    ''' it returns to the last row.
    ''' </summary>
    Private Sub butG6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butG6.Click
        Dim ireel As Integer
        'Enregistrement précédent
        Dim i As Integer
        i = CInt(Val(txtNumEnr6.Text)) - 1
        If i >= 0 Then
            ireel = Val(txtNumEnr6.Text) - 1
            txtNumEnr6.Text = CInt(Val(txtNumEnr6.Text)) - 1
            If ireel >= 0 And ireel < nbEnr6 AndAlso table6.Rows(ireel).RowState <> DataRowState.Deleted Then
                cmbLot6.Text = table6.Rows(ireel).Item("Numéro lot")
                txtTemps6.Text = table6.Rows(ireel).Item("Temps réel")
            Else
                MsgBox("Mauvais numéro d'enregistrement")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets code to 1, then to 0 at the first failure after showing a message. Each of the four
    ''' quantities must be at most three characters and digits only, so 0 to 999 or empty; an empty
    ''' box passes because its loop runs zero times. "1000" fails the length test; "12a" passes it
    ''' and fails at its third character with the message ending in 1.
    ''' </summary>
    Private Sub gesterreur7(ByRef code As Integer)
        code = 1
        'gestion des erreurs
        If (Len(txtQuan17.Text) > 3 Or Len(txtQuan27.Text) > 3 Or _
        Len(txtQuan37.Text) > 3 Or Len(txtQuan47.Text) > 3) Then
            MsgBox("Mauvaise entrée de données.")
            code = 0
            Exit Sub
        End If
        Dim i As Integer
        Dim ch As String
        ' Mid is 1-based, so the loop runs from 1 to the length of the text.
        For i = 1 To Len(txtQuan17.Text)
            ch = Mid(txtQuan17.Text, i, 1)
            If ch <> "0" And ch <> "1" And ch <> "2" And ch <> "3" And _
                ch <> "4" And ch <> "5" And ch <> "6" And _
                ch <> "7" And ch <> "8" And ch <> "9" Then
                MsgBox("Mauvaise entrée de données1.")
                code = 0
                Exit Sub
            End If
        Next i
        For i = 1 To Len(txtQuan27.Text)
            ch = Mid(txtQuan27.Text, i, 1)
            If ch <> "0" And ch <> "1" And ch <> "2" And ch <> "3" And _
                ch <> "4" And ch <> "5" And ch <> "6" And _
                ch <> "7" And ch <> "8" And ch <> "9" Then
                MsgBox("Mauvaise entrée de données2.")
                code = 0
                Exit Sub
            End If
        Next i
        For i = 1 To Len(txtQuan37.Text)
            ch = Mid(txtQuan37.Text, i, 1)
            If ch <> "0" And ch <> "1" And ch <> "2" And ch <> "3" And _
                ch <> "4" And ch <> "5" And ch <> "6" And _
                ch <> "7" And ch <> "8" And ch <> "9" Then
                MsgBox("Mauvaise entrée de données3.")
                code = 0
                Exit Sub
            End If
        Next i
        For i = 1 To Len(txtQuan47.Text)
            ch = Mid(txtQuan47.Text, i, 1)
            If ch <> "0" And ch <> "1" And ch <> "2" And ch <> "3" And _
                ch <> "4" And ch <> "5" And ch <> "6" And _
                ch <> "7" And ch <> "8" And ch <> "9" Then
                MsgBox("Mauvaise entrée de données4.")
                code = 0
                Exit Sub
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Reloads the ordinary lot descriptions and resets the view to row 0.
    ''' </summary>
    Private Sub loaddata7()
        ' Clearing first drops every row and any unsaved change, so after Fill the table holds
        ' only what the database returned.
        DataSet71.Clear()
        OleDbDataAdapter7.Fill(DataSet71)
        table7 = DataSet71.Description_des_lots_ordinaires
        ' nbEnr7 bounds navigation and editing; rows added afterwards are not counted until the
        ' next load.
        nbEnr7 = table7.Count
        txtNomEnr7.Text = nbEnr7
        txtNumEnr7.Text = "0"
        ' The first record is shown straight after the fill when there is one.
        If nbEnr7 > 0 Then
            cmbLot7.Text = table7.Rows(0).Item("Numéro de lot")
            cmbMeuble7.Text = table7.Rows(0).Item("Numéro de meuble")
            txtQuan17.Text = table7.Rows(0).Item("Quantité groupe 1")
            txtQuan27.Text = table7.Rows(0).Item("Quantité groupe 2")
            txtQuan37.Text = table7.Rows(0).Item("Quantité groupe 3")
            txtQuan47.Text = table7.Rows(0).Item("Quantité groupe 4")
        End If
        'Remplir le combo avec données de la table des lots.
        cmbLot7.Items.Clear()
        Dim j As Integer
        ' The lot list is built from table3 using nbEnr3, so those must already be loaded; deleted
        ' rows are skipped because their values cannot be read.
        For j = 0 To nbEnr3 - 1
            If table3.Rows(j).RowState <> DataRowState.Deleted Then cmbLot7.Items.Add(table3.Rows(j).Item("Numéro de lot"))
        Next j
        'Remplir le combo avec données de la table des meubles.
        cmbMeuble7.Items.Clear()
        ' The furniture list comes from table and nbEnr in the same way.
        For j = 0 To nbEnr - 1
            If table.Rows(j).RowState <> DataRowState.Deleted Then cmbMeuble7.Items.Add(table.Rows(j).Item("Numéro du meuble"))
        Next j
    End Sub

    ''' <summary>
    ''' The new row is created before validation; when the check fails it is simply never added.
    ''' </summary>
    Private Sub butAjouter7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAjouter7.Click
        Dim rangee As DataRow = table7.NewRow()
        Dim code As Integer
        Dim ireel As Integer
        gesterreur7(code)
        If code = 0 Then
            Exit Sub
        End If
        ' Val turns a non-numeric position into 0, which passes the range test.
        ireel = Val(txtNumEnr7.Text)
        ' Up to and including nbEnr7 is accepted, so adding is allowed from the blank slot reached
        ' by the next button.
        If ireel >= 0 And ireel <= nbEnr7 Then
            rangee.Item("Numéro de lot") = cmbLot7.Text
            rangee.Item("Numéro de meuble") = cmbMeuble7.Text
            rangee.Item("Quantité groupe 1") = txtQuan17.Text
            rangee.Item("Quantité groupe 2") = txtQuan27.Text
            rangee.Item("Quantité groupe 3") = txtQuan37.Text
            rangee.Item("Quantité groupe 4") = txtQuan47.Text
            ' The row is appended at the end of the table whatever the shown position; nbEnr7
            ' stays as it was until loaddata7 recounts after a save. A lot and furniture pair
            ' already in the table is refused with the message of its constraint.
            Try
                table7.Rows.Add(rangee)
            Catch
                MsgBox(Err.Description)
            End Try
        Else
            MsgBox("Mauvais numéro d'enregistrement")
        End If
    End Sub

    ''' <summary>
    ''' Runs the same quantity check as adding, then changes the row at the shown position.
    ''' </summary>
    Private Sub butModifier7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butModifier7.Click
        Dim code As Integer
        Dim ireel As Integer
        gesterreur7(code)
        If code = 0 Then
            Exit Sub
        End If
        ireel = Val(txtNumEnr7.Text)
        ' Only a loaded row that is still live can be changed; positions at or past nbEnr7,
        ' including the blank slot, show the message.
        If ireel >= 0 And ireel < nbEnr7 AndAlso table7.Rows(ireel).RowState <> DataRowState.Deleted Then
            ' The row changes as a whole: a lot and furniture pair already in the table is refused
            ' with the message of its constraint, and the row keeps its values.
            Try
                table7.Rows(ireel).BeginEdit()
                table7.Rows(ireel).Item("Numéro de lot") = cmbLot7.Text
                table7.Rows(ireel).Item("Numéro de meuble") = cmbMeuble7.Text
                table7.Rows(ireel).Item("Quantité groupe 1") = txtQuan17.Text
                table7.Rows(ireel).Item("Quantité groupe 2") = txtQuan27.Text
                table7.Rows(ireel).Item("Quantité groupe 3") = txtQuan37.Text
                table7.Rows(ireel).Item("Quantité groupe 4") = txtQuan47.Text
                table7.Rows(ireel).EndEdit()
            Catch
                table7.Rows(ireel).CancelEdit()
                MsgBox(Err.Description)
            End Try
        Else
            MsgBox("Mauvais numéro d'enregistrement")
        End If
    End Sub

    ''' <summary>
    ''' Marks the shown row as deleted in memory; the database row goes only on save.
    ''' </summary>
    Private Sub butEffacer7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butEffacer7.Click
        Dim ireel As Integer
        ireel = Val(txtNumEnr7.Text)
        ' Since ireel < nbEnr7, only rows loaded from the database can be reached here; Delete
        ' marks them Deleted rather than removing them, so later rows keep their indexes and
        ' nbEnr7 stays valid until the reload.
        If ireel >= 0 And ireel < nbEnr7 AndAlso table7.Rows(ireel).RowState <> DataRowState.Deleted Then
            table7.Rows(ireel).Delete()
        Else
            MsgBox("Mauvais numéro d'enregistrement")
        End If
    End Sub

    ''' <summary>
    ''' Saves DataSet71 and reloads, which puts the position back to 0 and refreshes both pick
    ''' lists.
    ''' </summary>
    Private Sub butSauver7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSauver7.Click
        Try
            OleDbDataAdapter7.Update(DataSet71)
        Catch
            MsgBox(Err.Description)
        End Try
        loaddata7()
    End Sub

    ''' <summary>
    ''' Same forward navigation as the first table, over table7 and its six fields; reaching nbEnr7
    ''' clears all six for a new entry.
    ''' </summary>
    Private Sub butD7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butD7.Click
        Dim i As Integer
        Dim ireel As Integer
        'Enregistrement suivant
        i = CInt(Val(txtNumEnr7.Text)) + 1
        If i < nbEnr7 Then
            ireel = Val(txtNumEnr7.Text) + 1
            txtNumEnr7.Text = CInt(Val(txtNumEnr7.Text)) + 1
            If ireel >= 0 And ireel < nbEnr7 AndAlso table7.Rows(ireel).RowState <> DataRowState.Deleted Then
                cmbLot7.Text = table7.Rows(ireel).Item("Numéro de lot")
                cmbMeuble7.Text = table7.Rows(ireel).Item("Numéro de meuble")
                txtQuan17.Text = table7.Rows(ireel).Item("Quantité groupe 1")
                txtQuan27.Text = table7.Rows(ireel).Item("Quantité groupe 2")
                txtQuan37.Text = table7.Rows(ireel).Item("Quantité groupe 3")
                txtQuan47.Text = table7.Rows(ireel).Item("Quantité groupe 4")
            Else
                MsgBox("Mauvais numéro d'enregistrement")
            End If
        ElseIf (i = nbEnr7) Then
            txtNumEnr7.Text = CInt(Val(txtNumEnr7.Text)) + 1
            cmbLot7.Text = ""
            cmbMeuble7.Text = ""
            txtQuan17.Text = ""
            txtQuan27.Text = ""
            txtQuan37.Text = ""
            txtQuan47.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Backward navigation over table7; nothing happens from position 0.
    ''' </summary>
    Private Sub butG7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butG7.Click
        Dim i As Integer
        Dim ireel As Integer
        'Enregistrement précédent
        i = CInt(Val(txtNumEnr7.Text)) - 1
        If i >= 0 Then
            ireel = Val(txtNumEnr7.Text) - 1
            txtNumEnr7.Text = CInt(Val(txtNumEnr7.Text)) - 1
            If ireel >= 0 And ireel < nbEnr7 AndAlso table7.Rows(ireel).RowState <> DataRowState.Deleted Then
                cmbLot7.Text = table7.Rows(ireel).Item("Numéro de lot")
                cmbMeuble7.Text = table7.Rows(ireel).Item("Numéro de meuble")
                txtQuan17.Text = table7.Rows(ireel).Item("Quantité groupe 1")
                txtQuan27.Text = table7.Rows(ireel).Item("Quantité groupe 2")
                txtQuan37.Text = table7.Rows(ireel).Item("Quantité groupe 3")
                txtQuan47.Text = table7.Rows(ireel).Item("Quantité groupe 4")
            Else
                MsgBox("Mauvais numéro d'enregistrement")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rules as gesterreur7, applied to the four quantity boxes of the door lots: at most
    ''' three digits each, empty allowed.
    ''' </summary>
    Private Sub gesterreur8(ByRef code As Integer)
        code = 1
        'gestion des erreurs
        If (Len(txtQuan18.Text) > 3 Or Len(txtQuan28.Text) > 3 Or _
            Len(txtQuan38.Text) > 3 Or Len(txtQuan48.Text) > 3) Then
            MsgBox("Mauvaise entrée de données.")
            code = 0
            Exit Sub
        End If
        Dim i As Integer
        Dim ch As String
        For i = 1 To Len(txtQuan18.Text)
            ch = Mid(txtQuan18.Text, i, 1)
            If ch <> "0" And ch <> "1" And ch <> "2" And ch <> "3" And _
                ch <> "4" And ch <> "5" And ch <> "6" And _
                ch <> "7" And ch <> "8" And ch <> "9" Then
                MsgBox("Mauvaise entrée de données1.")
                code = 0
                Exit Sub
            End If
        Next i
        For i = 1 To Len(txtQuan28.Text)
            ch = Mid(txtQuan28.Text, i, 1)
            If ch <> "0" And ch <> "1" And ch <> "2" And ch <> "3" And _
                ch <> "4" And ch <> "5" And ch <> "6" And _
                ch <> "7" And ch <> "8" And ch <> "9" Then
                MsgBox("Mauvaise entrée de données2.")
                code = 0
                Exit Sub
            End If
        Next i
        For i = 1 To Len(txtQuan38.Text)
            ch = Mid(txtQuan38.Text, i, 1)
            If ch <> "0" And ch <> "1" And ch <> "2" And ch <> "3" And _
                ch <> "4" And ch <> "5" And ch <> "6" And _
                ch <> "7" And ch <> "8" And ch <> "9" Then
                MsgBox("Mauvaise entrée de données3.")
                code = 0
                Exit Sub
            End If
        Next i
        For i = 1 To Len(txtQuan48.Text)
            ch = Mid(txtQuan48.Text, i, 1)
            If ch <> "0" And ch <> "1" And ch <> "2" And ch <> "3" And _
                ch <> "4" And ch <> "5" And ch <> "6" And _
                ch <> "7" And ch <> "8" And ch <> "9" Then
                MsgBox("Mauvaise entrée de données4.")
                code = 0
                Exit Sub
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Reloads the door lot descriptions; its columns are named "Numéro lot" and "Numéro meuble",
    ''' unlike the ordinary table.
    ''' </summary>
    Private Sub loaddata8()
        DataSet81.Clear()
        OleDbDataAdapter8.Fill(DataSet81)
        table8 = DataSet81.Description_des_lots_portes
        nbEnr8 = table8.Count
        txtNomEnr8.Text = nbEnr8
        txtNumEnr8.Text = "0"
        If nbEnr8 > 0 Then
            cmbLot8.Text = table8.Rows(0).Item("Numéro lot")
            cmbMeuble8.Text = table8.Rows(0).Item("Numéro meuble")
            txtQuan18.Text = table8.Rows(0).Item("Quantité groupe 1")
            txtQuan28.Text = table8.Rows(0).Item("Quantité groupe 2")
            txtQuan38.Text = table8.Rows(0).Item("Quantité groupe 3")
            txtQuan48.Text = table8.Rows(0).Item("Quantité groupe 4")
        End If
        'Remplir le combo avec données de la table des lots.
        cmbLot8.Items.Clear()
        Dim j As Integer
        ' Lots come from table4's "Numéro du lot" over nbEnr4 rows, and furniture from table2 over
        ' nbEnr2 rows; deleted rows are skipped.
        For j = 0 To nbEnr4 - 1
            If table4.Rows(j).RowState <> DataRowState.Deleted Then cmbLot8.Items.Add(table4.Rows(j).Item("Numéro du lot"))
        Next j
        'Remplir le combo avec données de la table des meubles.
        cmbMeuble8.Items.Clear()
        For j = 0 To nbEnr2 - 1
            If table2.Rows(j).RowState <> DataRowState.Deleted Then cmbMeuble8.Items.Add(table2.Rows(j).Item("Numéro du meuble"))
        Next j
    End Sub

    ''' <summary>
    ''' Validates, then appends a new row at the end of table8 when the position is between 0 and
    ''' nbEnr8 inclusive; the row is written only on save.
    ''' </summary>
    Private Sub butAjouter8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAjouter8.Click
        Dim rangee As DataRow = table8.NewRow()
        Dim code As Integer
        Dim ireel As Integer
        gesterreur8(code)
        If code = 0 Then
            Exit Sub
        End If
        ireel = Val(txtNumEnr8.Text)
        If ireel >= 0 And ireel <= nbEnr8 Then
            rangee.Item("Numéro lot") = cmbLot8.Text
            rangee.Item("Numéro meuble") = cmbMeuble8.Text
            rangee.Item("Quantité groupe 1") = txtQuan18.Text
            rangee.Item("Quantité groupe 2") = txtQuan28.Text
            rangee.Item("Quantité groupe 3") = txtQuan38.Text
            rangee.Item("Quantité groupe 4") = txtQuan48.Text
            table8.Rows.Add(rangee)
        Else
            MsgBox("Mauvais numéro d'enregistrement")
        End If
    End Sub

    ''' <summary>
    ''' Validates, then writes the six shown values into the live loaded row at the shown position.
    ''' </summary>
    Private Sub butModifier8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butModifier8.Click
        Dim code As Integer
        Dim ireel As Integer
        gesterreur8(code)
        If code = 0 Then
            Exit Sub
        End If
        ireel = Val(txtNumEnr8.Text)
        ' Assigning to Item with no BeginEdit applies each column at once.
        If ireel >= 0 And ireel < nbEnr8 AndAlso table8.Rows(ireel).RowState <> DataRowState.Deleted Then
            table8.Rows(ireel).Item("Numéro lot") = cmbLot8.Text
            table8.Rows(ireel).Item("Numéro meuble") = cmbMeuble8.Text
            table8.Rows(ireel).Item("Quantité groupe 1") = txtQuan18.Text
            table8.Rows(ireel).Item("Quantité groupe 2") = txtQuan28.Text
            table8.Rows(ireel).Item("Quantité groupe 3") = txtQuan38.Text
            table8.Rows(ireel).Item("Quantité groupe 4") = txtQuan48.Text
        Else
            MsgBox("Mauvais numéro d'enregistrement")
        End If
    End Sub

    ''' <summary>
    ''' Marks the shown loaded row as deleted; as with table7, the indexes of the other rows do not
    ''' change before the save.
    ''' </summary>
    Private Sub butEffacer8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butEffacer8.Click
        Dim ireel As Integer
        ireel = Val(txtNumEnr8.Text)
        If ireel >= 0 And ireel < nbEnr8 AndAlso table8.Rows(ireel).RowState <> DataRowState.Deleted Then
            table8.Rows(ireel).Delete()
        Else
            MsgBox("Mauvais numéro d'enregistrement")
        End If
    End Sub

    ''' <summary>
    ''' Saves DataSet81, showing any error, then reloads so the count, position and pick lists match
    ''' the database.
    ''' </summary>
    Private Sub butSauver8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSauver8.Click
        Try
            OleDbDataAdapter8.Update(DataSet81)
        Catch
            MsgBox(Err.Description)
        End Try
        loaddata8()
    End Sub
End Class

' Lets the user browse, add, change and delete rows of the Dimensions_caisses_à_porte table
' through twelve text boxes, with txtNumEnr2 holding the zero-based position of the record shown.
' loaddata2 fills DataSet21 through OleDbDataAdapter2 and sets the shared fields table2 and
' nbEnr2, which the other handlers use for their range checks. Adding and modifying first call
' gesterreur2, which reports through its ByRef code whether the boxes pass its length and
' character checks. Edits stay in DataSet21 until butSauver2 sends them to the database and
' reloads, which also refreshes nbEnr2.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Sets code to 1, then drops it to 0 at the first failing check and shows a single message;
    ''' callers leave when code is 0. Only txtNum2 needs an exact length (8). The other boxes have
    ''' only a maximum, so an empty box passes both its length test and its character loop, which
    ''' then runs zero times.
    ''' </summary>
    Private Sub gesterreur2(ByRef code As Integer)

        code = 1

        ' VB's Or evaluates every operand, so all twelve lengths are read; for example "1234567"
        ' (7 characters) in txtNum2 fails here, while an empty txtLon2 passes.
        If Len(txtNum2.Text) <> 8 Or Len(txtNom2.Text) > 2 Or Len(txtPor2.Text) > 2 Or Len(txtLon2.Text) > 4 Or Len(txtProf2.Text) > 4 Or Len(txtHaut2.Text) > 4 Or Len(txtFac2.Text) > 4 Or Len(txtHautP2.Text) > 4 Or Len(txtLonP2.Text) > 4 Or Len(txtNbS2.Text) > 2 Or Len(txtLonT2.Text) > 4 Or Len(txtProfT2.Text) > 4 Then
            MsgBox("Mauvaise entrée de données.")
            code = 0
        Else
            'En ce qui concerne les champs autres que #2, on assume que l'utilisateur inscrira des valeurs passables
            'et on utilise ce code aux fins d'exemples seulement. Mais dans une application réelle, il faudrait
            'évidemment inclure aussi les tests pertinents sur les autres champs.

            Dim s As String
            Dim i As Integer

            ' Each loop checks one character at a time and accepts only the digits 0 to 9, so
            ' signs, spaces and decimal points are refused; "12.5" in txtLon2 fails at the dot.
            For i = 1 To Len(txtNum2.Text)
                s = Mid(txtNum2.Text, i, 1)
                If s <> "0" And s <> "1" And s <> "2" And s <> "3" And s <> "4" And s <> "5" And s <> "6" And s <> "7" And s <> "8" And s <> "9" Then
                    MsgBox("Mauvaise entrée de données.")
                    code = 0
                    Exit Sub
                End If
            Next

            For i = 1 To Len(txtNom2.Text)
                s = Mid(txtNom2.Text, i, 1)
                If s <> "0" And s <> "1" And s <> "2" And s <> "3" And s <> "4" And s <> "5" And s <> "6" And s <> "7" And s <> "8" And s <> "9" Then
                    MsgBox("Mauvaise entrée de données.")
                    code = 0
                    Exit Sub
                End If
            Next

            For i = 1 To Len(txtPor2.Text)
                s = Mid(txtPor2.Text, i, 1)
                If s <> "0" And s <> "1" And s <> "2" And s <> "3" And s <> "4" And s <> "5" And s <> "6" And s <> "7" And s <> "8" And s <> "9" Then
                    MsgBox("Mauvaise entrée de données.")
                    code = 0
                    Exit Sub
                End If
            Next

            For i = 1 To Len(txtLon2.Text)
                s = Mid(txtLon2.Text, i, 1)
                If s <> "0" And s <> "1" And s <> "2" And s <> "3" And s <> "4" And s <> "5" And s <> "6" And s <> "7" And s <> "8" And s <> "9" Then
                    MsgBox("Mauvaise entrée de données.")
                    code = 0
                    Exit Sub
                End If
            Next

            For i = 1 To Len(txtProf2.Text)
                s = Mid(txtProf2.Text, i, 1)
                If s <> "0" And s <> "1" And s <> "2" And s <> "3" And s <> "4" And s <> "5" And s <> "6" And s <> "7" And s <> "8" And s <> "9" Then
                    MsgBox("Mauvaise entrée de données.")
                    code = 0
                    Exit Sub
                End If
            Next

            For i = 1 To Len(txtHaut2.Text)
                s = Mid(txtHaut2.Text, i, 1)
                If s <> "0" And s <> "1" And s <> "2" And s <> "3" And s <> "4" And s <> "5" And s <> "6" And s <> "7" And s <> "8" And s <> "9" Then
                    MsgBox("Mauvaise entrée de données.")
                    code = 0
                    Exit Sub
                End If
            Next

            ' Unlike the other boxes, txtFac2 also accepts '.' and ',' as decimal marks, with no
            ' limit on how many appear; the callers change ',' to '.' before calling Val.
            For i = 1 To Len(txtFac2.Text)
                s = Mid(txtFac2.Text, i, 1)
                If s <> "." And s <> "," And s <> "0" And s <> "1" And s <> "2" And s <> "3" And s <> "4" And s <> "5" And s <> "6" And s <> "7" And s <> "8" And s <> "9" Then
                    MsgBox("Mauvaise entrée de données.")
                    code = 0
                    Exit Sub
                End If
            Next

            For i = 1 To Len(txtHautP2.Text)
                s = Mid(txtHautP2.Text, i, 1)
                If s <> "0" And s <> "1" And s <> "2" And s <> "3" And s <> "4" And s <> "5" And s <> "6" And s <> "7" And s <> "8" And s <> "9" Then
                    MsgBox("Mauvaise entrée de données.")
                    code = 0
                    Exit Sub
                End If
            Next

            For i = 1 To Len(txtLonP2.Text)
                s = Mid(txtLonP2.Text, i, 1)
                If s <> "0" And s <> "1" And s <> "2" And s <> "3" And s <> "4" And s <> "5" And s <> "6" And s <> "7" And s <> "8" And s <> "9" Then
                    MsgBox("Mauvaise entrée de données.")
                    code = 0
                    Exit Sub
                End If
            Next

            For i = 1 To Len(txtNbS2.Text)
                s = Mid(txtNbS2.Text, i, 1)
                If s <> "0" And s <> "1" And s <> "2" And s <> "3" And s <> "4" And s <> "5" And s <> "6" And s <> "7" And s <> "8" And s <> "9" Then
                    MsgBox("Mauvaise entrée de données.")
                    code = 0
                    Exit Sub
                End If
            Next

            For i = 1 To Len(txtLonT2.Text)
                s = Mid(txtLonT2.Text, i, 1)
                If s <> "0" And s <> "1" And s <> "2" And s <> "3" And s <> "4" And s <> "5" And s <> "6" And s <> "7" And s <> "8" And s <> "9" Then
                    MsgBox("Mauvaise entrée de données.")
                    code = 0
                    Exit Sub
                End If
            Next

            ' Exit For ends this last loop with the same effect as Exit Sub, because nothing
            ' follows it in the procedure.
            For i = 1 To Len(txtProfT2.Text)
                s = Mid(txtProfT2.Text, i, 1)
                If s <> "0" And s <> "1" And s <> "2" And s <> "3" And s <> "4" And s <> "5" And s <> "6" And s <> "7" And s <> "8" And s <> "9" Then
                    MsgBox("Mauvaise entrée de données.")
                    code = 0
                    Exit For
                End If
            Next

        End If

    End Sub

    ' Ce code fait en sorte que DataSet21 contienne toute la table Dimensions_caisses_à_porte et affiche
    ' le premier enregistrement. 

    Private Sub loaddata2()
        ' Clearing first makes the table hold only the rows this Fill reads, and it also drops any
        ' edits not yet saved.
        Me.DataSet21.Clear()
        Me.OleDbDataAdapter2.Fill(Me.DataSet21)
        table2 = Me.DataSet21.Dimensions_caisses_à_porte
        ' nbEnr2 is the row count at load time. Add and Delete do not change it, so it stays the
        ' bound for every position check until the next load.
        nbEnr2 = table2.Count()
        ' txtNomEnr2 shows the count, and the position in txtNumEnr2 starts at row 0.
        txtNomEnr2.Text = nbEnr2
        txtNumEnr2.Text = "0"
        ' An empty table shows no record.
        If nbEnr2 > 0 Then
            txtNum2.Text = table2.Rows(0)("Numéro du meuble")
            txtNom2.Text = table2.Rows(0)("Nombre de tiroirs")
            txtPor2.Text = table2.Rows(0)("Nombre de portes")
            txtLon2.Text = table2.Rows(0)("Longueur")
            txtProf2.Text = table2.Rows(0)("Profondeur")
            txtHaut2.Text = table2.Rows(0)("Hauteur")
            txtFac2.Text = table2.Rows(0)("Facteur de correction")
            txtHautP2.Text = table2.Rows(0)("Hauteur de la porte")
            txtLonP2.Text = table2.Rows(0)("Longueur de la porte")
            txtNbS2.Text = table2.Rows(0)("Nombre de surfaces finies")
            txtLonT2.Text = table2.Rows(0)("Longueur des tablettes")
            txtProfT2.Text = table2.Rows(0)("Profondeur des tablettes")
        End If

    End Sub

    ' Ce code crée une nouvelle rangée de données dans table2
    ' et l'ajoute à table2.

    Private Sub butAjouter2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAjouter2.Click
        Dim row2a As DataRow
        Dim numero As Integer
        Dim code As Integer

        row2a = table2.NewRow
        gesterreur2(code)

        ' Invalid input leaves the table untouched; the new row is never added.
        If code = 0 Then Exit Sub

        numero = Val(txtNumEnr2.Text)
        ' The position may range from 0 to nbEnr2 inclusive, the extra value being the blank slot
        ' that butD2 opens after the last record. Rows.Add always appends at the end whatever the
        ' position, and butD2 cannot reach the new row until a save reloads nbEnr2.
        If (numero >= 0 And numero <= nbEnr2) Then
            row2a("Numéro du meuble") = txtNum2.Text
            row2a("Nombre de tiroirs") = txtNom2.Text
            row2a("Nombre de portes") = txtPor2.Text
            row2a("Longueur") = txtLon2.Text
            row2a("Profondeur") = txtProf2.Text
            row2a("Hauteur") = txtHaut2.Text
            ' Val reads only '.' as a decimal point, so "1,25" becomes "1.25" and stores 1.25;
            ' without the Replace it would store 1.
            row2a("Facteur de correction") = Val(Replace(txtFac2.Text, ",", "."))
            row2a("Hauteur de la porte") = txtHautP2.Text
            row2a("Longueur de la porte") = txtLonP2.Text
            row2a("Nombre de surfaces finies") = txtNbS2.Text
            row2a("Longueur des tablettes") = txtLonT2.Text
            row2a("Profondeur des tablettes") = txtProfT2.Text
            table2.Rows.Add(row2a)
        Else
            MsgBox("Mauvais numéro d'enregistrement")
        End If

    End Sub

    ' Le bouton 2 efface un enregistrement de table2.

    Private Sub butEffacer2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butEffacer2.Click
        Dim enr As Integer

        enr = Val(txtNumEnr2.Text)
        ' A deleted row stays in Rows, marked Deleted, until it is saved, and reading its fields
        ' would throw, so it cannot be deleted or edited a second time. AndAlso keeps Rows(enr)
        ' from being read when enr is out of range.
        If (enr >= 0 And enr < nbEnr2) AndAlso table2.Rows(enr).RowState <> DataRowState.Deleted Then
            table2.Rows(enr).Delete()
        Else
            MsgBox("Mauvais numéro d'enregistrement")
        End If

    End Sub

    ' Le bouton 2 met à jour les données dans la base de données et dans table2

    Private Sub butSauver2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSauver2.Click
        ' Update sends the added, modified and deleted rows of DataSet21 to the database through
        ' the adapter's commands. A failure appears in a message box instead of being raised.
        Try
            Me.OleDbDataAdapter2.Update(Me.DataSet21)

        Catch
            MsgBox(Err.Description)
        End Try

        ' Reloading refreshes table2, nbEnr2 and the boxes whether or not the update succeeded,
        ' and the view returns to record 0; loaddata8 is called afterwards as well.
        loaddata2()
        loaddata8()
    End Sub

    Private Sub butModifier2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butModifier2.Click
        Dim enr As Integer
        Dim code As Integer

        gesterreur2(code)

        If code = 0 Then Exit Sub

        enr = Val(txtNumEnr2.Text)
        ' Only txtNumEnr2 selects the row, and the current contents of the boxes replace all
        ' twelve columns of it.
        If (enr >= 0 And enr < nbEnr2) AndAlso table2.Rows(enr).RowState <> DataRowState.Deleted Then
            table2.Rows(enr)("Numéro du meuble") = txtNum2.Text
            table2.Rows(enr)("Nombre de tiroirs") = txtNom2.Text
            table2.Rows(enr)("Nombre de portes") = txtPor2.Text
            table2.Rows(enr)("Longueur") = txtLon2.Text
            table2.Rows(enr)("Profondeur") = txtProf2.Text
            table2.Rows(enr)("Hauteur") = txtHaut2.Text
            table2.Rows(enr)("Facteur de correction") = Val(Replace(txtFac2.Text, ",", "."))
            table2.Rows(enr)("Hauteur de la porte") = txtHautP2.Text
            table2.Rows(enr)("Longueur de la porte") = txtLonP2.Text
            table2.Rows(enr)("Nombre de surfaces finies") = txtNbS2.Text
            table2.Rows(enr)("Longueur des tablettes") = txtLonT2.Text
            table2.Rows(enr)("Profondeur des tablettes") = txtProfT2.Text
        Else
            MsgBox("Mauvais numéro d'enregistrement")
        End If

    End Sub

    Private Sub butD2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butD2.Click
        Dim enr As Integer
        Dim i As Integer

        ' Val reads text that is not a number as 0, so such a position moves to record 1.
        i = CInt(Val(txtNumEnr2.Text)) + 1

        ' With nbEnr2 = 3: from position 1, i = 2 and row 2 is shown; from position 2, i = 3 and
        ' the blank slot opens; from position 3, i = 4 and nothing happens.
        If (i < nbEnr2) Then

            ' enr and the new position are both the current position plus 1, so on a deleted row
            ' the position still advances and only the message appears.
            enr = Val(txtNumEnr2.Text) + 1
            txtNumEnr2.Text = CInt(Val(txtNumEnr2.Text)) + 1

            If (enr >= 0) And (enr < nbEnr2) AndAlso table2.Rows(enr).RowState <> DataRowState.Deleted Then

                txtNum2.Text = table2.Rows(enr)("Numéro du meuble")
                txtNom2.Text = table2.Rows(enr)("Nombre de tiroirs")
                txtPor2.Text = table2.Rows(enr)("Nombre de portes")
                txtLon2.Text = table2.Rows(enr)("Longueur")
                txtProf2.Text = table2.Rows(enr)("Profondeur")
                txtHaut2.Text = table2.Rows(enr)("Hauteur")
                txtFac2.Text = table2.Rows(enr)("Facteur de correction")
                txtHautP2.Text = table2.Rows(enr)("Hauteur de la porte")
                txtLonP2.Text = table2.Rows(enr)("Longueur de la porte")
                txtNbS2.Text = table2.Rows(enr)("Nombre de surfaces finies")
                txtLonT2.Text = table2.Rows(enr)("Longueur des tablettes")
                txtProfT2.Text = table2.Rows(enr)("Profondeur des tablettes")

            Else

                MsgBox("Mauvais numéro d'enregistrement")

            End If

        ElseIf i = nbEnr2 Then

            ' From the last record the position moves to nbEnr2, one past the end, and the boxes
            ' are cleared for a new entry that butAjouter2 accepts at that position.
            txtNumEnr2.Text = CInt(Val(txtNumEnr2.Text)) + 1
            txtNum2.Text = ""
            txtNom2.Text = ""
            txtPor2.Text = ""
            txtLon2.Text = ""
            txtProf2.Text = ""
            txtHaut2.Text = ""
            txtFac2.Text = ""
            txtHautP2.Text = ""
            txtLonP2.Text = ""
            txtNbS2.Text = ""
            txtLonT2.Text = ""
            txtProfT2.Text = ""

        End If

    End Sub
End Class

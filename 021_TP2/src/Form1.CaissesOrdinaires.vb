' Edits a table of furniture dimensions one record at a time, using six text boxes and a record
' index kept in txtNumEnr. loaddata fills the dataset, keeps the table and its row count in the
' shared fields table and nbEnr, and shows row 0. The arrow buttons move the index and copy that
' row into the boxes. Add and modify call gesterreur first and stop when it sets code to 0. Add,
' modify and delete change only the in-memory table until Save writes it through the adapter and
' reloads.
Imports System.Data.OleDb
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Code généré par le Concepteur Windows Form "

#End Region

    ''' <summary>
    ''' End stops the program at once, so changes not yet sent by Save are lost.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        End
    End Sub

    ''' <summary>
    ''' Runs the eight load routines in sequence at start-up; loaddata fills the table edited here.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loaddata()
        loaddata2()
        loaddata3()
        loaddata4()
        loaddata5()
        loaddata6()
        loaddata7()
        loaddata8()
    End Sub

    ''' <summary>
    ''' Sets code to 1 for valid input, or to 0 after a message box; callers read the result through
    ''' the ByRef parameter.
    ''' </summary>
    Private Sub gesterreur(ByRef code As Integer)
        Dim i As Integer
        Dim taille As Integer
        Dim aux As String

        '************Gestion de code*******************

        code = 1
        ' txtNum must be exactly 8 characters, the drawer box at most 2 and the other boxes at
        ' most 4; an empty box other than txtNum passes, since Len of an empty string is 0.
        If Len(txtNum.Text) <> 8 Or Len(txtNom.Text) > 2 Or Len(txtLon.Text) > 4 Or Len(txtProf.Text) > 4 Or Len(txtHaut.Text) > 4 Or Len(txtFac.Text) > 4 Then
            MsgBox("Mauvaise entrée de données.")
            code = 0

        Else
            'Verification valeur du numero
            taille = Len(txtNum.Text)
            ' Each character must be a digit; Exit Sub on the first bad one means only one message
            ' is shown.
            For i = 1 To taille
                aux = Mid(txtNum.Text, i, 1)
                If aux <> "0" And aux <> "1" And aux <> "2" And aux <> "3" And aux <> "4" And aux <> "5" And aux <> "6" And aux <> "7" And aux <> "8" And aux <> "9" Then
                    MsgBox("Mauvaise entrée de données.")
                    code = 0
                    Exit Sub
                End If
            Next i
            'Verification valeur quel que soit le meuble par rapport au personne
            taille = Len(txtNom.Text)
            ' Same digit-only rule for the drawer count, so "12" passes and "1a" fails.
            For i = 1 To taille
                aux = Mid(txtNom.Text, i, 1)
                If aux <> "0" And aux <> "1" And aux <> "2" And aux <> "3" And aux <> "4" And aux <> "5" And aux <> "6" And aux <> "7" And aux <> "8" And aux <> "9" Then
                    MsgBox("Mauvaise entrée de données.")
                    code = 0
                    Exit Sub
                End If
            Next i
            ' Length, depth and height follow the same digit-only rule.
            taille = Len(txtLon.Text)
            For i = 1 To taille
                aux = Mid(txtLon.Text, i, 1)
                If aux <> "0" And aux <> "1" And aux <> "2" And aux <> "3" And aux <> "4" And aux <> "5" And aux <> "6" And aux <> "7" And aux <> "8" And aux <> "9" Then
                    MsgBox("Mauvaise entrée de données.")
                    code = 0
                    Exit Sub
                End If
            Next i
            taille = Len(txtProf.Text)
            For i = 1 To taille
                aux = Mid(txtProf.Text, i, 1)
                If aux <> "0" And aux <> "1" And aux <> "2" And aux <> "3" And aux <> "4" And aux <> "5" And aux <> "6" And aux <> "7" And aux <> "8" And aux <> "9" Then
                    MsgBox("Mauvaise entrée de données.")
                    code = 0
                    Exit Sub
                End If
            Next i
            taille = Len(txtHaut.Text)
            For i = 1 To taille
                aux = Mid(txtHaut.Text, i, 1)
                If aux <> "0" And aux <> "1" And aux <> "2" And aux <> "3" And aux <> "4" And aux <> "5" And aux <> "6" And aux <> "7" And aux <> "8" And aux <> "9" Then
                    MsgBox("Mauvaise entrée de données.")
                    code = 0
                    Exit Sub
                End If
            Next i
            ' The factor also accepts "." and ",", so "1,25" passes; Exit For has the same effect
            ' as Exit Sub because this is the last check.
            taille = Len(txtFac.Text)
            For i = 1 To taille
                aux = Mid(txtFac.Text, i, 1)
                If aux <> "." And aux <> "," And aux <> "0" And aux <> "1" And aux <> "2" And aux <> "3" And aux <> "4" And aux <> "5" And aux <> "6" And aux <> "7" And aux <> "8" And aux <> "9" Then
                    MsgBox("Mauvaise entrée de données.")
                    code = 0
                    Exit For
                End If
            Next i
        End If
    End Sub

    Private Sub loaddata()
        ' Clearing first stops Fill from adding the rows a second time when this runs again after
        ' Save.
        Me.DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        table = DataSet11.Dimensions_caisses_ordinaires
        ' nbEnr is set only here, so added rows cannot be reached by index until the next reload.
        nbEnr = table.Count
        txtNomEnr.Text = nbEnr
        txtNumEnr.Text = "0"
        ' Shows record 0 when there is one.
        If nbEnr > 0 Then
            txtNum.Text = table.Rows(0)("Numéro du meuble")
            txtNom.Text = table.Rows(0)("Nombre de tiroirs")
            txtLon.Text = table.Rows(0)("Longueur")
            txtProf.Text = table.Rows(0)("Profondeur")
            txtHaut.Text = table.Rows(0)("Hauteur")
            txtFac.Text = table.Rows(0)("Facteur de correction")
        End If

    End Sub

    ''' <summary>
    ''' The new row is always appended at the end of the table, whatever index is shown.
    ''' </summary>
    Private Sub butAjouter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAjouter.Click

        Dim rec As DataRow
        Dim i As Integer
        Dim code As Integer

        rec = table.NewRow
        '**********Gestion des erreurs***********************
        gesterreur(code)
        If code = 0 Then
            Exit Sub
        End If

        i = Val(txtNumEnr.Text)
        ' Allows i = nbEnr, the blank position that butD moves to past the last row.
        If (i >= 0) And (i <= nbEnr) Then

            rec("Numéro du meuble") = txtNum.Text
            rec("Nombre de tiroirs") = txtNom.Text
            rec("Longueur") = txtLon.Text
            rec("Profondeur") = txtProf.Text
            rec("Hauteur") = txtHaut.Text
            ' Val reads only "." as a decimal point, so "1,25" becomes "1.25" and gives 1.25;
            ' without the replace, Val would return 1.
            rec("Facteur de correction") = Val(Replace(txtFac.Text, ",", "."))
            table.Rows.Add(rec)
        Else
            MsgBox("Mauvais numéro d'enregistrement")
        End If
    End Sub


    Private Sub butModifier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butModifier.Click
        Dim i As Integer
        Dim code As Integer
        '**********Gestion des erreurs**********************************
        gesterreur(code)
        If code = 0 Then
            Exit Sub
        End If
        i = Val(txtNumEnr.Text)
        ' AndAlso reads table.Rows(i) only after the range test passes, and deleted rows are
        ' refused because their fields cannot be read or written.
        If (i >= 0) And (i < nbEnr) AndAlso table.Rows(i).RowState <> DataRowState.Deleted Then

            table.Rows(i)("Numéro du meuble") = txtNum.Text
            table.Rows(i)("Nombre de tiroirs") = txtNom.Text
            table.Rows(i)("Longueur") = txtLon.Text
            table.Rows(i)("Profondeur") = txtProf.Text
            table.Rows(i)("Hauteur") = txtHaut.Text
            table.Rows(i)("Facteur de correction") = Val(Replace(txtFac.Text, ",", "."))
        Else
            MsgBox("Mauvais numéro d'enregistrement")
        End If
    End Sub


    Private Sub butEffacer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butEffacer.Click
        Dim i As Integer
        i = Val(txtNumEnr.Text)
        If (i >= 0) And (i < nbEnr) AndAlso table.Rows(i).RowState <> DataRowState.Deleted Then
            ' Delete only marks the row, so it stays in the collection and later indexes do not
            ' shift until the next reload.
            table.Rows(i).Delete()
        Else
            MsgBox("Mauvais numéro d'enregistrement")
        End If


    End Sub

    Private Sub butSauver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSauver.Click
        Try
            ' Update sends the added, modified and deleted rows through the adapter's commands.
            OleDbDataAdapter1.Update(DataSet11)
        Catch
            MsgBox(Err.Description)
        End Try
        ' The reload runs even after a failed Update, and its Clear discards any changes that were
        ' not sent.
        loaddata()
        loaddata7()
    End Sub

    ''' <summary>
    ''' Moves the index forward by one. Below nbEnr it shows that row; at exactly nbEnr it clears
    ''' the boxes for a new record. Example: with nbEnr = 3, pressing at index 2 gives 3 with empty
    ''' boxes, and pressing again does nothing.
    ''' </summary>
    Private Sub butD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butD.Click
        Dim i As Integer
        Dim a As Integer

        a = CInt(Val(txtNumEnr.Text))
        a = a + 1
        If (a < nbEnr) Then

            i = Val(txtNumEnr.Text) + 1
            txtNumEnr.Text = CInt(Val(txtNumEnr.Text)) + 1

            ' On a deleted row the index still advances, but the boxes keep the previous row's
            ' values.
            If (i >= 0) And (i < nbEnr) AndAlso table.Rows(i).RowState <> DataRowState.Deleted Then

                txtNum.Text = table.Rows(i)("Numéro du meuble")
                txtNom.Text = table.Rows(i)("Nombre de tiroirs")
                txtLon.Text = table.Rows(i)("Longueur")
                txtProf.Text = table.Rows(i)("Profondeur")
                txtHaut.Text = table.Rows(i)("Hauteur")
                txtFac.Text = table.Rows(i)("Facteur de correction")
            Else
                MsgBox("Mauvais numéro d'enregistrement")
            End If
        Else
            If (a = nbEnr) Then
                txtNumEnr.Text = CInt(Val(txtNumEnr.Text)) + 1
                txtNum.Text = ""
                txtNom.Text = ""
                txtLon.Text = ""
                txtProf.Text = ""
                txtHaut.Text = ""
                txtFac.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves the index back by one and stops at 0; from the blank position at nbEnr it returns to
    ''' row nbEnr - 1.
    ''' </summary>
    Private Sub butG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butG.Click

        Dim i As Integer
        Dim a As Integer

        a = CInt(Val(txtNumEnr.Text))
        a = a - 1
        If (a >= 0) Then

            i = Val(txtNumEnr.Text) - 1
            txtNumEnr.Text = CInt(Val(txtNumEnr.Text)) - 1

            ' Same guard as the forward button: a deleted row shows the message and leaves the
            ' boxes unchanged.
            If (i >= 0) And (i < nbEnr) AndAlso table.Rows(i).RowState <> DataRowState.Deleted Then

                txtNum.Text = table.Rows(i)("Numéro du meuble")
                txtNom.Text = table.Rows(i)("Nombre de tiroirs")
                txtLon.Text = table.Rows(i)("Longueur")
                txtProf.Text = table.Rows(i)("Profondeur")
                txtHaut.Text = table.Rows(i)("Hauteur")
                txtFac.Text = table.Rows(i)("Facteur de correction")
            Else
                MsgBox("Mauvais numéro d'enregistrement")
            End If
        End If

    End Sub

End Class

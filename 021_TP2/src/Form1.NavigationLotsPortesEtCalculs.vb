Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    '---------------------------------------------------------
    '------------Début section description de lots------------
    '---------------------------------------------------------

    '----------------------
    '---------Bas----------
    '----------------------
    Private Sub butD8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butD8.Click
        ' Position nbEnr8 is the blank new-entry slot. With 3 rows, stepping from index 2 gives 3
        ' and clears the fields; from 3 nothing happens. Text in txtNumEnr8 that is not a number
        ' counts as 0.
        Dim intNumEnr, intTemp As Integer
        'Fini si on est à la fin
        intTemp = CInt(Val(txtNumEnr8.Text)) + 1
        'si est au milieu,...
        If intTemp < nbEnr8 Then
            ' The index is read before the next line increments the text box; swapping the two
            ' lines would skip a row.
            intNumEnr = CInt(Val(txtNumEnr8.Text) + 1)
            txtNumEnr8.Text = CStr(CInt(Val(txtNumEnr8.Text)) + 1)
            'si on n'est pas à la fin
            If intNumEnr >= 0 And intNumEnr < nbEnr8 AndAlso table8.Rows(intNumEnr).RowState <> DataRowState.Deleted Then
                'affichage de l'enregistrement
                cmbLot8.Text = CStr(table8.Rows(intNumEnr).Item("Numéro lot"))
                cmbMeuble8.Text = CStr(table8.Rows(intNumEnr).Item("Numéro meuble"))
                txtQuan18.Text = CStr(table8.Rows(intNumEnr).Item("Quantité groupe 1"))
                txtQuan28.Text = CStr(table8.Rows(intNumEnr).Item("Quantité groupe 2"))
                txtQuan38.Text = CStr(table8.Rows(intNumEnr).Item("Quantité groupe 3"))
                txtQuan48.Text = CStr(table8.Rows(intNumEnr).Item("Quantité groupe 4"))
            Else
                MsgBox("Mauvais numéro d'enregistrement")
            End If
        ElseIf intTemp = nbEnr8 Then
            txtNumEnr8.Text = CStr(CInt(Val(txtNumEnr8.Text)) + 1)
            cmbLot8.Text = ""
            cmbMeuble8.Text = ""
            txtQuan18.Text = ""
            txtQuan28.Text = ""
            txtQuan38.Text = ""
            txtQuan48.Text = ""
        End If
    End Sub


    '----------------------
    '--------Haut----------
    '----------------------
    Private Sub butG8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butG8.Click
        ' Stepping back stops at index 0. From the new-entry slot (index nbEnr8) it shows the last
        ' stored row.
        Dim intNumEnr, intTemp As Integer
        'Fini si on est au début
        intTemp = CInt(Val(txtNumEnr8.Text)) - 1
        'si on est au milieu,...
        If intTemp >= 0 Then
            intNumEnr = CInt(Val(txtNumEnr8.Text) - 1)
            txtNumEnr8.Text = CStr(CInt(Val(txtNumEnr8.Text)) - 1)
            'si on n'est pas au début
            If intNumEnr >= 0 And intNumEnr < nbEnr8 AndAlso table8.Rows(intNumEnr).RowState <> DataRowState.Deleted Then
                'affichage de l'enregistrement
                cmbLot8.Text = CStr(table8.Rows(intNumEnr).Item("Numéro lot"))
                cmbMeuble8.Text = CStr(table8.Rows(intNumEnr).Item("Numéro meuble"))
                txtQuan18.Text = CStr(table8.Rows(intNumEnr).Item("Quantité groupe 1"))
                txtQuan28.Text = CStr(table8.Rows(intNumEnr).Item("Quantité groupe 2"))
                txtQuan38.Text = CStr(table8.Rows(intNumEnr).Item("Quantité groupe 3"))
                txtQuan48.Text = CStr(table8.Rows(intNumEnr).Item("Quantité groupe 4"))
            Else
                MsgBox("Mauvais numéro d'enregistrement")
            End If
        End If
    End Sub

    ''' <summary>
    ''' A new Form2 is created on each click. This form is hidden, not closed, so it stays loaded.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Dim NouvelForm8 As New Form2
        NouvelForm8.Show()
        Me.Hide()
    End Sub
End Class

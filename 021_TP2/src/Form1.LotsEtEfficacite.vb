Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Moves one position back in table2. At position 0 the handler does nothing and shows no
    ''' message.
    ''' </summary>
    Private Sub butG2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butG2.Click
        '###################################################################
        'Cette méthode permet de voir le précédent enregistrement du dataset
        '###################################################################
        Dim num, num1 As Integer

        'Gestion des erreurs de navigation entre les enregistrements 
        '-----------------------------------------------------------
        num = CInt(Val(txtNumEnr2.Text)) - 1
        ' Val reads a position box that is not a number as 0, so nothing happens.
        If num < 0 Then
            'lorsque le numéro d'enregistrement est 0,
            'il est impossible de naviguer vers le précédent          
        Else
            'lorsque le numéro d'enregistrement est 0 ou supérieur à 0
            'il est possible de naviguer vers le précédent          
            num1 = Val(txtNumEnr2.Text) - 1
            '-------------------------------------------------
            txtNumEnr2.Text = CStr(CInt(Val(txtNumEnr2.Text)) - 1)
            '-------------------------------------------------
            If num1 >= 0 And num1 < nbEnr2 AndAlso table2.Rows(num1).RowState <> DataRowState.Deleted Then
                ' Every column name below must match table2 exactly. A null cell raises an
                ' exception when it is converted to text.
                txtNum2.Text = table2.Rows(num1).Item("Numéro du meuble")
                txtNom2.Text = table2.Rows(num1).Item("Nombre de tiroirs")
                txtPor2.Text = table2.Rows(num1).Item("Nombre de portes")
                txtLon2.Text = table2.Rows(num1).Item("Longueur")
                txtProf2.Text = table2.Rows(num1).Item("Profondeur")
                txtHaut2.Text = table2.Rows(num1).Item("Hauteur")
                txtFac2.Text = table2.Rows(num1).Item("Facteur de correction")
                txtHautP2.Text = table2.Rows(num1).Item("Hauteur de la porte")
                txtLonP2.Text = table2.Rows(num1).Item("Longueur de la porte")
                txtNbS2.Text = table2.Rows(num1).Item("Nombre de surfaces finies")
                txtLonT2.Text = table2.Rows(num1).Item("Longueur des tablettes")
                txtProfT2.Text = table2.Rows(num1).Item("Profondeur des tablettes")
            Else
                'lorsque le numéro d'enregistrement n'est pas valide
                MsgBox("Mauvais numéro d'enregistrement")
            End If
        End If

    End Sub

#End Region

#Region "Gestion des erreurs - Numéro lot dans caisse ordinaire"
    ''' <summary>
    ''' Sets code to 1 when txtDate passes the length and character checks. Otherwise it shows a
    ''' message and sets code to 0. Callers must stop on 0, because no other signal is given.
    ''' </summary>
    Private Sub gesterreur3(ByRef code As Integer)
        '######################################################################################
        ' cette méthode permet de vérifier si la longueur est de 10
        '######################################################################################

        'Gestion des erreurs de syntaxe
        '----------------------------
        code = 1 'pas d'erreur
        
        '######################################################################################
        ' la date est en format aaaa-mm-jj est le c_a_d dix caracteres
        ' cette condition vérfie si le format est respecte
        If Len(txtDate.Text) <> 10 Then
            ' le format de Date est en  en format aaaa-mm-jj
            MsgBox("Mauvaise entrée de données.")
            code = 0 ' erreur de syntaxe
            ' Leaving here skips the character check, so only one message is shown.
            Exit Sub
        End If
        '######################################################################################
        ' cette condition vérfie si le format chiffre
        '######################################################################################
        Dim ind As Integer
        Dim car As String
        ' Only the characters are checked here, one by one. Each must be a digit or a hyphen, and
        ' where the hyphens sit is not checked.
        For ind = 1 To Len(txtDate.Text)
            car = Mid(txtDate.Text, ind, 1)
            If car <> "-" And car <> "0" And car <> "1" And car <> "2" And car <> "3" And car <> "4" And _
                   car <> "5" And car <> "6" And car <> "7" And car <> "8" And car <> "9" Then
                'erreur de syntaxe
                MsgBox("Mauvaise entrée de données.")
                code = 0
                ' Leaving at the first bad character keeps the check to one message.
                Exit For
            End If
        Next ind
    End Sub
#End Region

#Region "Numéro lot dans caisse ordinaire"
    ''' <summary>
    ''' Reloads table3 from the database, sets the position to 0 and shows the first row when there
    ''' is one. With no rows the position box still shows 0, and the two fields keep whatever text
    ''' they held before.
    ''' </summary>
    Private Sub loaddata3()
        '################################################################
        'Cette méthode permet de charger les données dans le DATASET 3
        '################################################################
        DataSet31.Clear() ' l'enregistrement du DataSet est vidé et la table associee egalement puisque la table a deja ete definie
        ' Clearing first makes the table hold only what the database has. Without it, Fill would
        ' add the rows again beside those already loaded, or merge them into the rows already
        ' there. Any change not yet saved is discarded here.
        OleDbDataAdapter3.Fill(DataSet31)
        table3 = DataSet31.Numéro_lot_caisses_ordi
        ' nbEnr3 is the row count as loaded, and it bounds every navigation, edit and delete check
        ' in this region. Adding or deleting rows does not change it; only the next reload does.
        nbEnr3 = table3.Count
        '#######################################################################
        'lorsqu'il y a au moins 1 enregistrement, le premier est affiché
        '#######################################################################
        'nombre d'enregistrements dans le dataset
        txtNomEnr3.Text = CStr(nbEnr3)
        'position de l'enregistement courant = 0 lorsque nbEnr > 0
        txtNumEnr3.Text = "0"
        'affichage du premier enregistrement
        If nbEnr3 > 0 Then
            ' Assigning a cell to Text converts the value to a string, so a null cell raises an
            ' exception here.
            txtNumLot.Text = table3.Rows(0).Item("Numéro de lot")
            txtDate.Text = table3.Rows(0).Item("Date désirée")
        End If

    End Sub

    ''' <summary>
    ''' Validates the date and the position, then appends a new row to table3. Nothing reaches the
    ''' database until butSauver3 is pressed.
    ''' </summary>
    Private Sub butAjouter3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAjouter3.Click
        '################################################################################
        'Cette méthode permet d'ajouter un enregistrement dans le dataset et dans la bd
        '################################################################################

        Dim nvelEnr As Data.DataRow
        Dim numEnr As Integer
        Dim code As Integer

        ' NewRow gives a row that is not yet in the table. If the check below fails, the row is
        ' simply dropped and table3 is unchanged.
        nvelEnr = table3.NewRow

        'vérification des erreurs de saisie
        '---------------------------
        Call gesterreur3(code)
        ' gesterreur3 has already shown its message, so returning is all that remains.
        If code = 0 Then Return

        'vérification du numéro d'enregistrement
        '---------------------------------------
        numEnr = Val(txtNumEnr3.Text)
        ' Position nbEnr3 is accepted here, unlike in edit and delete, because it is the blank
        ' slot butD3 shows after the last row. For example, with 3 rows, positions 0 to 3 pass.
        If numEnr >= 0 And numEnr <= nbEnr3 Then

            'le numéro d'enregistrement est valide
            'le nouvel enregistrement est placé dans la table
            '-------------------------------------------------

            nvelEnr.Item("Date désirée") = txtDate.Text

            ' The new row is appended at index nbEnr3 or later. Because nbEnr3 is not raised,
            ' navigation still stops at the blank slot, and the added row is shown only after a
            ' save reloads the table.
            table3.Rows.Add(nvelEnr)
            ' pas de navigation vers le suivant puisque tel qu'expliqué dans le guide poour le prof c'est le dernier enregistrement
            ' de la table qui n'a pas encore ete affiche qui le sera quand ils vas faire la navigation
        Else
            'le numéro d'enregistrement est invalide
            '---------------------------------------
            MsgBox("Mauvais numéro d'enregistrement")
        End If

    End Sub

    ''' <summary>
    ''' Writes the two fields into the row at the current position after the format check. The
    ''' change stays in the dataset until the next save.
    ''' </summary>
    Private Sub butModifier3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butModifier3.Click
        ' '##################################################################
        'Cette méthode permet de modifier l'enregistreme,nt courant 
        ' '##################################################################

        Dim numEnr As Integer
        Dim code As Integer

        'vérification des erreurs de saisie
        '----------------------------------
        Call gesterreur3(code)
        ' A failed check leaves the row untouched; the message has already been shown.
        If code = 0 Then Return

        numEnr = Val(txtNumEnr3.Text)
        ' The upper bound is strict here. Position nbEnr3 is the blank slot and has no row to
        ' change.
        If numEnr >= 0 And numEnr < nbEnr3 AndAlso table3.Rows(numEnr).RowState <> DataRowState.Deleted Then
            'le numéro d'enregistrement est valide
            'l'enregistrement est modifié dans la table
            '--------------------------------------------
            table3.Rows(numEnr).Item("Numéro de lot") = txtNumLot.Text
            table3.Rows(numEnr).Item("Date désirée") = txtDate.Text
            '############################################################################
            ' Il a ete decider d'afficher les message d erreur dans le programme principal
            ' pour avoir le meme resultat que la solution  qui a ete fournit par le prof
            '#############################################################################

        Else
            'le numéro d'enregistrement est invalide
            '---------------------------------------
            MsgBox("Mauvais numéro d'enregistrement")
        End If

    End Sub

    ''' <summary>
    ''' Marks the row at the current position for deletion. No format check is made, since the field
    ''' values are not used.
    ''' </summary>
    Private Sub butEffacer3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butEffacer3.Click
        'cette méthode permet d'effacer l'enregistrement courant dans le dataset
        '--------------------------------------------------------------------------
        Dim numEnr As Integer
        numEnr = Val(txtNumEnr3.Text)
        ' Delete marks a loaded row as deleted but keeps it in Rows. The rows after it keep their
        ' indexes, so nbEnr3 stays a valid bound until the save reloads the table.
        If numEnr >= 0 And numEnr < nbEnr3 AndAlso table3.Rows(numEnr).RowState <> DataRowState.Deleted Then
            'le numéro d'enregistrement est valide
            'l'enregistrement est effacé dans le dataset
            '--------------------------------------------

            table3.Rows(numEnr).Delete()
            'remarque: il n'y a pas de boutons de navigation pour ne plus passer a un autre enregistrement car tel qu'indiqe dans le guide pour le prof 
            'on ne veut pas effacer longeur du dataset ni les enregisrements qui suivent
        Else
            'le numéro d'enregistrement est invalide'
            '--------------------------------------------------
            MsgBox("Mauvais numéro d'enregistrement")
        End If

        
    End Sub

    ''' <summary>
    ''' Saves table3, then reloads it and the tables whose lists or rows depend on it, so every view
    ''' matches the database.
    ''' </summary>
    Private Sub butSauver3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSauver3.Click
        '#####################################################
        'Cette méthode permet de sauver les données dans la BD
        '#####################################################
        Try
            ' Update sends each added, modified or deleted row of DataSet31 through the adapter's
            ' commands. The first exception ends the call and is shown by the Catch below.
            OleDbDataAdapter3.Update(DataSet31)

            'lorsqu'il y a de l'information non valide, un message d'erreur est affiché
            '--------------------------------------------------------------------------
        Catch
            MsgBox(Err.Description)
        End Try
        ' pour eviter de regenerer le DATAset complet qui prendra tjr le chemin d'erreur 
        ' il est plus commode de cree une fonction loaddata et de l ajouter ici CEQUI PERMETTRA D ENVOYER CERROR ET REFRESAHER LADB 
        Call loaddata3()
        ' loaddata5 rebuilds its list of lot numbers from table3 and nbEnr3, so it must run after
        ' loaddata3 has refilled them. Called before it, the list would show the lot numbers from
        ' before the save.
        Call loaddata5()
        Call loaddata7()
    End Sub

    ''' <summary>
    ''' Moves one position forward. Positions below nbEnr3 show a row, and position nbEnr3 shows
    ''' empty fields for a new entry.
    ''' </summary>
    Private Sub butD3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butD3.Click
        '################################################################################
        'Cette méthode permet de voir le prochain enregistrement du dataset
        '################################################################################
        Dim num, num1 As Integer

        'Gestion des erreurs de navigation entre les enregistrements 
        '-----------------------------------------------------------
        num = CInt(Val(txtNumEnr3.Text)) + 1

        ' Positions 0 to nbEnr3 - 1 show rows, and position nbEnr3 is the blank slot for a new
        ' entry. For example, with 3 rows: pressing at 1 shows row 2, pressing at 2 clears the
        ' fields and moves to 3, and pressing at 3 does nothing.
        If num < nbEnr3 Then
            'lorsque le numéro d'enregistrement est inférieur au 
            'nombre d'enregistrements, il est possible de naviguer
            'vers le suivant         
            num1 = Val(txtNumEnr3.Text) + 1
            '-------------------------------------------------
            txtNumEnr3.Text = CStr(CInt(Val(txtNumEnr3.Text)) + 1)
            '-------------------------------------------------
            If num1 >= 0 And num1 < nbEnr3 AndAlso table3.Rows(num1).RowState <> DataRowState.Deleted Then
                '#############################################################
                'Correction 1
                '#############################################################
                txtNumLot.Text = table3.Rows(num1).Item("Numéro de lot")
                txtDate.Text = table3.Rows(num1).Item("Date désirée")

            Else
                'lorsque le numéro n'est pas valide
                MsgBox("Mauvais numéro d'enregistrement")
            End If

        ElseIf num = nbEnr3 Then
            'lorsque le numéro d'enregistrement est 
            'égal au nombre d'enregistrements, il est possible
            'de naviguer vers le nouvel enregistrement
            '------------------------------------------------- 
            txtNumEnr3.Text = CStr(CInt(Val(txtNumEnr3.Text)) + 1)
            '-------------------------------------------------

            ' affichage dun nouvel enregsirement vide 
            txtNumLot.Text = ""
            txtDate.Text = ""

        End If

      
    End Sub

    ''' <summary>
    ''' Moves one position back. At 0 nothing happens.
    ''' </summary>
    Private Sub butG3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butG3.Click
        '#########################################################################
        'Cette méthode permet de voir le précédent enregistrement du dataset
        '#########################################################################
        Dim num, num1 As Integer

        'Gestion des erreurs de navigation entre les enregistrements 
        '-----------------------------------------------------------
        num = CInt(Val(txtNumEnr3.Text)) - 1
        ' At position 0 the handler changes nothing and shows no message.
        If num < 0 Then
            'lorsque le numéro d'enregistrement est 0,
            'il est impossible de naviguer vers le précédent 
            'il y aura en affichage le numero 0
        Else
            'lorsque le numéro d'enregistrement est 0 ou supérieur à 0
            'il est possible de naviguer vers le précédent          
            num1 = Val(txtNumEnr3.Text) - 1
            '-------------------------------------------------
            txtNumEnr3.Text = CStr(CInt(Val(txtNumEnr3.Text)) - 1)
            '-------------------------------------------------

            If num1 >= 0 And num1 < nbEnr3 AndAlso table3.Rows(num1).RowState <> DataRowState.Deleted Then

                txtNumLot.Text = table3.Rows(num1).Item("Numéro de lot")
                txtDate.Text = table3.Rows(num1).Item("Date désirée")

            Else
                '###################################################################
                ' Correction 2:
                ' Le message d erreur realisable lorsqu'on est hors du dataset 
                '####################################################################
                MsgBox("Mauvais numéro d'enregistrement")

            End If
        End If

    End Sub

#End Region

#Region "Gestion des erreurs - Numéro lot dans caisse portes "
    ''' <summary>
    ''' Same rules as gesterreur3, applied to txtDate4: exactly 10 characters, each one a digit or a
    ''' hyphen. Code is 1 on success and 0 after a message.
    ''' </summary>
    Private Sub gesterreur4(ByRef code As Integer)
        '######################################################################################
        ' cette méthode permet de vérifier si la longueur est de 10
        '######################################################################################

        'Gestion des erreurs de syntaxe
        '----------------------------
        code = 1 'pas d'erreur

        '######################################################################################
        ' la date est en format aaaa-mm-jj est le c_a_d dix caracteres
        ' cette condition vérfie si le format est respecte
        If Len(txtDate4.Text) <> 10 Then
            ' le format de Date est en  en format aaaa-mm-jj
            MsgBox("Mauvaise entrée de données.")
            code = 0 ' erreur de syntaxe
            Exit Sub
        End If
        '######################################################################################
        ' cette condition vérfie si le format chiffre
        '######################################################################################
        Dim ind As Integer
        Dim car As String
        ' Characters are checked one by one; a hyphen passes anywhere in the text.
        For ind = 1 To Len(txtDate4.Text)
            car = Mid(txtDate4.Text, ind, 1)
            If car <> "-" And car <> "0" And car <> "1" And car <> "2" And car <> "3" And car <> "4" And _
                   car <> "5" And car <> "6" And car <> "7" And car <> "8" And car <> "9" Then
                'erreur de syntaxe
                MsgBox("Mauvaise entrée de données.")
                code = 0
                Exit For
            End If
        Next ind
    End Sub
#End Region

#Region "Numéro lot dans caisse portes"
    ''' <summary>
    ''' Same steps as loaddata3 for table4. With no rows the position still reads 0, and the fields
    ''' keep their earlier text.
    ''' </summary>
    Private Sub loaddata4()
        '################################################################
        'Cette méthode permet de charger les données dans le DATASET 4
        '################################################################
        DataSet41.Clear() ' l'enregistrement du DataSet est vidé et la table associee egalement puisque la table a deja ete definie
        OleDbDataAdapter4.Fill(DataSet41)
        ' table4 must be set before loaddata6 runs, since loaddata6 reads it to fill its list.
        table4 = DataSet41.Numéro_lot_caisses_portes
        nbEnr4 = table4.Count
        '#######################################################################
        'lorsqu'il y a au moins 1 enregistrement, le premier est affiché
        '#######################################################################
        'nombre d'enregistrements dans le dataset
        txtNomEnr4.Text = CStr(nbEnr4)
        'position de l'enregistement courant = 0 lorsque nbEnr > 0
        txtNumEnr4.Text = "0"
        'affichage du premier enregistrement
        If nbEnr4 > 0 Then
            ' Column name "Numéro du lot" differs from the "Numéro de lot" used by table3 and
            ' table5. It must match table4 exactly.
            txtNumLot4.Text = table4.Rows(0).Item("Numéro du lot")
            txtDate4.Text = table4.Rows(0).Item("Date désirée")
        End If

    End Sub

    Private Sub butAjouter4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAjouter4.Click
        '################################################################################
        'Cette méthode permet d'ajouter un enregistrement dans le dataset et dans la bd
        '################################################################################

        Dim nvelEnr As Data.DataRow
        Dim numEnr As Integer
        Dim code As Integer

        nvelEnr = table4.NewRow

        'vérification des erreurs de saisie
        '---------------------------
        Call gesterreur4(code)
        ' gesterreur4 has already shown its message, so nothing is added.
        If code = 0 Then Return

        'vérification du numéro d'enregistrement
        '---------------------------------------
        numEnr = Val(txtNumEnr4.Text)
        ' Position nbEnr4 is allowed so that an entry typed at the blank slot can be added. For
        ' example, with 2 rows, positions 0 to 2 pass.
        If numEnr >= 0 And numEnr <= nbEnr4 Then

            'le numéro d'enregistrement est valide
            'le nouvel enregistrement est placé dans la table
            '-------------------------------------------------

            nvelEnr.Item("Date désirée") = txtDate4.Text
            ' nbEnr4 is not raised, so the new row is reachable only after a save reloads the
            ' table.
            table4.Rows.Add(nvelEnr)
            ' pas de navigation vers le suivant puisque tel qu'expliqué dans le guide poour le prof c'est le dernier enregistrement
            ' de la table qui n'a pas encore ete affiche qui le sera quand ils vas faire la navigation
        Else
            'le numéro d'enregistrement est invalide
            '---------------------------------------
            MsgBox("Mauvais numéro d'enregistrement")
        End If

    End Sub

    Private Sub butModifier4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butModifier4.Click
        ' '##################################################################
        'Cette méthode permet de modifier l'enregistreme,nt courant 
        ' '##################################################################

        Dim numEnr As Integer
        Dim code As Integer

        'vérification des erreurs de saisie
        '----------------------------------
        Call gesterreur4(code)
        If code = 0 Then Return

        numEnr = Val(txtNumEnr4.Text)
        ' Strict bound: position nbEnr4 is the blank slot and has no row.
        If numEnr >= 0 And numEnr < nbEnr4 AndAlso table4.Rows(numEnr).RowState <> DataRowState.Deleted Then
            'le numéro d'enregistrement est valide
            'l'enregistrement est modifié dans la table
            '--------------------------------------------
            table4.Rows(numEnr).Item("Numéro du lot") = txtNumLot4.Text
            table4.Rows(numEnr).Item("Date désirée") = txtDate4.Text
            '############################################################################
            ' Il a ete decider d'afficher les message d erreur dans le programme principal
            ' pour avoir le meme resultat que la solution  qui a ete fournit par le prof
            '#############################################################################

        Else
            'le numéro d'enregistrement est invalide
            '---------------------------------------
            MsgBox("Mauvais numéro d'enregistrement")
        End If

    End Sub

    Private Sub butEffacer4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butEffacer4.Click
        '################################################################################
        'cette méthode permet d'effacer l'enregistrement courant dans le dataset
        '################################################################################
        Dim numEnr As Integer
        numEnr = Val(txtNumEnr4.Text)
        ' A deleted loaded row stays in Rows until the save, so later indexes and nbEnr4 remain
        ' valid.
        If numEnr >= 0 And numEnr < nbEnr4 AndAlso table4.Rows(numEnr).RowState <> DataRowState.Deleted Then
            'le numéro d'enregistrement est valide
            'l'enregistrement est effacé dans le dataset
            '--------------------------------------------

            table4.Rows(numEnr).Delete()
            'remarque: il n'y a pas de boutons de navigation pour ne plus passer a un autre enregistrement car tel qu'indiqe dans le guide pour le prof 
            'on ne veut pas effacer longeur du dataset ni les enregisrements qui suivent
        Else
            'le numéro d'enregistrement est invalide'
            '--------------------------------------------------
            MsgBox("Mauvais numéro d'enregistrement")
        End If

    End Sub

    ''' <summary>
    ''' Saves table4, then reloads it. After that, loaddata6 rebuilds its list of lot numbers from
    ''' the fresh table4.
    ''' </summary>
    Private Sub butSauver4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSauver4.Click
        '#####################################################
        'Cette méthode permet de sauver les données dans la BD
        '#####################################################
        Try
            OleDbDataAdapter4.Update(DataSet41)

            'lorsqu'il y a de l'information non valide, un message d'erreur est affiché
            '--------------------------------------------------------------------------
        Catch
            MsgBox(Err.Description)
        End Try
        ' pour eviter de regenerer le DATAset complet qui prendra tjr le chemin d'erreur 
        ' il est plus commode de cree une fonction loaddata et de l ajouter ici CEQUI PERMETTRA D ENVOYER CERROR ET REFRESAHER LADB 
        Call loaddata4()
        ' loaddata6 reads table4 and nbEnr4 to fill its list of lot numbers, so it must run after
        ' loaddata4 has refilled them.
        Call loaddata6()
        Call loaddata8()
    End Sub

    Private Sub butD4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butD4.Click
        '################################################################################
        'Cette méthode permet de voir le prochain enregistrement du dataset
        '################################################################################
        Dim num, num1 As Integer

        'Gestion des erreurs de navigation entre les enregistrements 
        '-----------------------------------------------------------
        num = CInt(Val(txtNumEnr4.Text)) + 1

        ' Rows are at 0 to nbEnr4 - 1 and the blank slot is at nbEnr4. Beyond that, pressing does
        ' nothing.
        If num < nbEnr4 Then
            'lorsque le numéro d'enregistrement est inférieur au 
            'nombre d'enregistrements, il est possible de naviguer
            'vers le suivant         
            num1 = Val(txtNumEnr4.Text) + 1
            '-------------------------------------------------
            txtNumEnr4.Text = CStr(CInt(Val(txtNumEnr4.Text)) + 1)
            '-------------------------------------------------
            If num1 >= 0 And num1 < nbEnr4 AndAlso table4.Rows(num1).RowState <> DataRowState.Deleted Then
                '#############################################################
                'Correction 1
                '#############################################################
                txtNumLot4.Text = table4.Rows(num1).Item("Numéro du lot")
                txtDate4.Text = table4.Rows(num1).Item("Date désirée")

            Else
                'lorsque le numéro n'est pas valide
                MsgBox("Mauvais numéro d'enregistrement")
            End If

        ElseIf num = nbEnr4 Then
            'lorsque le numéro d'enregistrement est 
            'égal au nombre d'enregistrements, il est possible
            'de naviguer vers le nouvel enregistrement
            '------------------------------------------------- 
            txtNumEnr4.Text = CStr(CInt(Val(txtNumEnr4.Text)) + 1)
            '-------------------------------------------------

            ' affichage dun nouvel enregsirement vide 
            txtNumLot4.Text = ""
            txtDate4.Text = ""

        End If


    End Sub

    Private Sub butG4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butG4.Click
        '#########################################################################
        'Cette méthode permet de voir le précédent enregistrement du dataset
        '#########################################################################
        Dim num, num1 As Integer

        'Gestion des erreurs de navigation entre les enregistrements 
        '-----------------------------------------------------------
        num = CInt(Val(txtNumEnr4.Text)) - 1
        ' At position 0 the handler changes nothing and shows no message.
        If num < 0 Then
            'lorsque le numéro d'enregistrement est 0,
            'il est impossible de naviguer vers le précédent 
            'il y aura en affichage le numero 0
        Else
            'lorsque le numéro d'enregistrement est 0 ou supérieur à 0
            'il est possible de naviguer vers le précédent          
            num1 = Val(txtNumEnr4.Text) - 1
            '-------------------------------------------------
            txtNumEnr4.Text = CStr(CInt(Val(txtNumEnr4.Text)) - 1)
            '-------------------------------------------------

            If num1 >= 0 And num1 < nbEnr4 AndAlso table4.Rows(num1).RowState <> DataRowState.Deleted Then

                txtNumLot4.Text = table4.Rows(num1).Item("Numéro du lot")
                txtDate4.Text = table4.Rows(num1).Item("Date désirée")

            Else
                '###################################################################
                ' Correction 2:
                ' Le message d erreur realisable lorsqu'on est hors du dataset 
                '####################################################################
                MsgBox("Mauvais numéro d'enregistrement")

            End If
        End If

    End Sub

#End Region

#Region "Gestion des erreurs - Efficacité production lots ordinaires"
    ''' <summary>
    ''' Sets code to 1 when txtTemps5 holds at most four characters, all digits. Otherwise it shows
    ''' a message and sets code to 0.
    ''' </summary>
    Private Sub gesterreur5(ByRef code As Integer)
        '######################################################################################
        ' cette méthode permet de vérifier si la longueur ne dépassent pas 4
        '######################################################################################

        'Gestion des erreurs de syntaxe
        '----------------------------
        code = 1 'pas d'erreur

        '######################################################################################
        ' cette condition vérfie si la longueur est respectee
        If Len(txtTemps5.Text) > 4 Then
            ' At most four digits are allowed, so the largest accepted time is 9999. A hyphen is
            ' not in the list below, so a minus sign is rejected.
            MsgBox("Mauvaise entrée de données.")
            code = 0 ' erreur de syntaxe
            Exit Sub
        End If
        '######################################################################################
        ' cette condition vérfie si le format chiffre
        '######################################################################################
        Dim ind As Integer
        Dim car As String
        ' Empty text passes both checks. Its length is 0 and this loop does not run, so code stays
        ' 1.
        For ind = 1 To Len(txtTemps5.Text)
            car = Mid(txtTemps5.Text, ind, 1)
            If car <> "0" And car <> "1" And car <> "2" And car <> "3" And car <> "4" And car <> "5" And _
                            car <> "6" And car <> "7" And car <> "8" And car <> "9" Then
                'erreur de syntaxe
                MsgBox("Mauvaise entrée de données.")
                code = 0
                Exit For
            End If
        Next ind
    End Sub
#End Region

#Region "Efficacité production lots ordinaires"
    ''' <summary>
    ''' Reloads table5, shows its first row, then rebuilds the list of lot numbers from table3. It
    ''' depends on loaddata3 having run.
    ''' </summary>
    Private Sub loaddata5()
        '################################################################
        'Cette méthode permet de charger les données dans le DATASET 5
        '################################################################
        DataSet51.Clear() ' l'enregistrement du DataSet est vidé et la table associee egalement puisque la table a deja ete definie
        OleDbDataAdapter5.Fill(DataSet51)
        table5 = DataSet51.Efficacité_production_lots_ordinaires
        ' nbEnr5 bounds navigation, edit and delete until the next reload; adding or deleting does
        ' not change it.
        nbEnr5 = table5.Count
        '#######################################################################
        'lorsqu'il y a au moins 1 enregistrement, le premier est affiché
        '#######################################################################
        'nombre d'enregistrements dans le dataset
        txtNomEnr5.Text = CStr(nbEnr5)
        'position de l'enregistement courant = 0 lorsque nbEnr > 0
        txtNumEnr5.Text = "0"
        'affichage du premier enregistrement
        '#############################################################################################################
        '   Correction 3:
        ' Le combobox cmblot5 est effacer pour ne pas avoir d erreur avant de relire les numeros de lot a partir
        ' de la table3 parce qu'il se remplir a mesure que le programme avance ainsi il y aura erreur si cette ligne
        ' de code est oublier
        ' toujours concurrent  avec la note pour le prof des erreurs d'effaces
        '##############################################################################################################

        If nbEnr5 > 0 Then
            cmbLot5.Text = table5.Rows(0).Item("Numéro de lot")
            txtTemps5.Text = table5.Rows(0).Item("Temps réel")
        End If

        ' The list must be emptied before refilling. This method runs after every save, so
        ' otherwise each lot number would appear once per reload.
        cmbLot5.Items.Clear()
        'puisque ca peut etre modifier
        Dim i As Integer
        ' The choices come from table3 as last loaded. When nbEnr3 is 0 the loop does not run and
        ' the list stays empty.
        For i = 0 To nbEnr3 - 1
            If table3.Rows(i).RowState <> DataRowState.Deleted Then cmbLot5.Items.Add(table3.Rows(i).Item("Numéro de lot"))
        Next i
    End Sub

    Private Sub butAjouter5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAjouter5.Click
        '################################################################################
        'Cette méthode permet d'ajouter un enregistrement dans le dataset et dans la bd
        '################################################################################

        Dim nvelEnr As Data.DataRow
        Dim numEnr As Integer
        Dim code As Integer

        nvelEnr = table5.NewRow

        'vérification des erreurs de saisie
        '---------------------------
        Call gesterreur5(code)
        ' gesterreur5 has already shown its message, so nothing is added.
        If code = 0 Then Return

        'vérification du numéro d'enregistrement
        '---------------------------------------
        numEnr = Val(txtNumEnr5.Text)
        ' Position nbEnr5, the blank slot reached by butD5, is accepted for adding. For example,
        ' with 4 rows, positions 0 to 4 pass.
        If numEnr >= 0 And numEnr <= nbEnr5 Then

            'le numéro d'enregistrement est valide
            'le nouvel enregistrement est placé dans la table
            '-------------------------------------------------
            nvelEnr.Item("Numéro de lot") = cmbLot5.Text
            nvelEnr.Item("Temps réel") = txtTemps5.Text
            ' The row is appended after the loaded ones. Since nbEnr5 is unchanged, it is not
            ' shown by navigation until a reload.
            table5.Rows.Add(nvelEnr)
            ' pas de navigation vers le suivant puisque tel qu'expliqué dans le guide poour le prof c'est le dernier enregistrement
            ' de la table qui n'a pas encore ete affiche qui le sera quand ils vas faire la navigation
        Else
            'le numéro d'enregistrement est invalide
            '---------------------------------------
            MsgBox("Mauvais numéro d'enregistrement")
        End If

    End Sub

    Private Sub butModifier5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butModifier5.Click
        ' '##################################################################
        'Cette méthode permet de modifier l'enregistreme,nt courant 
        ' '##################################################################

        Dim numEnr As Integer
        Dim code As Integer

        'vérification des erreurs de saisie
        '----------------------------------
        Call gesterreur5(code)
        If code = 0 Then Return

        numEnr = Val(txtNumEnr5.Text)
        ' Strict bound: the blank slot at nbEnr5 has no row to change.
        If numEnr >= 0 And numEnr < nbEnr5 AndAlso table5.Rows(numEnr).RowState <> DataRowState.Deleted Then
            'le numéro d'enregistrement est valide
            'l'enregistrement est modifié dans la table
            '--------------------------------------------
            table5.Rows(numEnr).Item("Numéro de lot") = cmbLot5.Text
            table5.Rows(numEnr).Item("Temps réel") = txtTemps5.Text
            '############################################################################
            ' Il a ete decider d'afficher les message d erreur dans le programme principal
            ' pour avoir le meme resultat que la solution  qui a ete fournit par le prof
            '#############################################################################

        Else
            'le numéro d'enregistrement est invalide
            '---------------------------------------
            MsgBox("Mauvais numéro d'enregistrement")
        End If

    End Sub

    Private Sub butEffacer5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butEffacer5.Click
        'cette méthode permet d'effacer l'enregistrement courant dans le dataset
        '--------------------------------------------------------------------------
        Dim numEnr As Integer
        numEnr = Val(txtNumEnr5.Text)
        ' Delete keeps a loaded row in Rows until the save, so later rows keep their indexes.
        If numEnr >= 0 And numEnr < nbEnr5 AndAlso table5.Rows(numEnr).RowState <> DataRowState.Deleted Then
            'le numéro d'enregistrement est valide
            'l'enregistrement est effacé dans le dataset
            '--------------------------------------------

            table5.Rows(numEnr).Delete()
            'remarque: il n'y a pas de boutons de navigation pour ne plus passer a un autre enregistrement car tel qu'indiqe dans le guide pour le prof 
            'on ne veut pas effacer longueur du dataset ni les enregisrements qui suivent
        Else
            'le numéro d'enregistrement est invalide'
            '--------------------------------------------------
            MsgBox("Mauvais numéro d'enregistrement")
        End If

    End Sub

    ''' <summary>
    ''' Saves table5 and reloads only it. The list of lot numbers is rebuilt from table3 as it
    ''' stands now.
    ''' </summary>
    Private Sub butSauver5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSauver5.Click
        '#####################################################
        'Cette méthode permet de sauver les données dans la BD
        '#####################################################
        Try
            OleDbDataAdapter5.Update(DataSet51)

            'lorsqu'il y a de l'information non valide, un message d'erreur est affiché
            '--------------------------------------------------------------------------
        Catch
            ' Err.Description holds the message of the exception just caught.
            MsgBox(Err.Description)
        End Try
        ' pour eviter de regenerer le DATAset complet qui prendra tjr le chemin d'erreur 
        ' il est plus commode de cree une fonction loaddata et de l ajouter ici CEQUI PERMETTRA D ENVOYER CERROR ET REFRESAHER LADB 
        Call loaddata5()
    End Sub

    Private Sub butD5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butD5.Click
        '################################################################################
        'Cette méthode permet de voir le prochain enregistrement du dataset
        '################################################################################
        Dim num, num1 As Integer

        'Gestion des erreurs de navigation entre les enregistrements 
        '-----------------------------------------------------------
        num = CInt(Val(txtNumEnr5.Text)) + 1

        ' Same scheme as butD3. For example, with 2 rows: pressing at 0 shows row 1, pressing at 1
        ' clears the fields and moves to 2, and pressing at 2 does nothing.
        If num < nbEnr5 Then
            'lorsque le numéro d'enregistrement est inférieur au 
            'nombre d'enregistrements, il est possible de naviguer
            'vers le suivant         
            num1 = Val(txtNumEnr5.Text) + 1
            '-------------------------------------------------
            txtNumEnr5.Text = CStr(CInt(Val(txtNumEnr5.Text)) + 1)
            '-------------------------------------------------
            If num1 >= 0 And num1 < nbEnr5 AndAlso table5.Rows(num1).RowState <> DataRowState.Deleted Then
                '#############################################################
                'Correction 1
                '#############################################################
                cmbLot5.Text = table5.Rows(num1).Item("Numéro de lot")
                txtTemps5.Text = table5.Rows(num1).Item("Temps réel")

            Else
                'lorsque le numéro n'est pas valide
                MsgBox("Mauvais numéro d'enregistrement")
            End If

        ElseIf num = nbEnr5 Then
            'lorsque le numéro d'enregistrement est 
            'égal au nombre d'enregistrements, il est possible
            'de naviguer vers le nouvel enregistrement
            '------------------------------------------------- 
            txtNumEnr5.Text = CStr(CInt(Val(txtNumEnr5.Text)) + 1)
            '-------------------------------------------------

            ' affichage dun nouvel enregsirement vide 
            cmbLot5.Text = ""
            txtTemps5.Text = ""

        End If


    End Sub

    Private Sub butG5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butG5.Click
        '#########################################################################
        'Cette méthode permet de voir le précédent enregistrement du dataset
        '#########################################################################
        Dim num, num1 As Integer

        'Gestion des erreurs de navigation entre les enregistrements 
        '-----------------------------------------------------------
        num = CInt(Val(txtNumEnr5.Text)) - 1
        ' At position 0 the handler does nothing.
        If num < 0 Then
            'lorsque le numéro d'enregistrement est 0,
            'il est impossible de naviguer vers le précédent 
            'il y aura en affichage le numero 0
        Else
            'lorsque le numéro d'enregistrement est 0 ou supérieur à 0
            'il est possible de naviguer vers le précédent          
            num1 = Val(txtNumEnr5.Text) - 1
            '-------------------------------------------------
            txtNumEnr5.Text = CStr(CInt(Val(txtNumEnr5.Text)) - 1)
            '-------------------------------------------------

            If num1 >= 0 And num1 < nbEnr5 AndAlso table5.Rows(num1).RowState <> DataRowState.Deleted Then

                cmbLot5.Text = table5.Rows(num1).Item("Numéro de lot")
                txtTemps5.Text = table5.Rows(num1).Item("Temps réel")

            Else
                '###################################################################
                ' Correction 2:
                ' Le message d erreur realisable lorsqu'on est hors du dataset 
                '####################################################################
                MsgBox("Mauvais numéro d'enregistrement")

            End If
        End If

    End Sub


#End Region

#Region "Gestion des erreurs - Efficacité production lots portes "
    ''' <summary>
    ''' Same rules as gesterreur5, applied to txtTemps6: at most four digits. Empty text passes
    ''' because the loop does not run.
    ''' </summary>
    Private Sub gesterreur6(ByRef code As Integer)
        '######################################################################################
        ' cette méthode permet de vérifier si la longueur ne dépassent pas 4
        '######################################################################################

        'Gestion des erreurs de syntaxe
        '----------------------------
        code = 1 'pas d'erreur

        '######################################################################################
        ' cette condition vérfie si la longueur est respectee
        If Len(txtTemps6.Text) > 4 Then
            MsgBox("Mauvaise entrée de données.")
            code = 0 ' erreur de syntaxe
            Exit Sub
        End If
        '######################################################################################
        ' cette condition vérfie si le format chiffre
        '######################################################################################
        Dim ind As Integer
        Dim car As String
        For ind = 1 To Len(txtTemps6.Text)
            car = Mid(txtTemps6.Text, ind, 1)
            If car <> "0" And car <> "1" And car <> "2" And car <> "3" And car <> "4" And car <> "5" And _
                            car <> "6" And car <> "7" And car <> "8" And car <> "9" Then
                'erreur de syntaxe
                MsgBox("Mauvaise entrée de données.")
                code = 0
                Exit For
            End If
        Next ind
    End Sub
#End Region

#Region "Efficacité production lots portes"
    ''' <summary>
    ''' Same steps as loaddata5, but the list of lot numbers is read from table4, so loaddata4 must
    ''' have run first.
    ''' </summary>
    Private Sub loaddata6()
        '################################################################
        'Cette méthode permet de charger les données dans le DATASET 6
        '################################################################
        DataSet61.Clear() ' l'enregistrement du DataSet est vidé et la table associee egalement puisque la table a deja ete definie
        Me.OleDbDataAdapter6.Fill(DataSet61)
        table6 = DataSet61.Efficacité_production_lots_portes
        ' nbEnr6 is the loaded count and bounds the checks in this region until the next reload.
        nbEnr6 = table6.Count
        '#######################################################################
        'lorsqu'il y a au moins 1 enregistrement, le premier est affiché
        '#######################################################################
        'nombre d'enregistrements dans le dataset
        txtNomEnr6.Text = CStr(nbEnr6)
        'position de l'enregistement courant = 0 lorsque nbEnr > 0
        txtNumEnr6.Text = "0"
        'affichage du premier enregistrement
        ' toujours concurrent  avec la note pour le prof des erreurs d'effaces
        '##############################################################################################################

        If nbEnr6 > 0 Then
            ' This table names its column "Numéro lot", while table4 uses "Numéro du lot" and
            ' table3 "Numéro de lot". Each name must match its own table exactly, or Item raises
            ' an exception.
            cmbLot6.Text = table6.Rows(0).Item("Numéro lot")
            txtTemps6.Text = table6.Rows(0).Item("Temps réel")
        End If

        cmbLot6.Items.Clear()
        'puisque ca peut etre modifier
        Dim i As Integer
        ' The choices come from table4 as last loaded. When nbEnr4 is 0 the loop does not run and
        ' the list stays empty.
        For i = 0 To nbEnr4 - 1
            If table4.Rows(i).RowState <> DataRowState.Deleted Then cmbLot6.Items.Add(table4.Rows(i).Item("Numéro du lot"))
        Next i
    End Sub


    Private Sub butAjouter6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAjouter6.Click
        '################################################################################
        'Cette méthode permet d'ajouter un enregistrement dans le dataset et dans la bd
        '################################################################################

        Dim nvelEnr As Data.DataRow
        Dim numEnr As Integer
        Dim code As Integer

        nvelEnr = table6.NewRow

        'vérification des erreurs de saisie
        '---------------------------
        Call gesterreur6(code)
        ' gesterreur6 has already shown its message, so nothing is added.
        If code = 0 Then Return

        'vérification du numéro d'enregistrement
        '---------------------------------------
        numEnr = Val(txtNumEnr6.Text)
        ' Position nbEnr6 is accepted so that an entry at the blank slot can be added.
        If numEnr >= 0 And numEnr <= nbEnr6 Then

            'le numéro d'enregistrement est valide
            'le nouvel enregistrement est placé dans la table
            '-------------------------------------------------
            nvelEnr.Item("Numéro lot") = cmbLot6.Text
            nvelEnr.Item("Temps réel") = txtTemps6.Text
            ' nbEnr6 is unchanged, so the new row appears only after a reload.
            table6.Rows.Add(nvelEnr)
            ' pas de navigation vers le suivant puisque tel qu'expliqué dans le guide poour le prof c'est le dernier enregistrement
            ' de la table qui n'a pas encore ete affiche qui le sera quand ils vas faire la navigation
        Else
            'le numéro d'enregistrement est invalide
            '---------------------------------------
            MsgBox("Mauvais numéro d'enregistrement")
        End If

    End Sub

    Private Sub butModifier6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butModifier6.Click
        ' '##################################################################
        'Cette méthode permet de modifier l'enregistreme,nt courant 
        ' '##################################################################

        Dim numEnr As Integer
        Dim code As Integer

        'vérification des erreurs de saisie
        '----------------------------------
        Call gesterreur6(code)
        If code = 0 Then Return

        numEnr = Val(txtNumEnr6.Text)
        ' Strict bound: position nbEnr6 has no row.
        If numEnr >= 0 And numEnr < nbEnr6 AndAlso table6.Rows(numEnr).RowState <> DataRowState.Deleted Then
            'le numéro d'enregistrement est valide
            'l'enregistrement est modifié dans la table
            '--------------------------------------------
            table6.Rows(numEnr).Item("Numéro lot") = cmbLot6.Text
            table6.Rows(numEnr).Item("Temps réel") = txtTemps6.Text
            '############################################################################
            ' Il a ete decider d'afficher les message d erreur dans le programme principal
            ' pour avoir le meme resultat que la solution  qui a ete fournit par le prof
            '#############################################################################

        Else
            'le numéro d'enregistrement est invalide
            '---------------------------------------
            MsgBox("Mauvais numéro d'enregistrement")
        End If

    End Sub

    Private Sub butEffacer6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butEffacer6.Click
        'cette méthode permet d'effacer l'enregistrement courant dans le dataset
        '--------------------------------------------------------------------------
        Dim numEnr As Integer
        numEnr = Val(txtNumEnr6.Text)
        ' A deleted loaded row remains in Rows until saved, so the indexes of the rows after it do
        ' not shift.
        If numEnr >= 0 And numEnr < nbEnr6 AndAlso table6.Rows(numEnr).RowState <> DataRowState.Deleted Then
            'le numéro d'enregistrement est valide
            'l'enregistrement est effacé dans le dataset
            '--------------------------------------------

            table6.Rows(numEnr).Delete()
            'remarque: il n'y a pas de boutons de navigation pour ne plus passer a un autre enregistrement car tel qu'indiqe dans le guide pour le prof 
            'on ne veut pas effacer longueur du dataset ni les enregisrements qui suivent
        Else
            'le numéro d'enregistrement est invalide'
            '--------------------------------------------------
            MsgBox("Mauvais numéro d'enregistrement")
        End If

    End Sub

#End Region



End Class

Imports Xunit

''' <summary>021 TP2: Form1's eight tabs over TP2.mdb, and Form2's three calculation queries.
''' Each tab's controls carry the tab's suffix ("" for the first tab, "2" to "8").</summary>
Public Class TP2Tests

    ''' <summary>
    ''' Database name passed to InFreshFolder and to Sql. Sql runs the tests' own queries directly
    ''' against this file, alongside the form.
    ''' </summary>
    Private Const Db = "TP2.mdb"
    ''' <summary>
    ''' Exact message texts the form shows for a refused input and for a position it cannot use.
    ''' Tests compare them with the texts Dialogs.Run records.
    ''' </summary>
    Private Const BadInput = "Mauvaise entrée de données."
    Private Const BadNumber = "Mauvais numéro d'enregistrement"

    ''' <summary>
    ''' xUnit creates a new instance for each test, so this runs before every test. Each test
    ''' therefore starts from InFreshFolder's setup of TP2.mdb, even after another test added or
    ''' deleted rows.
    ''' </summary>
    Public Sub New()
        InFreshFolder("021_TP2/src/bin/Debug/net48/" & Db)
    End Sub

    Private Shared Function Ctl(form As Form, name As String) As Control
        ' Searching all children reaches controls nested inside the tab pages. The first match is
        ' taken, and a name with no match throws on the index.
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Brings the button's tab to the front (a hidden button does not click) and
    ''' clicks it.</summary>
    Private Shared Sub Click(form As Form, name As String, Optional times As Integer = 1)
        Dim button = CType(Ctl(form, name), Button)
        ' Assumes the button sits directly on a TabPage inside a TabControl; any other parent
        ' fails the cast.
        CType(button.Parent.Parent, TabControl).SelectedTab = CType(button.Parent, TabPage)
        ' A count of 0 clicks nothing, since For 1 To 0 does not run.
        For i = 1 To times
            button.PerformClick()
        Next
    End Sub

    ''' <summary>"name=text|name=text": types each text into its control.</summary>
    Private Shared Sub Type(form As Form, values As String)
        ' Pairs are typed in the order given, and controls not named keep their current text.
        ' Neither names nor texts may contain "|" or "=", because only the text between the first
        ' and second "=" is used.
        For Each pair In values.Split("|"c)
            Ctl(form, pair.Split("="c)(0)).Text = pair.Split("="c)(1)
        Next
    End Sub

    <Theory>
    <InlineData("", "txtNum", 3, "10000001", "10000003")>
    <InlineData("2", "txtNum2", 2, "20000001", "20000002")>
    <InlineData("3", "txtNumLot", 3, "1", "3")>
    <InlineData("4", "txtNumLot4", 2, "1", "2")>
    <InlineData("5", "cmbLot5", 2, "1", "2")>
    <InlineData("6", "cmbLot6", 2, "1", "2")>
    <InlineData("7", "cmbLot7", 4, "1", "3")>
    <InlineData("8", "cmbLot8", 2, "1", "2")>
    Public Sub Tab_loads_record_0_of_M_moves_to_the_blank_slot_and_back_and_refuses_a_bad_number(s As String, field As String, m As Integer, first As String, last As String)
        Using form As New TP2.Form1()
            form.Show()
            ' txtNumEnr holds the 0-based position and txtNomEnr the record count, for example "0"
            ' of 3 on the first tab.
            Dim num = Ctl(form, "txtNumEnr" & s)
            Assert.Equal({"0", CStr(m), first}, {num.Text, Ctl(form, "txtNomEnr" & s).Text, Ctl(form, field).Text})
            ' m - 1 clicks reach the last record. On tab 7 the field shows the lot, and the fourth
            ' record's lot is 3, so last is not m there.
            Click(form, "butD" & s, m - 1)
            Assert.Equal({CStr(m - 1), last}, {num.Text, Ctl(form, field).Text})
            ' Two more clicks move one step past the end to a blank slot and then stay there: with
            ' m = 3, the position ends at 3, not 4.
            Click(form, "butD" & s, 2)
            Assert.Equal({CStr(m), ""}, {num.Text, Ctl(form, field).Text})
            Click(form, "butG" & s)
            Assert.Equal({CStr(m - 1), last}, {num.Text, Ctl(form, field).Text})
            ' m clicks left from m - 1 would pass 0, but the position stops at 0 on the first
            ' record.
            Click(form, "butG" & s, m)
            Assert.Equal({"0", first}, {num.Text, Ctl(form, field).Text})
            ' A position five past the end is refused by Effacer with the bad-number message.
            num.Text = CStr(m + 5)
            Assert.Equal({BadNumber}, Dialogs.Run(Sub() Click(form, "butEffacer" & s)))
        End Using
    End Sub

    <Theory>
    <InlineData("", "Dimensions caisses ordinaires", "txtNum=10000009|txtNom=1|txtLon=100|txtProf=200|txtHaut=300|txtFac=2", "txtLon=999", "[Numéro du meuble] = '10000009' AND Longueur = 999")>
    <InlineData("2", "Dimensions caisses à porte", "txtNum2=20000009|txtNom2=1|txtPor2=2|txtLon2=100|txtProf2=200|txtHaut2=300|txtFac2=1|txtHautP2=250|txtLonP2=90|txtNbS2=2|txtLonT2=80|txtProfT2=150", "txtHaut2=777", "[Numéro du meuble] = '20000009' AND Hauteur = 777 AND [Profondeur des tablettes] = 150")>
    <InlineData("3", "Numéro lot caisses ordi", "txtDate=2007-01-31", "txtDate=2007-02-28", "[Numéro de lot] = 4 AND [Date désirée] LIKE '2007-02-28%'")>
    <InlineData("4", "Numéro lot caisses portes", "txtDate4=2007-01-31", "txtDate4=2007-02-28", "[Numéro du lot] = 3 AND [Date désirée] LIKE '2007-02-28%'")>
    <InlineData("5", "Efficacité production lots ordinaires", "cmbLot5=3|txtTemps5=80", "txtTemps5=85", "[Numéro de lot] = 3 AND [Temps réel] = 85")>
    <InlineData("6", "Efficacité production lots portes", "cmbLot6=3|txtTemps6=80", "txtTemps6=85", "[Numéro lot] = 3 AND [Temps réel] = 85")>
    <InlineData("7", "Description des lots ordinaires", "cmbLot7=3|cmbMeuble7=10000002|txtQuan17=1|txtQuan27=2|txtQuan37=3|txtQuan47=4", "txtQuan47=9", "[Numéro de lot] = 3 AND [Numéro de meuble] = '10000002' AND [Quantité groupe 4] = 9")>
    <InlineData("8", "Description des lots portes", "cmbLot8=1|cmbMeuble8=20000002|txtQuan18=1|txtQuan28=2|txtQuan38=3|txtQuan48=4", "txtQuan48=9", "[Numéro lot] = 1 AND [Numéro meuble] = '20000002' AND [Quantité groupe 4] = 9")>
    Public Sub Ajouter_Modifier_Effacer_each_saved_by_Sauver(s As String, table As String, added As String, changed As String, changedRow As String)
        ' Counts are read straight from the table, so the database can be compared with the form
        ' after each Sauver.
        Dim count = "SELECT COUNT(*) FROM [" & table & "]"
        Using form As New TP2.Form1()
            form.Show()
            Dim m = CInt(Sql(Db, count))
            ' m clicks from position 0 reach the blank slot past the last record, where Ajouter
            ' adds the typed values.
            Click(form, "butD" & s, m)
            Type(form, added)
            ' No message means the input checks accepted every typed value.
            Assert.Empty(Dialogs.Run(Sub() Click(form, "butAjouter" & s)))
            Click(form, "butSauver" & s)
            ' After Sauver, the count shows one more record and the position returns to 0.
            Assert.Equal({CStr(m + 1), "0"}, {Ctl(form, "txtNomEnr" & s).Text, Ctl(form, "txtNumEnr" & s).Text})
            Assert.Equal(m + 1, CInt(Sql(Db, count)))

            ' Back at position m, which now holds the added record, because new records land after
            ' the existing m.
            Click(form, "butD" & s, m)
            Type(form, changed)
            Assert.Empty(Dialogs.Run(Sub() Click(form, "butModifier" & s)))
            Click(form, "butSauver" & s)
            ' Exactly one saved row must match the changed value together with the record's key.
            ' On tab 3 the added lot must be number 4, and on tab 4 number 3: one past their 3 and
            ' 2 existing lots.
            Assert.Equal(1L, Sql(Db, count & " WHERE " & changedRow))

            Click(form, "butD" & s, m)
            Click(form, "butEffacer" & s)
            Click(form, "butSauver" & s)
            Assert.Equal(m, CInt(Sql(Db, count)))
            ' After Effacer and Sauver, the changed row is gone and the count is back to m, both
            ' in the table and on the form.
            Assert.Equal(0L, Sql(Db, count & " WHERE " & changedRow))
            Assert.Equal(CStr(m), Ctl(form, "txtNomEnr" & s).Text)
        End Using
    End Sub

    <Theory>
    <InlineData("", "txtNum", "txtNum=10000009|txtNom=1|txtLon=100|txtProf=200|txtHaut=300|txtFac=2")>
    <InlineData("2", "txtNum2", "txtNum2=20000009|txtNom2=1|txtPor2=2|txtLon2=100|txtProf2=200|txtHaut2=300|txtFac2=1|txtHautP2=250|txtLonP2=90|txtNbS2=2|txtLonT2=80|txtProfT2=150")>
    <InlineData("3", "txtNumLot", "txtDate=2007-01-31")>
    <InlineData("4", "txtNumLot4", "txtDate4=2007-01-31")>
    <InlineData("5", "cmbLot5", "cmbLot5=3|txtTemps5=80")>
    <InlineData("6", "cmbLot6", "cmbLot6=3|txtTemps6=80")>
    <InlineData("7", "cmbMeuble7", "cmbLot7=3|cmbMeuble7=10000002|txtQuan17=1|txtQuan27=2|txtQuan37=3|txtQuan47=4")>
    <InlineData("8", "cmbMeuble8", "cmbLot8=1|cmbMeuble8=20000002|txtQuan18=1|txtQuan28=2|txtQuan38=3|txtQuan48=4")>
    Public Sub Tab_reads_a_position_that_is_not_a_number_as_0_and_refuses_a_deleted_record_until_saved(s As String, field As String, valid As String)
        Using form As New TP2.Form1()
            form.Show()
            Dim num = Ctl(form, "txtNumEnr" & s)
            ' Position 1 is read first so that a later move can be compared against the second
            ' record.
            Click(form, "butD" & s)
            Dim second = Ctl(form, field).Text
            num.Text = "abc"
            ' With "abc" as the position, Left leaves the text as typed. Right, below, reads it as
            ' 0 and lands on 1 with the second record.
            Click(form, "butG" & s)
            Assert.Equal("abc", num.Text)
            Click(form, "butD" & s)
            Assert.Equal({"1", second}, {num.Text, Ctl(form, field).Text})
            ' Effacer removes record 1 without saving. Until Sauver, a second Effacer, a Modifier,
            ' and moves onto that record all raise the bad-number message.
            Click(form, "butEffacer" & s)
            Assert.Equal({BadNumber}, Dialogs.Run(Sub() Click(form, "butEffacer" & s)))
            ' Valid values are typed first, so the refusal comes from the deleted record and not
            ' from the input checks.
            Type(form, valid)
            Assert.Equal({BadNumber}, Dialogs.Run(Sub() Click(form, "butModifier" & s)))
            Click(form, "butG" & s)
            Assert.Equal({BadNumber}, Dialogs.Run(Sub() Click(form, "butD" & s)))
            Click(form, "butD" & s)
            Assert.Equal({BadNumber}, Dialogs.Run(Sub() Click(form, "butG" & s)))
            Assert.Equal("1", num.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Every_tab_opens_on_an_empty_table()
        For Each table In {"Dimensions caisses ordinaires", "Dimensions caisses à porte", "Numéro lot caisses ordi", "Numéro lot caisses portes",
                           "Efficacité production lots ordinaires", "Efficacité production lots portes", "Description des lots ordinaires", "Description des lots portes"}
            ' Every row of the eight tables is removed through Sql before the form opens, so the
            ' form loads empty tables.
            Sql(Db, "DELETE FROM [" & table & "]")
        Next
        Using form As New TP2.Form1()
            form.Show()
            For Each s In {"", "2", "3", "4", "5", "6", "7", "8"}
                Assert.Equal("0", Ctl(form, "txtNomEnr" & s).Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub A_furniture_or_lot_deleted_and_not_yet_saved_leaves_the_lists_of_a_description_tab_saved()
        Using form As New TP2.Form1()
            form.Show()
            ' Deletes furniture 10000001 on tab 1 and lot 1 on tab 3, both at position 0, without
            ' saving either deletion.
            Click(form, "butEffacer")
            Click(form, "butEffacer3")
            ' Saving tab 7 refills its lists, which then leave out lot 1 and furniture 10000001
            ' even though their deletion on tabs 1 and 3 is unsaved.
            Click(form, "butSauver7")
            Assert.Equal({"2", "3"}, form.cmbLot7.Items.Cast(Of Object).Select(Function(o) CStr(o)))
            Assert.Equal({"10000002", "10000003"}, form.cmbMeuble7.Items.Cast(Of Object).Select(Function(o) CStr(o)))
        End Using
    End Sub

    <Fact>
    Public Sub Description_tab_refuses_a_lot_and_furniture_pair_already_listed()
        Using form As New TP2.Form1()
            form.Show()
            ' At position 0 the form already shows record 0, so Ajouter would repeat its lot and
            ' furniture pair. One message is shown and the table keeps 4 rows.
            Assert.Single(Dialogs.Run(Sub() Click(form, "butAjouter7")))
            Assert.Equal(4, form.DataSet71.Description_des_lots_ordinaires.Count)
            Click(form, "butD7")
            ' Record 1 gets furniture 10000001, which makes its pair one already listed. Modifier
            ' refuses it, and the row keeps 10000002.
            form.cmbMeuble7.Text = "10000001"
            Assert.Single(Dialogs.Run(Sub() Click(form, "butModifier7")))
            Assert.Equal("10000002", form.DataSet71.Description_des_lots_ordinaires(1).Numéro_de_meuble)
        End Using
    End Sub

    ''' <summary>Types a value at a record number past the end and presses Modifier: the input
    ''' check's message when the value is refused, else the record number's.</summary>
    Private Shared Function Check(form As Form, s As String, values As String) As String
        ' Position 99 is past every table's end, so a value that passes the input checks is then
        ' refused as a bad record number. This tells the two checks apart.
        Ctl(form, "txtNumEnr" & s).Text = "99"
        Type(form, values)
        ' Messages are joined with "|", so two messages from one click would form a single string
        ' that differs from both constants.
        Return String.Join("|", Dialogs.Run(Sub() Click(form, "butModifier" & s)))
    End Function

    <Fact>
    Public Sub Input_checks_of_numbers_dates_and_the_correction_factor()
        Using form As New TP2.Form1()
            form.Show()
            Assert.Equal(BadInput, Check(form, "", "txtNum=1234567"))
            ' Seven digits, or eight characters that include a letter, are refused as a furniture
            ' number.
            Assert.Equal(BadInput, Check(form, "", "txtNum=1234567a"))
            Assert.Equal(BadInput, Check(form, "", "txtNum=10000001|txtLon=1.5"))
            ' txtLon still holds 1.5 from the previous call, so it is reset to 600 before the
            ' factor is tested. Factors 1.5 and 1,5 are both accepted; 1;5 is not.
            Assert.Equal(BadNumber, Check(form, "", "txtLon=600|txtFac=1.5"))
            Assert.Equal(BadNumber, Check(form, "", "txtFac=1,5"))
            Assert.Equal(BadInput, Check(form, "", "txtFac=1;5"))
            ' On tab 2, a nine-digit number is refused, and a comma is refused in a depth but
            ' accepted in the correction factor, 0,75. Each call first resets the field the
            ' previous call broke.
            Assert.Equal(BadInput, Check(form, "2", "txtNum2=200000011"))
            Assert.Equal(BadInput, Check(form, "2", "txtNum2=20000001|txtProfT2=3,8"))
            Assert.Equal(BadNumber, Check(form, "2", "txtProfT2=380|txtFac2=0,75"))
            ' Dates must be aaaa-mm-jj, with a two-digit month and hyphens; 2007-01-31 passes.
            Assert.Equal(BadInput, Check(form, "3", "txtDate=2007-1-31"))
            Assert.Equal(BadInput, Check(form, "3", "txtDate=2007/01/31"))
            Assert.Equal(BadNumber, Check(form, "3", "txtDate=2007-01-31"))
            Assert.Equal(BadInput, Check(form, "4", "txtDate4=2007.01.31"))
            ' Times must be plain digits: 12a, the five-digit 12345 and 1.5 are refused, while 15
            ' passes.
            Assert.Equal(BadInput, Check(form, "5", "txtTemps5=12a"))
            Assert.Equal(BadInput, Check(form, "5", "txtTemps5=12345"))
            Assert.Equal(BadInput, Check(form, "6", "txtTemps6=1.5"))
            Assert.Equal(BadNumber, Check(form, "6", "txtTemps6=15"))
            ' The digit before the period names the refused quantity field: 3 for txtQuan37 and 1
            ' for txtQuan18. A negative quantity is refused.
            Assert.Equal(BadInput, Check(form, "7", "txtQuan17=1234"))
            Assert.Equal("Mauvaise entrée de données3.", Check(form, "7", "txtQuan17=1|txtQuan37=x"))
            Assert.Equal("Mauvaise entrée de données1.", Check(form, "8", "txtQuan18=-1"))
        End Using
    End Sub

    <Fact>
    Public Sub Correction_factor_typed_with_a_point_or_a_comma_is_saved_as_the_same_number()
        ' The SQL literal 1.4 uses a point, so both rows must have stored the same number
        ' whichever separator was typed.
        Dim count = "SELECT COUNT(*) FROM [Dimensions caisses ordinaires] WHERE [Facteur de correction] = 1.4"
        Using form As New TP2.Form1()
            form.Show()
            Click(form, "butD", CInt(Sql(Db, "SELECT COUNT(*) FROM [Dimensions caisses ordinaires]")))
            Type(form, "txtNum=10000008|txtNom=1|txtLon=100|txtProf=200|txtHaut=300|txtFac=1.4")
            Assert.Empty(Dialogs.Run(Sub() Click(form, "butAjouter")))
            ' Only the number and factor change; the other fields keep the first record's texts,
            ' so Ajouter adds a second row with 1,4.
            Type(form, "txtNum=10000009|txtFac=1,4")
            Assert.Empty(Dialogs.Run(Sub() Click(form, "butAjouter")))
            Click(form, "butSauver")
        End Using
        ' Checked after the form is disposed, against the saved table.
        Assert.Equal(2L, Sql(Db, count))
    End Sub

    ''' <summary>The program was written for fr-CA, whose short date is the aaaa-mm-jj that the
    ''' lot tabs check.</summary>
    <Fact>
    Public Sub Under_fr_CA_Modifier_of_a_loaded_lot_passes_the_date_check()
        ' The culture is saved and restored in Finally, so later tests on the same thread keep
        ' their culture even if this one fails.
        Dim saved = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("fr-CA")
        Try
            Using form As New TP2.Form1()
                form.Show()
                ' No message means the date shown for lot 1 passed the aaaa-mm-jj check.
                Assert.Empty(Dialogs.Run(Sub() Click(form, "butModifier3")))
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = saved
        End Try
    End Sub

    <Fact>
    Public Sub Saving_the_lots_refreshes_the_lot_lists_of_the_dependent_tabs()
        Using form As New TP2.Form1()
            form.Show()
            Assert.Equal(3, form.cmbLot5.Items.Count)
            ' Three clicks reach the blank slot after tab 3's three lots. Saving the new lot adds
            ' 4 to the lot lists of tabs 5 and 7.
            Click(form, "butD3", 3)
            form.txtDate.Text = "2007-01-31"
            Click(form, "butAjouter3")
            Click(form, "butSauver3")
            Assert.Equal({"1", "2", "3", "4"}, form.cmbLot5.Items.Cast(Of Object).Select(Function(o) CStr(o)))
            Assert.Equal({"1", "2", "3", "4"}, form.cmbLot7.Items.Cast(Of Object).Select(Function(o) CStr(o)))
            ' Tab 4 has two lots, so two clicks reach its blank slot. Its saved lot 3 shows on
            ' tabs 6 and 8, which follow tab 4, not tab 3.
            Click(form, "butD4", 2)
            form.txtDate4.Text = "2007-01-31"
            Click(form, "butAjouter4")
            Click(form, "butSauver4")
            Assert.Equal({"1", "2", "3"}, form.cmbLot6.Items.Cast(Of Object).Select(Function(o) CStr(o)))
            Assert.Equal({"1", "2", "3"}, form.cmbLot8.Items.Cast(Of Object).Select(Function(o) CStr(o)))
        End Using
    End Sub

    <Fact>
    Public Sub Calculs_opens_Form2_with_the_three_queries_and_closing_it_shows_Form1_again()
        Using form As New TP2.Form1()
            form.Show()
            form.MenuItem3.PerformClick()
            ' The menu item opens Form2 and hides Form1; Single requires exactly one Form2 to be
            ' open.
            Dim calculs = Application.OpenForms.OfType(Of TP2.Form2)().Single()
            Assert.False(form.Visible)
            ' Lets queued window messages run before the grids are read.
            Application.DoEvents()
            ' Numbers are written with the invariant culture, so the expected decimals use a point
            ' under any current culture.
            Assert.Equal({"10000001", "2.354"}, {CStr(calculs.DataGridView1(3, 0).Value), CDec(calculs.DataGridView1(5, 0).Value).ToString(Globalization.CultureInfo.InvariantCulture)})
            Assert.Equal({"20000001", "9.948", "1.307"}, {CStr(calculs.DataGridView2(7, 0).Value), CDec(calculs.DataGridView2(10, 0).Value).ToString(Globalization.CultureInfo.InvariantCulture), CDbl(calculs.DataGridView2(11, 0).Value).ToString(Globalization.CultureInfo.InvariantCulture)})
            Assert.Equal({"1", "32.45", "53.9", "9.416"}, {CStr(calculs.DataGridView3(0, 0).Value), CDbl(calculs.DataGridView3(1, 0).Value).ToString(Globalization.CultureInfo.InvariantCulture), CDbl(calculs.DataGridView3(1, 1).Value).ToString(Globalization.CultureInfo.InvariantCulture), CDbl(calculs.DataGridView3(1, 2).Value).ToString(Globalization.CultureInfo.InvariantCulture)})
            calculs.Close()
            ' Closing Form2 must make Form1 visible again.
            Assert.True(form.Visible)
        End Using
    End Sub

End Class

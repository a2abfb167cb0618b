Imports Xunit
Imports Project1

''' <summary>020 Project1: the password, the DVD counter with its members and DVDs forms, and the
''' six small programs.</summary>
Public Class Project1Tests

    Private Shared Function Money(value As Decimal) As String
        Return Format(value, "currency")
    End Function

    Private Shared Function Items(list As ListBox) As String()
        ' CStr of each item gives the list's texts in display order, for comparison with arrays.
        Return list.Items.Cast(Of Object)().Select(Function(o) CStr(o)).ToArray()
    End Function

    ''' <summary>A fresh folder with the counter's files; the module's counts start again.</summary>
    Private Shared Sub CounterFolder()
        ' Both data files are copied into a fresh current folder. The module's counts are reset
        ' because the module keeps them across forms and tests, so each test's load starts from
        ' zero.
        InFreshFolder("020_Project1/src/membersnew.txt", "020_Project1/src/DVDs.txt")
        modVintage7.intNumMembers = 0
        modVintage7.intNumDVDs = 0
    End Sub

    ''' <summary>
    ''' Showing the counter loads the members and DVDs from the copied files.
    ''' </summary>
    Private Shared Function NewCounter() As frmVintage
        CounterFolder()
        Dim counter As New frmVintage()
        counter.Show()
        Return counter
    End Function

    Private Shared Function Opened(Of T As Form)() As T
        ' Single fails the test unless exactly one form of that type is open, so it also checks
        ' that a button did not open a duplicate.
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    Private Shared Sub Rent(counter As frmVintage, film As String, type As String)
        ' Choosing the type sets the price box before Calc reads it.
        counter.txtDVDName.Text = film
        counter.lstTypes.SelectedItem = type
        counter.btnCalc.PerformClick()
    End Sub

    <Fact>
    Public Sub Password_refuses_a_wrong_one_and_the_right_one_opens_the_counter()
        CounterFolder()
        Using form As New frmPassword()
            form.Show()
            form.txtPassword.Text = "apple"
            ' A wrong password shows a message, clears the box and opens no counter.
            Assert.Equal({"Press OK and try Again"}, Dialogs.Run(Sub() form.btnAccept.PerformClick()))
            Assert.Equal("", form.txtPassword.Text)
            Assert.Empty(Application.OpenForms.OfType(Of frmVintage)())
            form.txtPassword.Text = "i81Apple"
            ' The right password opens the counter and hides this form rather than closing it.
            form.btnAccept.PerformClick()
            Using counter = Opened(Of frmVintage)()
                Assert.True(counter.Visible)
                Assert.False(form.Visible)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Vintage_loads_the_members_and_the_DVDs()
        Using counter = NewCounter()
            ' The DVD list starts with only the greeting line, which later tests skip or expect.
            Assert.Equal({"welcome to Vintage DVDs"}, Items(counter.lstDVDs))
            Assert.Equal(5, CInt(modVintage7.intNumMembers))
            ' The arrays run in parallel: the same index gives a member's name, phone and late
            ' fee.
            Assert.Equal({"Mary Jones", "555-0102"}, {modVintage7.strMembers(1), modVintage7.strPhoneNumbers(1)})
            Assert.Equal(3.75D, modVintage7.decLateFees(4))
            Assert.Equal(10, CInt(modVintage7.intNumDVDs))
            Assert.Equal({"Jaws", "Regular R3"}, {modVintage7.strDVDs(9), modVintage7.strDVDLoc(9)})
            Assert.Equal(1.99D, modVintage7.decDVDPrice(9))
        End Using
    End Sub

    <Fact>
    Public Sub Vintage_type_sets_the_price()
        Using counter = NewCounter()
            counter.lstTypes.SelectedItem = "Regular"
            Assert.Equal(Money(1.99D), counter.txtDVDPrice.Text)
            counter.lstTypes.SelectedItem = "Kids"
            Assert.Equal(Money(0.99D), counter.txtDVDPrice.Text)
            counter.lstTypes.SelectedItem = "Classic"
            Assert.Equal(Money(2.99D), counter.txtDVDPrice.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Vintage_rental_takes_the_members_late_fee_and_totals_with_tax()
        Using counter = NewCounter()
            counter.txtCustName.Text = "Mary Jones"
            ' Renting before a member has been checked is refused with a message and adds nothing
            ' to the list.
            Dim shown = Dialogs.Run(Sub() Rent(counter, "Toy Story", "Kids"))
            Assert.Equal({"Click Check Members button and try again"}, shown)
            Assert.Equal({"welcome to Vintage DVDs"}, Items(counter.lstDVDs))

            counter.btnCheck.PerformClick()
            Dim members = Opened(Of frmMembers)()
            ' The members form opens with focus in its search box.
            Assert.Same(members.txtSearch, members.ActiveControl)
            members.txtSearch.Text = "MARY"
            ' The search ignores case, so "MARY" finds the member.
            members.btnSearch.PerformClick()
            Assert.Equal({"Mary Jones"}, Items(members.lstMembers))
            members.lstMembers.SelectedIndex = 0
            ' Selecting the member copies that member's late fee into the counter.
            Assert.Equal(Money(2.5D), counter.txtLateFees.Text)
            members.btnBack.PerformClick()
            ' Back disposes the members form and leaves the single counter open.
            Assert.True(members.IsDisposed)
            Assert.Single(Application.OpenForms.OfType(Of frmVintage)())

            counter.optTypes(0).Checked = True
            ' The film name and type remain from the refused rental; now that the member is known,
            ' Calc adds the film.
            counter.btnCalc.PerformClick()
            Assert.Equal(Money(0.99D), counter.txtTotalCost.Text)
            Assert.Equal(Money(0.07D), counter.txtTaxes.Text)
            ' Each expected tax is the total times 0.07, rounded to cents: 0.99 gives 0.07. Then
            ' 0.99 + 0.07 + 2.50 late fee = 3.56.
            Assert.Equal(Money(3.56D), counter.txtAmountDue.Text)
            Assert.Equal("Toy Story " & Money(0.99D), Items(counter.lstDVDs).Last())
            ' After adding, the name and price boxes are emptied and the option button is cleared
            ' for the next film.
            Assert.Equal({"", ""}, {counter.txtDVDName.Text, counter.txtDVDPrice.Text})
            Assert.False(counter.optTypes(0).Checked)
            ' The second film adds to the total, and the tax is on the whole total.
            Rent(counter, "Jaws", "Regular")
            Assert.Equal(Money(2.98D), counter.txtTotalCost.Text)
            Assert.Equal(Money(0.21D), counter.txtTaxes.Text)
            ' 2.98 × 0.07 ≈ 0.21, and 2.98 + 0.21 + 2.50 = 5.69.
            Assert.Equal(Money(5.69D), counter.txtAmountDue.Text)
            ' A second film of the same type takes that type's price again.
            Rent(counter, "Casablanca", "Regular")
            Assert.Equal(Money(4.97D), counter.txtTotalCost.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Vintage_print_adds_the_summary_lines()
        Using counter = NewCounter()
            counter.txtCustName.Text = "John Smith"
            counter.txtLateFees.Text = "1"
            Rent(counter, "Casablanca", "Classic")
            counter.btnPrint.PerformClick()
            ' Skip(1) passes over the greeting. The total price is 2.99 + 0.21 tax + 1.00 late fee
            ' = 4.20.
            Assert.Equal({"Casablanca " & Money(2.99D), "Total DVD price " & Money(2.99D), "Taxes " & Money(0.21D),
                          "Late Fees " & Money(1D), "Total price = " & Money(4.2D), "Thanks for your business!"},
                         Items(counter.lstDVDs).Skip(1))
        End Using
    End Sub

    <Fact>
    Public Sub Vintage_clear_empties_the_boxes_and_starts_the_total_again()
        Using counter = NewCounter()
            counter.txtCustName.Text = "John Smith"
            counter.txtLateFees.Text = "0"
            Rent(counter, "Casablanca", "Classic")
            counter.btnClear.PerformClick()
            Assert.Equal({"", "", "", "", ""}, {counter.txtCustName.Text, counter.txtDVDPrice.Text,
                         counter.txtTotalCost.Text, counter.txtTaxes.Text, counter.txtAmountDue.Text})
            ' Clear also removes the greeting line, leaving the list empty.
            Assert.Empty(counter.lstDVDs.Items)
            counter.txtCustName.Text = "John Smith"
            ' The type chosen before Clear can be chosen again.
            Rent(counter, "Metropolis", "Classic")
            ' The total starts again at the new film's price, not at 5.98.
            Assert.Equal(Money(2.99D), counter.txtTotalCost.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DVDs_search_matches_none_or_too_many_and_shows_the_details_of_the_choice()
        Using counter = NewCounter()
            counter.btnFindDVD.PerformClick()
            Dim dvds = Opened(Of frmDVDs)()
            dvds.txtSearch.Text = "the"
            ' "the" matches more DVDs than the search accepts, so it shows a message and lists
            ' nothing.
            Assert.Equal({"Too many matching DVDs"}, Dialogs.Run(Sub() dvds.btnSearch.PerformClick()))
            Assert.Empty(dvds.lstDVDs.Items)
            dvds.txtSearch.Text = "zzz"
            Assert.Equal({"No matching DVDs found! Try again."}, Dialogs.Run(Sub() dvds.btnSearch.PerformClick()))
            dvds.txtSearch.Text = "story"
            dvds.btnSearch.PerformClick()
            ' A match lists a header, the names found and a count line.
            Assert.Equal({"DVD Name", "Toy Story", " 1 DVDs found"}, Items(dvds.lstDVDs))
            dvds.lstDVDs.SelectedIndex = 1
            ' Selecting a name replaces the list with one line holding the name, the price and the
            ' stored location text.
            Assert.Equal({"Toy Story " & Money(0.99D) & " Kids K2"}, Items(dvds.lstDVDs))
            dvds.btnBack.PerformClick()
            Assert.True(dvds.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub Members_add_name_makes_a_member_that_search_finds_with_no_late_fee()
        Using counter = NewCounter()
            counter.btnCheck.PerformClick()
            Dim members = Opened(Of frmMembers)()
            members.txtSearch.Text = "ann"
            ' No member matches yet, so the search reports none.
            Assert.Equal({"No matching members found! Try again."}, Dialogs.Run(Sub() members.btnSearch.PerformClick()))
            ' Add opens frmDialog modally; the callback fills in the name and phone and clicks OK.
            Dialogs.RunWith(Sub() members.btnAdd.PerformClick(),
                            Sub(f)
                                Dim dialog = DirectCast(f, frmDialog)
                                dialog.txtNameInput.Text = "Ann Lee"
                                dialog.txtPhNumInput.Text = "555-0199"
                                dialog.btnOk.PerformClick()
                            End Sub)
            members.btnSearch.PerformClick()
            Assert.Equal({"Ann Lee"}, Items(members.lstMembers))
            ' The new member goes after the five loaded ones, at index 5.
            Assert.Equal("555-0199", modVintage7.strPhoneNumbers(5))
            counter.txtLateFees.Text = "9"
            members.lstMembers.SelectedIndex = 0
            ' A new member has no late fee, so selecting it overwrites the 9 with 0.
            Assert.Equal(Money(0D), counter.txtLateFees.Text)
            members.btnBack.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub EventDriven_sums_and_counts_and_refuses_an_empty_value_or_one_that_is_not_a_number()
        Using form As New frmEventDriven()
            form.Show()
            For Each value In {"7", "5"}
                form.txtTheValue.Text = value
                form.btnCalc.PerformClick()
            Next
            ' The sum and count are shown with a leading space, and each entry is listed: 7 + 5 =
            ' 12 from 2 values.
            Assert.Equal({" 12", " 2"}, {form.txtSum.Text, form.txtNumValues.Text})
            Assert.Equal({" 7", " 5"}, Items(form.lstEntries))
            Assert.Equal({"You should enter a value."}, Dialogs.Run(Sub() form.btnCalc.PerformClick()))
            form.txtTheValue.Text = "abc"
            ' Text that is not a number is refused with the same message as an empty box, and the
            ' count stays 2.
            Assert.Equal({"You should enter a value."}, Dialogs.Run(Sub() form.btnCalc.PerformClick()))
            Assert.Equal(" 2", form.txtNumValues.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ForNext_sums_the_values_asked_and_refuses_a_count_that_is_not_a_number()
        Using form As New frmForNext()
            form.Show()
            Assert.Equal({"Please enter number of values to be summed"}, Dialogs.Run(Sub() form.btnCalc.PerformClick()))
            form.txtNumValues.Text = "two"
            Assert.Equal({"Please enter number of values to be summed"}, Dialogs.Run(Sub() form.btnCalc.PerformClick()))
            form.txtNumValues.Text = "2"
            ' The two answers go to the two input boxes in order: 3 + 4 = 7.
            Dim shown = Dialogs.Run(Sub() form.btnCalc.PerformClick(), "3", "4")
            Assert.Equal({"Enter next value", "Enter next value"}, shown)
            Assert.Equal("7", form.txtSum.Text)
            Assert.Equal({"3", "4", "Sum is  7"}, Items(form.lstEntries))
            ' Cancel ends the entry: the values given so far are summed.
            form.btnClear.PerformClick()
            form.txtNumValues.Text = "3"
            ' Nothing clicks Cancel on the second input box, which ends entry after one value
            ' although three were asked for.
            shown = Dialogs.Run(Sub() form.btnCalc.PerformClick(), "5", Nothing)
            Assert.Equal({"Enter next value", "Enter next value"}, shown)
            Assert.Equal({"5", "Sum is  5"}, Items(form.lstEntries))
        End Using
    End Sub

    <Fact>
    Public Sub UntilLoop_sums_the_data_file_named()
        InFreshFolder("020_Project1/src/numbers.txt")
        Using form As New frmUntilLoop()
            form.Show()
            ' The file name is answered through the input box and read from the current folder,
            ' where the data file was copied.
            Assert.Equal({"Input filename for data file"}, Dialogs.Run(Sub() form.btnCalc.PerformClick(), "numbers.txt"))
            Assert.Equal({"5", "75"}, {form.txtNumValues.Text, form.txtSum.Text})
            Assert.Equal({"5", "10", "15", "20", "25", "Sum is 75"}, Items(form.lstEntries))
        End Using
    End Sub

    <Fact>
    Public Sub LetterGrd_needs_both_the_average_and_the_absences_of_a_band()
        Using form As New frmLetterGrd()
            form.Show()
            ' Each row holds an average, an absence count and the expected letter. An average of
            ' 95 gives A with 3 absences, but B with 4 and F with 10, so both inputs decide the
            ' band.
            For Each row In {"95 3 A", "95 4 B", "80 5 B", "85 6 C", "70 7 C", "60 9 D", "95 10 F", "59 0 F"}
                Dim parts = row.Split(" "c)
                form.txtAverage.Text = parts(0)
                form.txtAbsences.Text = parts(1)
                form.btnLetter.PerformClick()
                ' Rebuilding the whole row makes a failure show which case it was.
                Assert.Equal(row, parts(0) & " " & parts(1) & " " & form.txtLetter.Text)
            Next
            form.txtAverage.Text = ""
            ' An empty average is refused with a message.
            Assert.Equal({"Please enter the average and the absences."}, Dialogs.Run(Sub() form.btnLetter.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub Multiple_displays_sums_averages_finds_the_max_and_a_part()
        InFreshFolder("020_Project1/src/Parts.txt")
        Using form As New frmMultiple()
            form.Show()
            form.btnDisplay.PerformClick()
            Assert.Equal({"A100 " & Money(12.5D), "B200 " & Money(4.75D), "C300 " & Money(23.99D), "D400 " & Money(8D),
                          "E500 " & Money(15.25D)}, Items(form.lstParts))
            form.btnSumAverage.PerformClick()
            ' 12.50 + 4.75 + 23.99 + 8.00 + 15.25 = 64.49; divided by 5 this is 12.898, shown as
            ' 12.90.
            Assert.Equal({Money(64.49D), Money(12.9D)}, {form.txtSum.Text, form.txtAverage.Text})
            form.btnFindMax.PerformClick()
            Assert.Equal("C300 " & Money(23.99D), form.txtMaxPrice.Text)
            ' The part lookup ignores case, so "b200" finds B200.
            Assert.Equal({"Input part identifier to find"}, Dialogs.Run(Sub() form.btnFind.PerformClick(), "b200"))
            Assert.Equal("B200 " & Money(4.75D), form.txtFound.Text)
            ' An unknown part shows the input box and then a not found message.
            Assert.Equal({"Input part identifier to find", "Part not found"}, Dialogs.Run(Sub() form.btnFind.PerformClick(), "Z999"))
            form.btnClear.PerformClick()
            Assert.Empty(form.lstParts.Items)
        End Using
    End Sub

    <Fact>
    Public Sub Revenue_sums_by_product_and_by_region()
        InFreshFolder("020_Project1/src/revenue.txt")
        Using form As New frmRevenue()
            form.Show()
            form.btnProducts.PerformClick()
            ' The three product sums, 7700 + 4200 + 11000, total 22900. That matches the four
            ' region sums, 5400 + 6000 + 5600 + 5900, so both views group the same file.
            Assert.Equal({"Sum by Product", " 0 " & Money(7700D), " 1 " & Money(4200D), " 2 " & Money(11000D)}, Items(form.lstSums))
            ' The region button replaces the list rather than appending to it.
            form.btnRegion.PerformClick()
            Assert.Equal({"Sum by Region", " 0 " & Money(5400D), " 1 " & Money(6000D), " 2 " & Money(5600D), " 3 " & Money(5900D)},
                         Items(form.lstSums))
        End Using
    End Sub

End Class

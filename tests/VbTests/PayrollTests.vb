Imports Xunit
Imports Payroll_UDT

''' <summary>019 PayrollUDT: employees added through frmDialog, shown and paid in frmShowEmp,
''' kept in Module1's array and in a random-access file.</summary>
Public Class PayrollTests

    ''' <summary>
    ''' xUnit creates a new instance for each test. Resetting the module's counter and array here
    ''' gives every test an empty payroll, although the module is shared by all forms and tests in
    ''' the process.
    ''' </summary>
    Public Sub New()
        ' The employees live in the module, shared by every form of the process.
        Module1.intEmpCntr = 0
        Module1.udtEmployees = Nothing
    End Sub

    Private Shared Function Money(value As Decimal) As String
        ' Uses the same currency format as the forms, so expected texts follow the current culture
        ' rather than a fixed symbol.
        Return Format(value, "currency")
    End Function

    Private Shared Function Line(last As String, first As String, phone As String, payType As String) As String
        ' Builds a list line as the form writes it after Add: each field is padded to 15
        ' characters and followed by a tab, including the last field.
        Return last.PadRight(15) & vbTab & first.PadRight(15) & vbTab & phone.PadRight(15) & vbTab & payType.PadRight(15) & vbTab
    End Function

    Private Shared Function Add(form As frmPayroll, first As String, last As String, phone As String, ssn As String, payType As String, rate As String, Optional ok As Boolean = True) As List(Of String)
        ' The menu item opens frmDialog modally. RunWith hands that form to the callback, which
        ' fills it and clicks OK or Cancel. The result holds the text of any message box shown on
        ' the way, such as the pay rate error.
        Return Dialogs.RunWith(Sub() form.mnuEmpAdd.PerformClick(),
                        Sub(f)
                            Dim dlg = DirectCast(f, frmDialog)
                            dlg.txtFirstName.Text = first
                            dlg.txtLastName.Text = last
                            dlg.txtPhoneNumber.Text = phone
                            dlg.txtSSNum.Text = ssn
                            dlg.cboPayType.SelectedItem = payType
                            dlg.txtPayRate.Text = rate
                            If ok Then dlg.btnOk.PerformClick() Else dlg.btnCancel.PerformClick()
                        End Sub)
    End Function

    Private Shared Sub AddTwo(form As frmPayroll)
        Add(form, "Ann", "Smith", "555-1234", "123-45-6789", "Hourly", "20.00")
        Add(form, "Bob", "Jones", "555-9876", "987-65-4321", "Salaried", "52000")
    End Sub

    ''' <summary>Selecting a line shows that employee in a new frmShowEmp.</summary>
    Private Shared Function Shown(form As frmPayroll, index As Integer) As frmShowEmp
        ' Changing the selection makes the main form open a new frmShowEmp for that employee. Last
        ' takes the most recently opened one if earlier ones are still open.
        form.lstEmployees.SelectedIndex = index
        Return Application.OpenForms.OfType(Of frmShowEmp)().Last()
    End Function

    ''' <summary>The file dialogs start in the folder of the test, not in a Desktop that may not exist.</summary>
    Private Shared Function StartIn(form As frmPayroll, folder As String) As frmPayroll
        ' Both dialogs are set, since Save As and Open each start from their own InitialDirectory.
        form.dlgSave.InitialDirectory = folder
        form.dlgOpen.InitialDirectory = folder
        Return form
    End Function

    ''' <summary>Types the path into the file dialog and clicks Save / Open.</summary>
    Private Shared Function FileAnswer(path As String) As Action(Of Form)
        Return Sub(f)
                   ' The file dialog shows as a modal form. Its file name box is taken as the last
                   ' control whose type is exactly ComboBox, which leaves out derived combo types.
                   ' The Save or Open button then accepts the typed path.
                   f.Controls.OfType(Of ComboBox)().Last(Function(c) c.GetType() Is GetType(ComboBox)).Text = path
                   f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub Add_lists_each_employee_and_keeps_the_record_while_Cancel_or_a_rate_that_is_not_a_number_adds_nothing()
        Using form As New frmPayroll()
            form.Show()
            AddTwo(form)
            Assert.Equal({Line("Smith", "Ann", "555-1234", "Hourly"), Line("Jones", "Bob", "555-9876", "Salaried")},
                         form.lstEmployees.Items.Cast(Of String)())
            Assert.Equal(2, Module1.intEmpCntr)
            Dim ann = Module1.udtEmployees(0)
            Assert.Equal({"Ann", "Smith", "555-1234", "123-45-6789", "Hourly"}, {ann.strFName, ann.strLName, ann.strPhone, ann.strSSNum, ann.strPayType})
            Assert.Equal(20D, ann.decPayRate)
            Assert.Equal(52000D, Module1.udtEmployees(1).decPayRate)

            ' Cancel, and a rate that is not a number, both leave the list, the counter and the
            ' array as they were after the two adds.
            Add(form, "Cy", "Moss", "555-0000", "000-00-0000", "Hourly", "9", ok:=False)
            Assert.Equal({"The pay rate must be a number."}, Add(form, "Di", "Ross", "555-0001", "000-00-0001", "Hourly", "ten"))
            Assert.Equal(2, form.lstEmployees.Items.Count)
            Assert.Equal(2, Module1.intEmpCntr)
            ' The array's upper bound is 2, one past the last used index 1.
            Assert.Equal(2, UBound(Module1.udtEmployees))
        End Using
    End Sub

    <Fact>
    Public Sub Delete_the_first_keeps_the_second_in_the_list_and_the_array()
        Using form As New frmPayroll()
            form.Show()
            AddTwo(form)
            ' Selecting the first employee opens its detail form, which is closed at once; the
            ' selection stays for Delete.
            Shown(form, 0).Dispose()
            ' Any message box that Delete shows finds no answer in the queue and is closed.
            Dialogs.Run(Sub() form.mnuEmpDel.PerformClick())
            Assert.Equal({Line("Jones", "Bob", "555-9876", "Salaried")}, form.lstEmployees.Items.Cast(Of String)())
            Assert.Equal(1, Module1.intEmpCntr)
            Assert.Equal("Jones", Module1.udtEmployees(0).strLName)
        End Using
    End Sub

    <Fact>
    Public Sub Hourly_pay_asks_the_hours_first_then_pays_overtime_prints_and_cancels()
        Using form As New frmPayroll()
            form.Show()
            AddTwo(form)
            Using show = Shown(form, 0)
                Assert.Equal({"Ann", "Smith", "Hourly", "20.00"}, {show.txtFName.Text, show.txtLName.Text, show.txtPayType.Text, show.txtPayRate.Text})
                ' With no hours yet, the first click only asks for them. The answer fills
                ' txtHrsWorked but no pay is shown, so a second click is needed to compute.
                Assert.Equal({"Please input hours worked"}, Dialogs.Run(Sub() show.btnCalculatePay.PerformClick(), "45"))
                Assert.Equal("45", show.txtHrsWorked.Text)
                Assert.Equal("", show.txtGrossPay.Text)
                show.btnCalculatePay.PerformClick()
                ' 45 hours at 20.00: 40 × 20 = 800, plus 5 × 20 × 1.5 = 150, gives 950. The net
                ' takes 22.45 % off, that is 950 − 213.275.
                Assert.Equal(Money(950D), show.txtGrossPay.Text)
                Assert.Equal(Money(950D - 950D * 0.2245D), show.txtNetPay.Text)

                Dim output As New IO.StringWriter()
                Dim listener As New TextWriterTraceListener(output)
                ' Print writes through Trace, so a listener on a StringWriter captures its lines.
                ' Removing the listener in Finally keeps it from collecting output of later tests.
                Trace.Listeners.Add(listener)
                Try
                    show.btnPrint.PerformClick()
                Finally
                    Trace.Listeners.Remove(listener)
                End Try
                Assert.Contains("Name:  Ann Smith", output.ToString())
                Assert.Contains("GrossPay:  " & Money(950D) & "  Net Pay:  " & show.txtNetPay.Text, output.ToString())

                ' Hours that are not a number are asked again.
                show.txtHrsWorked.Text = "forty"
                Assert.Equal({"Please input hours worked"}, Dialogs.Run(Sub() show.btnCalculatePay.PerformClick(), "40"))
                Assert.Equal("40", show.txtHrsWorked.Text)

                ' Cancel only hides the form; the enclosing Using still disposes it.
                show.btnCancel.PerformClick()
                Assert.False(show.Visible)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Salaried_pay_is_the_weekly_share_and_25_less_net_without_asking_hours()
        Using form As New frmPayroll()
            form.Show()
            AddTwo(form)
            Using show = Shown(form, 1)
                Assert.Empty(Dialogs.Run(Sub() show.btnCalculatePay.PerformClick()))
                ' 52000 / 52 weeks = 1000 gross. The net takes the same 22.45 % (224.50) and then
                ' 25 more.
                Assert.Equal(Money(1000D), show.txtGrossPay.Text)
                Assert.Equal(Money(1000D - 224.5D - 25D), show.txtNetPay.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Without_a_selection_Information_and_Delete_say_so_and_change_nothing()
        Using form As New frmPayroll()
            form.Show()
            AddTwo(form)
            ' Information and Delete show different messages for the same missing selection.
            Assert.Equal({"No employee selected."}, Dialogs.Run(Sub() form.mnuEmpInfo.PerformClick()))
            Assert.Equal({"An employee has not been selected."}, Dialogs.Run(Sub() form.mnuEmpDel.PerformClick()))
            Assert.Equal(2, form.lstEmployees.Items.Count)
            Assert.Equal(2, Module1.intEmpCntr)
        End Using
    End Sub

    <Fact>
    Public Sub SaveAs_then_Open_restores_the_employees_and_Save_rewrites_the_file()
        ' With no files given, this only makes an empty temporary folder the current one.
        Dim folder = InFreshFolder()
        Dim path = IO.Path.Combine(folder, "staff.dat")
        Using form = StartIn(New frmPayroll(), folder)
            form.Show()
            AddTwo(form)
            ' Cancel saves nothing, not even to the dialog's default name.
            Dialogs.RunWith(Sub() form.mnuFileSaveAs.PerformClick(), Sub(f) f.Close())
            Assert.Empty(IO.Directory.GetFiles(folder))
            Dialogs.RunWith(Sub() form.mnuFileSaveAs.PerformClick(), FileAnswer(path))
        End Using

        ' Clearing the array before the next form makes Open the only way the employees can come
        ' back.
        Module1.udtEmployees = Nothing
        Using form = StartIn(New frmPayroll(), folder)
            form.Show()
            Dialogs.RunWith(Sub() form.mnuFileOpen.PerformClick(), FileAnswer(path))
            Assert.Equal("Number of employees: 2", form.lblNumberofEmployees.Text)
            ' After Open, the line differs from the one Add writes: there is no tab between last
            ' and first name, and the pay type is padded to 10.
            Assert.Equal("Smith".PadRight(15) & "Ann".PadRight(15) & vbTab & "555-1234".PadRight(15) & vbTab & "Hourly    " & vbTab,
                         form.lstEmployees.Items(0))
            Assert.Equal(2, form.lstEmployees.Items.Count)
            ' Trim is needed because the last name read back carries trailing padding.
            Assert.Equal("Jones", Trim(Module1.udtEmployees(1).strLName))
            Assert.Equal(52000D, Module1.udtEmployees(1).decPayRate)

            Shown(form, 0).Dispose()
            Dialogs.Run(Sub() form.mnuEmpDel.PerformClick())
            ' Save writes the file that was opened, and any form it shows is closed. The reopen
            ' below shows the file now holds only the second employee.
            Dialogs.RunWith(Sub() form.mnuFileSave.PerformClick(), Sub(f) f.Close())
        End Using

        Module1.udtEmployees = Nothing
        Using form = StartIn(New frmPayroll(), folder)
            form.Show()
            Dialogs.RunWith(Sub() form.mnuFileOpen.PerformClick(), FileAnswer(path))
            Assert.Equal("Number of employees: 1", form.lblNumberofEmployees.Text)
            Assert.StartsWith("Jones", CStr(form.lstEmployees.Items(0)))
        End Using
    End Sub

End Class

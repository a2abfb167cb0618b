Public Class frmShowEmp
    Inherits System.Windows.Forms.Form

    Private Sub frmShowEmp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Show current employee
        txtFName.Text = udtCurrentEmp.strFName
        txtLName.Text = udtCurrentEmp.strLName
        txtSSNum.Text = udtCurrentEmp.strSSNum
        txtPhone.Text = udtCurrentEmp.strPhone
        txtPayType.Text = udtCurrentEmp.strPayType
        txtPayRate.Text = udtCurrentEmp.decPayRate
    End Sub

    Private Sub btnCalculatePay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculatePay.Click
        Dim decGrossPay As Decimal
        Dim decNetPay As Decimal
        Dim decPay As Decimal
        Dim fltHrsWorked As Single
        Dim strPayType As String

        strPayType = Trim(txtPayType.Text)
        decPay = CDec(txtPayRate.Text)

        ' The match is exact and case-sensitive, so any other pay type text gets the weekly share
        ' of the rate, e.g. 52,000 / 52 = 1,000.00.
        If strPayType = "Hourly" Then
            'Process hourly employee
            'if hours worked has not been entered on the screen, or is not a number,
            '  then ask user to enter the hours worked
            If Not IsNumeric(txtHrsWorked.Text) Then
                txtHrsWorked.Text = InputBox("Please input hours worked")
                ' The first click only fills in the hours and stops, so a second click is needed
                ' before gross and net pay appear.
                Exit Sub
            Else
                'Overtime paid after 40 hrs worked
                fltHrsWorked = CSng(txtHrsWorked.Text)
                If fltHrsWorked > 40 Then
                    ' Example: 45 hours at 20.00 gives 40 × 20 + 1.5 × 5 × 20 = 950.00; the Single
                    ' hours make this term floating point before it is stored as Decimal.
                    decGrossPay = (CDec(40) * decPay) + 1.5 * (fltHrsWorked - 40) * decPay
                Else
                    decGrossPay = fltHrsWorked * decPay
                End If
            End If
        Else
            'Process monthly employee
            decGrossPay = decPay / 52
        End If

        'Display gross pay and net pay
        txtGrossPay.Text = Format(decGrossPay, "currency")

        'NetPay = GrossPay - Total Deductions
        decNetPay = decGrossPay - (decGrossPay * 0.2245)
        ' Example: gross 1,000.00 leaves 775.50 after 22.45%, then 750.50 for Salaried.
        If strPayType = "Salaried" Then decNetPay -= 25
        'Display gross pay and net pay
        txtNetPay.Text = Format(decNetPay, "currency")

    End Sub

    ''' <summary>
    ''' Load runs only on first display, so showing this hidden form again keeps the old employee.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        'Hide current form
        Me.Hide()

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        'Debug.WriteLine was added to this program as a good use of Debug.WriteLine
        '   Output is in the solution explorer - other windows - debug output window 
        Debug.WriteLine("Name:  " & txtFName.Text & " " & txtLName.Text)
        Debug.WriteLine("SSN:   " & txtSSNum.Text & "  Phone Number: " & txtPhone.Text)
        Debug.WriteLine(txtPayType.Text)
        Debug.WriteLine("Pay rate: " & txtPayRate.Text & " " & txtHrsWorked.Text & " Hours worked")
        Debug.WriteLine("GrossPay:  " & txtGrossPay.Text & "  Net Pay:  " & txtNetPay.Text)

    End Sub

End Class

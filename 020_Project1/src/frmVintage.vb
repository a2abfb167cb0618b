' A DVD rental counter form. On load it reads tab-separated member and DVD files from the current
' directory into the arrays strMembers and strDVDs and their companions. Each Calc click adds one
' DVD's price to the running total in decTotalCost, recomputes 7% tax and the amount due, and logs
' the item in lstDVDs. Calc refuses to run until txtLateFees holds a value. Picking a type in
' lstTypes fills in the price, and Clear starts a new customer.
Imports System.IO

Friend Class frmVintage
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Default instance handed out by DefInstance. The constructor sets it only when DefInstance is
    ''' building the form or when this class is the entry point's type.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As frmVintage
    ''' <summary>
    ''' True only while the DefInstance getter is constructing, so the constructor knows to register
    ''' itself.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Running total of DVD prices for the current customer. Only Clear resets it.
    ''' </summary>
    Dim decTotalCost As Decimal

    Public Sub New()
        MyBase.New()
        ' Only the first live form registers, so later New calls leave an existing default
        ' untouched.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    ' Any exception raised here is swallowed, which leaves the default unset.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    <STAThread()> Public Shared Sub Main()
        Application.Run(New frmVintage())
    End Sub

    ''' <summary>
    ''' Rebuilds the form when there is none or the previous one was disposed, so callers get a live
    ''' instance.
    ''' </summary>
    Public Shared Property DefInstance() As frmVintage
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmVintage()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmVintage)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    ''' <summary>
    ''' Fields are checked in order (customer, then DVD, then late fees), and each Calc click is
    ''' stopped at the first one that is missing.
    ''' </summary>
    Private Sub btnCalc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalc.Click
        If txtCustName.Text = "" Then 'Is a name entered
            txtCustName.Text = InputBox("Enter customer name and try again.")
        ElseIf txtDVDName.Text = "" Then 'is a DVD entered
            txtDVDName.Text = InputBox("Enter DVD name and try again.")
        Else
            ' CDec throws if the price box is empty or not numeric.
            Dim decPrice As Decimal = CDec(txtDVDPrice.Text)
            Dim decTaxes As Decimal
            Dim decLateFees As Decimal


            'Are the members checked?
            If txtLateFees.Text = "" Then
                MsgBox("Click Check Members button and try again", MsgBoxStyle.Critical, "Membership status not checked")
            Else
                decTotalCost += decPrice
                ' Tax is 7% of the running total, not of this DVD alone. For example, 1.99 + 2.99
                ' = 4.98 gives 0.3486.
                decTaxes = CSng(decTotalCost) * 0.07F
                decLateFees = CDec(txtLateFees.Text)
                ' Continuing the example with a 1.00 late fee: 4.98 + 0.3486 + 1.00 = 6.3286,
                ' which is then shown as currency.
                Dim decAmountDue As Decimal = decTotalCost + decTaxes + decLateFees


                txtLateFees.Text = Format(decLateFees, "currency")
                txtTotalCost.Text = Format(decTotalCost, "currency")
                txtTaxes.Text = Format(decTaxes, "currency")
                txtAmountDue.Text = Format(decAmountDue, "currency")
                ' Reformatting the price first means the list entry on the next line carries the
                ' currency text.
                txtDVDPrice.Text = Format(decPrice, "currency")
                lstDVDs.Items.Add(txtDVDName.Text & " " & txtDVDPrice.Text)


                txtDVDName.Text = ""
                ' With no type selected, choosing the same type again for the next film sets the
                ' price.
                lstTypes.SelectedIndex = -1
                ' Clearing SelectedIndex can raise SelectedIndexChanged, which writes a zero
                ' price, so the box is emptied after it.
                txtDVDPrice.Text = ""
                Dim i As Integer
                ' Assumes optTypes holds at least three buttons.
                For i = 0 To 2
                    optTypes(i).Checked = False
                Next
                txtDVDName.Focus()
            End If
        End If

    End Sub

    Private Sub btnCheck_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCheck.Click
        Dim objForm As New frmMembers

        ' Opened modelessly with this form as owner, so the search box can take focus at once.
        objForm.Show(Me)
        objForm.txtSearch.Focus()
    End Sub

    Private Sub btnClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClear.Click
        txtCustName.Text = ""
        txtDVDName.Text = ""
        lstTypes.SelectedIndex = -1
        txtDVDPrice.Text = ""
        txtTaxes.Text = ""
        txtAmountDue.Text = ""
        txtTotalCost.Text = ""
        ' Zeroing the total keeps the next customer's tax and amount due from including earlier
        ' DVDs.
        decTotalCost = 0
        lstDVDs.Items.Clear()
    End Sub

    Private Sub btnExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnExit.Click
        End
    End Sub

    Private Sub btnFindDVD_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnFindDVD.Click
        Dim objForm As New frmDVDs

        objForm.Show()
    End Sub

    Private Sub btnPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnPrint.Click
        ' Uses the text boxes as the last Calc left them, and each click appends the summary
        ' again.
        lstDVDs.Items.Add("Total DVD price " & txtTotalCost.Text)
        lstDVDs.Items.Add("Taxes " & txtTaxes.Text)
        lstDVDs.Items.Add("Late Fees " & txtLateFees.Text)
        lstDVDs.Items.Add("Total price = " & txtAmountDue.Text)
        lstDVDs.Items.Add("Thanks for your business!")

    End Sub

    Private Sub frmVintage_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim fMembers As StreamReader
        Dim fLoc As String
        Dim strTemp As String
        Dim arrTemp() As String
        Dim chrTab As Char
        Dim fDVDs As StreamReader

        chrTab = Chr(9)
        ' Resolved against the working directory at load time.
        fLoc = CurDir() & "\membersnew.txt"
        fMembers = New StreamReader(fLoc)
        lstDVDs.Items.Add("welcome to Vintage DVDs")


        ' Each line holds name, phone and late fee separated by tabs. A line with fewer than three
        ' fields throws.
        Do Until fMembers.Peek = -1
            strTemp = fMembers.ReadLine
            arrTemp = strTemp.Split(chrTab)
            ' ReDim Preserve grows each array by one while keeping earlier entries. intNumMembers
            ' is both the next index and, after the loop, the count.
            ReDim Preserve strMembers(intNumMembers)
            ReDim Preserve strPhoneNumbers(intNumMembers)
            ReDim Preserve decLateFees(intNumMembers)

            strMembers(intNumMembers) = arrTemp(0)
            strPhoneNumbers(intNumMembers) = arrTemp(1)
            decLateFees(intNumMembers) = CDec(arrTemp(2))
            intNumMembers = intNumMembers + 1
        Loop

        fMembers.Close()
        'read DVDs here
        fLoc = CurDir() & "\DVDs.txt"
        fDVDs = New StreamReader(fLoc)

        ' Each line holds title, price and location. Conversions and indexing fail the same way as
        ' for members.
        Do While fDVDs.Peek <> -1
            ReDim Preserve strDVDs(intNumDVDs)
            ReDim Preserve decDVDPrice(intNumDVDs)
            ReDim Preserve strDVDLoc(intNumDVDs)
            strTemp = fDVDs.ReadLine
            arrTemp = strTemp.Split(chrTab)

            strDVDs(intNumDVDs) = arrTemp(0)
            decDVDPrice(intNumDVDs) = CDec(arrTemp(1))
            strDVDLoc(intNumDVDs) = arrTemp(2)
            intNumDVDs = intNumDVDs + 1
        Loop
        fDVDs.Close()

    End Sub

    Private Sub lstTypes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTypes.SelectedIndexChanged
        Dim strTypeSelected As String
        Dim decPriceofType As Decimal
        strTypeSelected = lstTypes.Text
        ' Any other text, including the empty text after a selection is cleared, leaves the price
        ' at zero.
        Select Case strTypeSelected
            Case "Kids"
                decPriceofType = 0.99D
            Case "Regular"
                decPriceofType = 1.99D
            Case "Classic"
                decPriceofType = 2.99D

        End Select

        txtDVDPrice.Text = Format(decPriceofType, "currency")
    End Sub

End Class

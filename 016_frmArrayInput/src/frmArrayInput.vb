Public Class frmArrayInput

#Region " Variables "

    ''' <summary>
    ''' Upper bound 25 gives 26 slots, indexes 0 to 25; the load grows it to fit the file.
    ''' </summary>
    Private decPrices(25) As Decimal ' Ceates the array
    Private intNumPrices As Integer ' Number of prices read

#End Region

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    <System.STAThread()> _
    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New frmArrayInput)
    End Sub

    Private Sub btnDisplay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDisplay.Click

        ' For Next loop that loops through the array up to the number of prices read.
        ' It displays this amount of items in the array.
        Dim intIndex As Integer
        For intIndex = 0 To intNumPrices - 1
            ' Items are appended, so pressing Display again lists the prices twice until Clear is
            ' used.
            lstPrices.Items.Add(Format(decPrices(intIndex), "currency"))

        Next

    End Sub

    Private Sub frmArrayInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        intNumPrices = 0

        Dim my_path As String
        my_path = CurDir()
        ' File number 5 must match the EOF, Input and FileClose calls below; the path comes from
        ' the current folder.
        FileOpen(5, my_path & "\Prices.txt", OpenMode.Input)

        ' "Do Loop Until" loop that loops until the end of the file. It adds 1 to the integer up top each time.
        ' It reads each price into the array at the index given by the integer.
        Do Until EOF(5)
            ReDim Preserve decPrices(intNumPrices)
            Input(5, decPrices(intNumPrices))
            intNumPrices = intNumPrices + 1

        Loop

        FileClose(5)
        ' Trims the array to the count read, so the For Each loops in the sum and max handlers see
        ' only loaded prices; an empty file leaves a zero-length array.
        ReDim Preserve decPrices(intNumPrices - 1)

    End Sub

    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.Click

        lstPrices.Items.Clear() ' Clears everything inside the listbox only.

    End Sub

    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.Click

        End

    End Sub

    Private Sub btnSumAverage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSumAverage.Click

        ' Creates three variables.
        Dim decSum As Decimal = 0
        Dim decAverage As Decimal
        Dim decPriceElement As Decimal

        ' For Each loop to get sum.
        For Each decPriceElement In decPrices
            decSum += decPriceElement
        Next

        ' If there are data sets in the array then get the average. Else, display message.
        If intNumPrices > 0 Then
            ' Example: prices 1.50, 2.00 and 2.50 give a sum of 6.00 and an average of 2.00.
            decAverage = (decSum) / intNumPrices
        Else
            MsgBox("No values to average!")
            Exit Sub
        End If

        ' Format the numeric value for currency and display the information.
        txtSum.Text = Format(decSum, "currency")
        txtAverage.Text = Format(decAverage, "currency")

    End Sub

    Private Sub btnMaxPrice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMaxPrice.Click

        ' An empty file leaves no price to compare.
        If intNumPrices = 0 Then
            MsgBox("No values to compare!")
            Exit Sub
        End If

        ' Creates two variables.
        Dim decMaxPrice As Decimal = decPrices(0)
        Dim decPriceElement As Decimal

        ' For Each loop to get the max price.
        For Each decPriceElement In decPrices
            ' Starting from element 0 rather than zero keeps the maximum right when every price is
            ' negative.
            If decPriceElement > decMaxPrice Then
                decMaxPrice = decPriceElement
            End If
        Next

        ' Format the numeric value for currency and display the information.
        txtMaxPrice.Text = Format(decMaxPrice, "currency")

    End Sub
End Class

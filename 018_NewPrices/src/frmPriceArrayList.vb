Option Explicit On 
Imports System
Public Class frmPriceArrayList

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
    End Sub

    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New frmPriceArrayList)
    End Sub

    Dim MPriceArray As New ArrayList
    Public Sub LoadData()
        Dim Price As Decimal
        ' Entries are appended to whatever the list already holds, so each call adds the whole
        ' file again. The file path is relative to the current directory.
        FileOpen(1, "Prices.txt", OpenMode.Input)
        ' The file is closed even when an entry is not a number, so Load Array can open it again.
        Try
            Do Until EOF(1)
                Input(1, Price)
                MPriceArray.Add(Price)
            Loop
        Finally
            FileClose(1)
        End Try
    End Sub
    Private Sub frmPriceArrayList_Load _
        (ByVal sender As System.Object, _
         ByVal e As System.EventArgs) _
         Handles MyBase.Load
        LoadData()

    End Sub
    Public Sub DisplayList()
        Dim Price As Decimal
        lstPrices.Items.Clear()
        For Each Price In MPriceArray
            ' Currency formatting follows the current culture's symbol and separators.
            lstPrices.Items.Add(Format(Price, "currency"))
        Next
    End Sub
    Private Sub btnDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplay.Click
        DisplayList()
    End Sub

    Private Sub btnSort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSort.Click
        ' Sorting relies on every element being Decimal; mixing types would throw.
        MPriceArray.Sort()
        DisplayList()
    End Sub

    Private Sub btnReverse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReverse.Click
        MPriceArray.Reverse()
        DisplayList()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Add a Price
        Dim Price As Decimal
        Dim strPrice As String
        ' Cancel, or text that is not a number, adds nothing.
        strPrice = InputBox("Input price to be added.", "Prices")
        If Not IsNumeric(strPrice) Then Exit Sub
        Price = CDec(strPrice)
        ' The list box shows this change only after DisplayList runs.
        MPriceArray.Add(Price)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Delete a Price
        Dim Price As Decimal
        Dim strPrice As String
        ' Cancel, or text that is not a number, deletes nothing.
        strPrice = InputBox("Input price to be deleted.", "Prices")
        If Not IsNumeric(strPrice) Then Exit Sub
        Price = CDec(strPrice)
        If MPriceArray.Contains(Price) Then
            ' Only the first matching entry is removed; duplicates stay.
            MPriceArray.Remove(Price)
        End If
    End Sub

    Private Sub btnClrDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClrDisplay.Click
        lstPrices.Items.Clear()
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        MPriceArray.Clear()
    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        LoadData()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub

End Class

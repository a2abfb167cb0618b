' Loads part identifiers and prices from a comma-separated Parts.txt in the current directory into
' two parallel arrays when the form loads. Its buttons then list every entry, find a part by
' identifier, show the highest price, and show the sum and average. The arrays and the count
' intNumPrices are shared by all handlers, so the Load handler must fill them first. A shared
' field holds the form's default instance, which DefInstance creates on demand and the constructor
' can also claim.
Option Strict Off
Option Explicit On
Friend Class frmMultiple
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Parallel arrays: index i of decPrices is the price of the part at index i of strPartID.
	''' </summary>
	Dim decPrices(25) As Decimal
	Dim intNumPrices As Short
	Dim strPartID(25) As String

	Public Sub New()
		MyBase.New()
		' The first instance becomes the default one only when DefInstance is creating it, or when
		' this form is the entry point's type.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					'For the start-up form, the first instance created is the default instance.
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

	<STAThread()> _
	Public Shared Sub Main()
		System.Windows.Forms.Application.Run(New frmMultiple())
	End Sub

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmMultiple
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmMultiple
		Get
			' A disposed default form is replaced with a fresh one rather than returned.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmMultiple()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmMultiple)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	
	Private Sub btnClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClear.Click
		lstParts.Items.Clear()
	End Sub
	
	Private Sub btnDisplay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDisplay.Click
		Dim decPrice As Decimal
		Dim intIdentifierIndex As Integer = 0
		
		' Walks every element of decPrices and keeps its own counter to read the matching part
		' identifier.
		For	Each decPrice In decPrices
			lstParts.Items.Add(strPartID(intIdentifierIndex) & " " & Format(decPrices(intIdentifierIndex), "currency"))
			intIdentifierIndex = intIdentifierIndex + 1
		Next decPrice
	End Sub
	
	Private Sub btnExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnExit.Click
		End
	End Sub
	
	Private Sub btnFind_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnFind.Click
		Dim intIndex As Integer
		Dim intFoundIndex As Integer
		Dim strSearchPartID As String = InputBox("Input part identifier to find")
		Dim blnIsFound As Boolean = False
		
		For intIndex = 0 To intNumPrices - 1
			' UCase on both sides makes the match case-insensitive, and Exit For keeps the first
			' match.
			If UCase(strSearchPartID) = UCase(strPartID(intIndex)) Then
				blnIsFound = True
				intFoundIndex = intIndex
				Exit For
			End If
		Next intIndex
		If blnIsFound Then
			txtFound.Text = strPartID(intFoundIndex) & " " & Format(decPrices(intFoundIndex), "currency")
		Else
			MsgBox("Part not found", MsgBoxStyle.Exclamation, "Price Search")
		End If
	End Sub
	
	Private Sub btnFindMax_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnFindMax.Click
		Dim decPrice As Decimal
		Dim shtOrderIndex As Short
		Dim decMaximum As Decimal
		Dim shtMaxIndex As Short
		
		' Starts from element 0 with shtMaxIndex at 0, so part 0 is shown if nothing is larger.
		' The strict > keeps the earliest of equal maxima: prices 5, 9, 9 give index 1.
		decMaximum = decPrices(0)
		For	Each decPrice In decPrices
			If decPrice > decMaximum Then
				decMaximum = decPrice
				shtMaxIndex = shtOrderIndex
			End If
			shtOrderIndex = shtOrderIndex + 1
		Next decPrice
		txtMaxPrice.Text = strPartID(shtMaxIndex) & " " & Format(decPrices(shtMaxIndex), "currency")
	End Sub
	
	Private Sub btnSumAverage_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSumAverage.Click
		Dim decSum As Decimal
		Dim decPrice As Decimal
		Dim decAverage As Decimal
		Dim intIndex As Integer
		
		decSum = 0
		For	Each decPrice In decPrices
			decSum = decSum + decPrice
		Next decPrice
		' Guards the division, which would fail when the count is zero; a sum of 30 over 3 prices
		' gives 10.
		If intNumPrices > 0 Then
			decAverage = decSum / intNumPrices
		Else
			MsgBox("No values to average!")
			Exit Sub
		End If
		txtSum.Text = Format(decSum, "currency")
		txtAverage.Text = Format(decAverage, "currency")
	End Sub
	
	Private Sub frmMultiple_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim strLineOfData As String
		Dim strFields() As Object
		Dim objReadFile As System.IO.StreamReader
		Dim strPricesFileName As String
		Dim chrDelim As Char
		
		intNumPrices = 0
		chrDelim = ","
		strPricesFileName = CurDir & "\Parts.txt"
		objReadFile = New System.IO.StreamReader(strPricesFileName)
		' Peek returns -1 at the end of the stream, so each remaining line is read once.
		Do While objReadFile.Peek <> -1
			' Grows both arrays by one slot per line, keeping earlier entries, so they end with
			' exactly intNumPrices elements.
			ReDim Preserve decPrices(intNumPrices)
			ReDim Preserve strPartID(intNumPrices)
			strLineOfData = objReadFile.ReadLine
			strFields = strLineOfData.Split(chrDelim)
			' Field 1 is the price and field 0 the identifier; Option Strict Off lets the text
			' convert to Decimal implicitly.
			decPrices(intNumPrices) = strFields(1)
			strPartID(intNumPrices) = strFields(0)
			intNumPrices = intNumPrices + 1
		Loop 
		objReadFile.Close()
	End Sub
End Class

' Reads a 3-by-4 grid of decimal revenues from a text file when the form loads, then on button
' clicks totals it per product or per region and lists the sums. The load handler fills the array
' product by product, so the file must hold all four regions for product 0, then for product 1,
' then for product 2. Both summing handlers only read the array and clear the list first.
Option Strict Off
Option Explicit On

Friend Class frmRevenue
	Inherits System.Windows.Forms.Form
	
'===============================================================
' frmRevenue      Chapter 10, Programming Problem 4     Revenue
'
' This program reads in revenues for three products in
' each of four regions, sums by product and region, and displays
' the sums
'================================================================
	
Dim decRevenue (2, 3) As Decimal

#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As frmRevenue
    Private Shared m_InitializingDefInstance As Boolean

    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New frmRevenue())
    End Sub

    Public Sub New()
        MyBase.New()
        ' The first instance becomes the shared default only when DefInstance is creating it or
        ' when this form's type holds the program's entry point; any exception from that check is
        ' ignored.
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

    Public Shared Property DefInstance() As frmRevenue
        Get
            ' A missing or disposed instance is replaced, and the flag makes the constructor
            ' register the new one.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmRevenue
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmRevenue)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region
	
	''' <summary>
	''' End stops the whole application, not just this form.
	''' </summary>
	Private Sub btnExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnExit.Click
		End
	End Sub
	
	Private Sub btnProducts_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnProducts.Click
		Dim decSum As Decimal
		Dim intProduct As Integer
		Dim intRegion As Integer
		
		lstSums.Items.Clear()
		lstSums.Items.Add("Sum by Product")
		For intProduct = 0 To 2
			decSum = 0
			For intRegion = 0 To 3
				decSum = decSum + decRevenue(intProduct, intRegion)
			Next intRegion
            ' Str pads non-negative numbers with a leading space, so product 0 with regions 100,
            ' 200, 300 and 400 shows as " 0 $1,000.00" under US culture.
            lstSums.Items.Add(Str(intProduct) & " " & Format(decSum, "currency"))
		Next intProduct
	End Sub
	
	Private Sub btnRegion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnRegion.Click
		Dim decSum As Decimal
		Dim intProduct As Integer
		Dim intRegion As Integer
		
		lstSums.Items.Clear()
		lstSums.Items.Add("Sum by Region")
		For intRegion = 0 To 3
			decSum = 0
			For intProduct = 0 To 2
				decSum = decSum + decRevenue(intProduct, intRegion)
			Next intProduct
            lstSums.Items.Add(Str(intRegion) & " " & Format(decSum, "currency"))
		Next intRegion
	End Sub
	
	Private Sub frmRevenue_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim intProduct As Integer
		Dim intRegion As Integer
		
		' The path uses the current working directory.
		FileOpen(10, CurDir & "\revenue.txt", OpenMode.Input)
		For intProduct = 0 To 2
			For intRegion = 0 To 3
				' Each Input call takes the next delimited value, twelve in all.
				Input(10, decRevenue(intProduct, intRegion))
			Next intRegion
		Next intProduct
		FileClose(10)
	End Sub
End Class

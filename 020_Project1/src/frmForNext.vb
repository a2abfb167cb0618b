' Sums a user-chosen count of whole numbers typed one at a time into input boxes, then lists each
' value and the total. A shared default instance is kept: the DefInstance getter builds a new form
' when none exists or the last one was disposed. The constructor stores itself as that default
' during such a build, or when its type is the start-up form. Main runs the message loop on a new
' form.
Partial Friend Class frmForNext
#Region "Windows Form Designer generated code "
	Public Sub New() 
		MyBase.New()
		' Only the first instance registers itself; later instances leave the stored default
		' unchanged.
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
	'UPGRADE_INFO (#0BAF1CF8-7F4D-471D-B0BC-9D9FE819D51B)
	Private Shared m_vb6FormDefInstance As frmForNext
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmForNext
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag tells the constructor to store this new form as the default.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmForNext
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	
	<STAThread()> Public Shared Sub Main()
		System.Windows.Forms.Application.Run(New frmForNext)
	End Sub

    Private Sub cmdCalc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalc.Click
        Dim i As Integer
        Dim MaxNum As Integer
        Dim Sum As Long
        Dim Num As Long
        Dim strValue As String

        Sum = 0
        If Not IsNumeric(txtNumValues.Text) Then
            MsgBox("Please enter number of values to be summed")
            Exit Sub
        End If

        ' A count of zero or less runs no iterations, so the sum shown is 0.
        MaxNum = CInt(txtNumValues.Text)
        For i = 1 To MaxNum
            strValue = InputBox("Enter next value")
            ' Cancel, or text that is not a number, ends the entry: the values given are summed.
            If Not IsNumeric(strValue) Then Exit For
            ' CLng rounds a fractional entry, so 3.5 is added and listed as 4.
            Num = CLng(strValue)
            Sum = Sum + Num
            lstEntries.Items.Add(CStr(Num))
        Next i
        txtSum.Text = CStr(Sum)
        ' Str puts a leading space before a non-negative value, so a total of 12 reads "Sum is
        ' 12".
        lstEntries.Items.Add("Sum is " & Str(Sum))
    End Sub

    Private Sub cmdClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClear.Click
        txtNumValues.Text = ""
        txtSum.Text = ""
        lstEntries.Items.Clear()
        txtNumValues.Focus()
    End Sub

    ''' <summary>
    ''' End stops the whole application at once.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnExit.Click
        End
    End Sub

    Private Sub cmdPrint_Click()

    End Sub

    Private Sub frmForNext_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

    End Sub
End Class

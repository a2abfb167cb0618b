Partial Friend Class frmEventDriven
	Inherits System.Windows.Forms.Form
	
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmEventDriven
	Private Shared m_InitializingDefInstance As Boolean
	<STAThread()> Public Shared Sub Main()
		Application.Run(New frmEventDriven)
	End Sub	
	Public Shared Property DefInstance() As frmEventDriven
		Get
			' A closed and disposed default form is replaced by a new one on next access.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' While set, the constructor records the new form as the default instance.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmEventDriven
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
#Region "Windows Form Designer support code "
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' Any error reading the entry point is swallowed, leaving no default instance set.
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
#End Region 
	''' <summary>
	''' Running totals, reset to zero only by Clear.
	''' </summary>
	Private intSum As Long
	Private intNumValues As Integer
	''' <summary>
	''' Empty text, or text that is not a number, is refused with a message. Values and their sum
	''' are kept as Long.
	''' </summary>
	Private Sub btnCalc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalc.Click
		
		Dim intValue As Long

		'Ensure the user has entered a value to calculate
		If Not IsNumeric(txtTheValue.Text) Then
			MsgBox("You should enter a value.")
			txtTheValue.Focus()
			Exit Sub
		End If

		'Collect the number from the user interface
		intValue = CLng(txtTheValue.Text)

		'Sum the values in a variable.
		intSum = intSum + intValue

		'Count the number of values.
		intNumValues = intNumValues + 1

		'Redisplay the count and the sum
		txtSum.Text = Str(intSum)
		' Str adds a leading space for non-negative numbers, so 5 shows as " 5" and -5 as "-5".
		txtNumValues.Text = Str(intNumValues)
		lstEntries.Items.Add(Str(intValue))

		'Focus the cursor in the value text box, and clear out its contents.
		txtTheValue.Text = ""

		'Again place the focus in the value text box.
		txtTheValue.Focus()
	End Sub
	Private Sub btnClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClear.Click
		
		'Clear out the display
		txtTheValue.Text = ""
		txtSum.Text = ""
		txtNumValues.Text = ""

		'Clear out the variables
		intSum = 0
		intNumValues = 0

		'Clear the list box
		lstEntries.Items.Clear()

		'Make sure the cursor is waiting for user input
		txtTheValue.Focus()
	End Sub
	Private Sub btnExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnExit.Click
		
		End
	End Sub
End Class

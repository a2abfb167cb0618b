''' <summary>
''' Keeps one shared default form, created on demand by DefInstance or taken from the first instance
''' when this form is the entry point, and its back button only hides it so that instance can be
''' reused.
''' </summary>
Friend Class frmStudentList
	Inherits System.Windows.Forms.Form
	
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			' True only while DefInstance's getter builds the form, so that new form registers
			' itself as the default.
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
	
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmStudentList
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmStudentList
		Get
			' A disposed default, such as a closed form, is replaced with a fresh one.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmStudentList()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmStudentList)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	
	Private Sub btnBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnBack.Click
		
		' Hiding rather than closing keeps the form undisposed, so DefInstance returns this same
		' instance later.
		Me.Hide()
	End Sub
End Class

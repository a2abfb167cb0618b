Option Strict Off
Option Explicit On
Friend Class frmMembers
	Inherits System.Windows.Forms.Form

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmMembers
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmMembers
		Get
			' A closed form is disposed, so the next access builds a new instance instead of
			' returning the unusable one.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' This flag makes the constructor store itself as the default instance.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmMembers()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmMembers)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	
	Private Sub cmdBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnBack.Click
		'Back button goes back to main vintage menu form
		frmMembers.DefInstance.Hide()
		frmVintage.DefInstance.Show()
	End Sub
	
	Private Sub frmMembers_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		
	End Sub
End Class

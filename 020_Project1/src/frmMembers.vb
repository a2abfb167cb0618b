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
		Me.Close()
	End Sub
	
	Private Sub btnSearch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSearch.Click
		'Lists the members whose name holds the search text, whatever its case
		Dim intFound As Short
		Dim i As Short
		
		lstMembers.Items.Clear()
		For i = 0 To intNumMembers - 1
			If InStr(UCase(strMembers(i)), UCase(txtSearch.Text)) > 0 Then
				intFound = intFound + 1
				lstMembers.Items.Add(strMembers(i))
			End If
		Next 
		
		If intFound = 0 Then
			MsgBox("No matching members found! Try again.")
		End If
	End Sub
	
	Private Sub lstMembers_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstMembers.SelectedIndexChanged
		'The chosen member's late fee goes to the counter that opened this form
		Dim i As Short
		
		For i = 0 To intNumMembers - 1
			If lstMembers.Text = strMembers(i) Then
				CType(Owner, frmVintage).txtLateFees.Text = Format(decLateFees(i), "currency")
				Exit For
			End If
		Next 
	End Sub
	
	Private Sub btnAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnAdd.Click
		'frmDialog asks for the name and phone number; a new member owes no late fee
		Dim objDialog As New frmDialog
		
		If objDialog.ShowDialog() = DialogResult.OK Then
			ReDim Preserve strMembers(intNumMembers)
			ReDim Preserve strPhoneNumbers(intNumMembers)
			ReDim Preserve decLateFees(intNumMembers)
			strMembers(intNumMembers) = objDialog.txtNameInput.Text
			strPhoneNumbers(intNumMembers) = objDialog.txtPhNumInput.Text
			intNumMembers = intNumMembers + 1
		End If
	End Sub
	
	Private Sub frmMembers_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		
	End Sub
End Class

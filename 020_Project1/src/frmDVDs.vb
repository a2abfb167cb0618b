Option Strict Off
Option Explicit On
Imports System.Windows.Forms
Friend Class frmDVDs
	Inherits System.Windows.Forms.Form
	
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmDVDs
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmDVDs
		Get
			' A disposed form is replaced; the flag makes the constructor register the new form as
			' default.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmDVDs()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmDVDs)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	
	Private Sub btnBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnBack.Click
		'After Back is pressed, the search box will be
		'cleared and the result list will be emptied
		
		txtSearch.Text = ""
		lstDVDs.Items.Clear()
		' Closes the window that frmVintage showed.
		Me.Close()
	End Sub
	
	
	Private Sub btnSearch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSearch.Click
		'This sub searches for DVDs in the list.  First, it clears
		'the result list.  Then it puts the searching bit into capitals
		'so that the search is not case sensitive.
		'Then for all the numbers of DVDs, it checks if the search exists
		'anywhere in the DVD title.  If it does exist, one is added to the
		'found results counter and the DVD title is added to the results list
		'If the counter is still at zero after all the DVDs have been searched
		'there must be no results and an error message is displayed.
		
		Dim intFound As Short
		Dim i As Short
		Dim strSearchTerm As String
		
		strSearchTerm = txtSearch.Text
		
		lstDVDs.Items.Clear()
		lstDVDs.Items.Add("DVD Name")
		
		For i = 0 To intNumDVDs - 1
			' InStr gives 0 when absent, and UCase on both sides makes matching ignore case. An
			' empty search term matches every title.
			If InStr(UCase(strDVDs(i)), UCase(strSearchTerm)) > 0 Then
				intFound = intFound + 1
				lstDVDs.Items.Add((strDVDs(i)))
			End If
		Next 
		
		If intFound = 0 Then
			MsgBox("No matching DVDs found! Try again.")
		ElseIf intFound <= 5 Then 
			' Str pads a positive number with a leading space, so 3 matches give " 3 DVDs found".
			lstDVDs.Items.Add((Str(intFound) & " DVDs found"))
		Else
			' Over five matches also clears the header line, leaving the list blank.
			lstDVDs.Items.Clear()
			MsgBox("Too many matching DVDs")
		End If
	End Sub
	
	Private Sub lstDVDs_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstDVDs.SelectedIndexChanged
		'When a DVD is slected, full information will be given.
		'It will display the title of the DVD, this is put into
		'a string.  The listbox is then cleared and all the DVDs
		'are compared to the title.  Once a match is made, all the
		'information including pricing is added to the listbox
		'This displays full information but once a DVD is selected.
		
		Dim i As Short
		Dim strName As String
		
		' Read the selected text before Clear removes the selection.
		strName = lstDVDs.Text
		
		lstDVDs.Items.Clear()
		
		For i = 0 To intNumDVDs - 1
			' Only an exact, case-sensitive title matches; the first one is shown.
			If strName = strDVDs(i) Then
				lstDVDs.Items.Add(strName & " " & Format(decDVDPrice(i), "currency") & " " & strDVDLoc(i))
				Exit For
			End If
		Next 
	End Sub
	
	
	
	Private Sub frmDVDs_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		
	End Sub
	Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
		
	End Sub
End Class

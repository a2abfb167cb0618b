''' <summary>
''' Reads whole numbers from a user-named text file, sums and counts them, and shows them in a list
''' and two text boxes. Calc opens the file on handle 10, reads until end of file, then closes the
''' handle. Clear empties the boxes and list, and Print copies every list line to debug output. The
''' shared default-instance fields let the start-up form, or one built through DefInstance, serve as
''' the single shared form.
''' </summary>
Friend Class frmUntilLoop
	Inherits System.Windows.Forms.Form

    <System.STAThread()> Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New frmUntilLoop())
    End Sub

    Private Sub btnCalc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalc.Click
        Dim NumValues, Entry, Count As Integer
        ' Sum is a Long, so a total past the Integer range still fits even though each entry is an
        ' Integer.
        Dim Sum As Long
        Dim DataFilename As String


        DataFilename = InputBox("Input filename for data file")
        ' Opened before the Try, so an open failure never reaches the FileClose in Finally.
        FileOpen(10, DataFilename, OpenMode.Input)
        ' The file is closed even when an entry is not a number, so the next Calc can open it.
        Try
            ' Batch processing
            Sum = 0 : Count = 0
            ' EOF is tested before each read, so an empty file shows a count of 0 and a sum of 0.
            Do While Not EOF(10)
                Input(10, Entry)
                Sum = Sum + Entry
                Count = Count + 1
                lstEntries.Items.Add(CStr(Entry))
            Loop

            ' Display result
            txtNumValues.Text = CStr(Count)
            txtSum.Text = CStr(Sum)
            ' The result line goes into the list too, so Print outputs it after the entries.
            lstEntries.Items.Add("Sum is " & Sum)
        Finally
            FileClose(10)
        End Try
    End Sub

    Private Sub btnClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClear.Click
        txtNumValues.Text = ""
        txtSum.Text = ""
        lstEntries.Items.Clear()
    End Sub

    Private Sub btnExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnExit.Click
        End
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim I As Integer
        For I = 0 To lstEntries.Items.Count - 1
            Debug.WriteLine(lstEntries.Items.Item(I))
        Next

    End Sub

    Private Sub frmUntilLoop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		' Only the first instance is kept as the default; later constructions leave it unchanged.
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
	Private Shared m_vb6FormDefInstance As frmUntilLoop
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmUntilLoop
		Get
			' A disposed default form is replaced, so DefInstance never returns a closed form.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag makes the constructor adopt this new form as the default.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmUntilLoop
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmUntilLoop)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
End Class

' Converts a numeric average and an absence count into a letter grade. Two scroll bars copy their
' values into the average and absences text boxes, which can also be typed into. The Letter Grade
' button checks both boxes, then picks the first grade band whose minimum average and maximum
' absences are both met. Shared fields keep a default instance of the form, and Main starts the
' application.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Friend Class frmLetterGrd
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		' The first instance becomes the default if DefInstance is building it, or if it is the
		' entry-point form, as when Main creates it.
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
    Private Shared m_vb6FormDefInstance As frmLetterGrd
    Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmLetterGrd
		Get
			' A missing or disposed default is replaced, and the flag makes the constructor adopt
			' the new form.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmLetterGrd
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmLetterGrd)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	
    ' Write the procedure for the Exit Button in this form
    Private Sub btnExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnExit.Click

        End
		
	End Sub

    ' Write the code for the Letter Grade button in this form

    Private Sub btnLetter_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnLetter.Click
        ' Or evaluates both tests, and either box failing IsNumeric stops grading.
        If Not IsNumeric(txtAverage.Text) Or Not IsNumeric(txtAbsences.Text) Then
            MsgBox("Please enter the average and the absences.")
            Exit Sub
        End If
        ' CInt rounds fractional input, so 89.5 becomes 90.
        Dim AveStd As Integer = CInt(txtAverage.Text)
        Dim AbsStd As Integer = CInt(txtAbsences.Text)


        Dim LetterGrade As String

        ' Both limits must hold within a band, so 95 with 6 absences fails A and B and gets C.
        If AveStd >= 90 And AbsStd <= 3 Then
            LetterGrade = "A"
        ElseIf AveStd >= 80 And AbsStd <= 5 Then
            LetterGrade = "B"
        ElseIf AveStd >= 70 And AbsStd <= 7 Then
            LetterGrade = "C"
        ElseIf AveStd >= 60 And AbsStd <= 9 Then
            LetterGrade = "D"
        Else
            LetterGrade = "F"
        End If

        txtLetter.Text = LetterGrade


    End Sub

    Private Sub vsbAbsences_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbAbsences.Scroll

        ' Str puts a leading space before non-negative values, and IsNumeric still accepts that.
        txtAbsences.Text = Str(vsbAbsences.Value)
    End Sub

    Private Sub vsbAverage_Scroll_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbAverage.Scroll

        txtAverage.Text = Str(vsbAverage.Value)
    End Sub

    Private Sub frmLetterGrd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New frmLetterGrd)
    End Sub

End Class

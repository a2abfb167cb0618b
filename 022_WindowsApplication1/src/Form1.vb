' Serves as a launcher window whose buttons each open one other form of the program, and one
' button ends the program. Every open handler creates a new form instance and shows it modelessly
' with Show, so this window stays usable and repeated clicks open separate copies. No state is
' shared between the handlers.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first, because it creates the WithEvents buttons that the
    ''' Handles clauses below are wired to.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' The form instance is only referenced locally, and once shown it stays open on its own after
    ''' this handler returns.
    ''' </summary>
    Private Sub ouvrircalib_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ouvrircalib.Click
        Dim frm As Form2 = New Form2
        frm.Show()
    End Sub

    Private Sub ouvrircom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ouvrircom.Click
        Dim frm As Form4 = New Form4
        frm.Show()
    End Sub


    Private Sub ouvrirdetcom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ouvrirdetcom.Click
        Dim frm As Form5 = New Form5
        frm.Show()
    End Sub

    Private Sub ouvrirprod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ouvrirprod.Click
        Dim frm As Form6 = New Form6
        frm.Show()
    End Sub
    Private Sub ouvrirven_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ouvrirven.Click
        Dim frm As Form8 = New Form8
        frm.Show()
    End Sub

    Private Sub ouvrirclient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ouvrirclient.Click
        Dim frm As Form3 = New Form3
        frm.Show()
    End Sub

    Private Sub ouvrirprodcal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ouvrirprodcal.Click
        Dim frm As Form7 = New Form7
        frm.Show()
    End Sub

    ''' <summary>
    ''' End stops the whole process at once, closing every open window without raising their
    ''' FormClosing or FormClosed events.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        End
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim frm As Form9 = New Form9
        frm.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim frm As Form10 = New Form10
        frm.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim frm As Form11 = New Form11
        frm.Show()
    End Sub

    ''' <summary>
    ''' Follows the same open-a-new-copy pattern as the other handlers.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim frm As Form12 = New Form12
        frm.Show()
    End Sub
End Class

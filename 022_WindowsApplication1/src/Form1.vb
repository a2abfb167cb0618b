Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles clauses only fire once InitializeComponent has assigned the WithEvents buttons.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Each click makes a new instance shown modelessly, so repeated clicks open several
    ''' independent windows and the menu stays usable.
    ''' </summary>
    Private Sub ouvrircalib_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ouvrircalib.Click
        Dim ouvrircalib As Form2 = New Form2
        ouvrircalib.Show()
    End Sub

    Private Sub ouvrircom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ouvrircom.Click
        Dim ouvrircom As Form4 = New Form4
        ouvrircom.Show()
    End Sub


    Private Sub ouvrirdetcom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ouvrirdetcom.Click
        Dim ouvrirdetcom As Form5 = New Form5
        ouvrirdetcom.Show()
    End Sub

    Private Sub ouvrirprod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ouvrirprod.Click
        Dim ouvrirprod As Form6 = New Form6
        ouvrirprod.Show()
    End Sub
    Private Sub ouvrirven_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ouvrirven.Click
        Dim ouvrirven As Form8 = New Form8
        ouvrirven.Show()
    End Sub

    Private Sub ouvrirclient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ouvrirclient.Click
        Dim ouvrirclient As Form3 = New Form3
        ouvrirclient.Show()
    End Sub

    Private Sub ouvrirprodcal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ouvrirprodcal.Click
        Dim ouvrirprodcal As Form7 = New Form7
        ouvrirprodcal.Show()
    End Sub

    ''' <summary>
    ''' End stops the process at once, so other open windows get no FormClosing or FormClosed events
    ''' and no Finally blocks run.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        End
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Inside this handler the local Form9 variable hides the Button1 field, so Button1 here
        ' never refers to the button.
        Dim Button1 As Form9 = New Form9
        Button1.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Button2 As Form10 = New Form10
        Button2.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim Button3 As Form11 = New Form11
        Button3.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim Button4 As Form12 = New Form12
        Button4.Show()
    End Sub
End Class

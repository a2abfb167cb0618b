Partial Public Class frmCollate

    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New frmCollate())
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub frmCollate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim intIndex As Integer
        For intIndex = 0 To 255
            ' Codes 128 to 255 map through the current ANSI code page; output appears only in
            ' debug builds.
            Debug.WriteLine(Chr(intIndex))
        Next
    End Sub
End Class

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    <System.STAThread()> Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Form1)
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadData()

    End Sub

    ''' <summary>
    ''' Clearing first replaces rows instead of merging them, discarding unsaved edits. Rows(1) is
    ''' the second row, shown and renamed only when there is one. Writing "Ben" marks that row
    ''' modified, so the next save sends it.
    ''' </summary>
    Private Sub loadData()
        Dim i As Integer
        Dim dt As DataSet1.EmployésDataTable

        'Vider le DataSet
        DataSet11.Clear()

        'Charger le DataSet
        OleDbDataAdapter1.Fill(DataSet11)

        'Référence à la table Employés utilisée pour remplir le DataGrid
        dt = DataSet11.Employés

        'Retourne le no de lignes du DataTable
        i = dt.Count

        'Afficher no. de lignes dans la zone de texte
        TextBoxNombre.Text = Str(i)

        If i > 1 Then
            'Afficher une info. d'une table dans la zone de texte
            TextBoxNom.Text = dt.Rows(1).Item(2)

            'Remplacer qq info. dans la table
            dt.Rows(1).Item(2) = "Ben"
        End If

    End Sub


    Private Sub ButtonCharger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCharger.Click
        loadData()
    End Sub


    Private Sub ButtonSauvegarder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSauvegarder.Click
        ' Update errors, such as a row changed in the database since loading, appear in a message
        ' box instead of ending the program.
        On Error GoTo MyErrorHandler

        'sauv. le DataSet
        OleDbDataAdapter1.Update(Me.DataSet11)

can_exit:
        Exit Sub

MyErrorHandler:
        'Endroit où on traite une erreur d'O-R
        MsgBox(Err.Description)
        GoTo can_exit

    End Sub
End Class

''' <summary>
''' A window that shows, when it loads, one table or query of entreprise.mdb in a grid: the
''' windows that Form1's buttons open (Form2 to Form12) are each one of these.
''' </summary>
Public Class TableForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Data Source is a bare file name, so the file that opens depends on the process's current
    ''' folder when the form loads, not on where the program file is.
    ''' </summary>
    Friend WithEvents OleDbConnection1 As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=entreprise.mdb")
    Friend WithEvents OleDbDataAdapter1 As New System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DataGridView1 As New System.Windows.Forms.DataGridView

    Public Sub New(ByVal title As String, ByVal tableOrQuery As String)
        MyBase.New()
        ' The name is wrapped in brackets so that names with spaces or accents still form one
        ' identifier; for example, "détails commande" gives SELECT * FROM [détails commande].
        ' Saved queries are read the same way as tables.
        Me.OleDbDataAdapter1.SelectCommand = New System.Data.OleDb.OleDbCommand("SELECT * FROM [" & tableOrQuery & "]", Me.OleDbConnection1)
        ' The adapter gets only a select command, so edits could never be written back; the grid
        ' is set read-only with no new-row line to match.
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.ReadOnly = True
        Me.ClientSize = New System.Drawing.Size(600, 250)
        Me.Controls.Add(Me.DataGridView1)
        Me.Text = title
    End Sub

    Private Sub TableForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim table As New DataTable
        ' Fill opens the closed connection and closes it again when done, so the connection is
        ' never left open between loads. If the file or the table is missing, the exception comes
        ' out of the Load handler.
        OleDbDataAdapter1.Fill(table)
        ' The columns come from whatever the query returns, so no column setup in the designer is
        ' needed.
        DataGridView1.DataSource = table
    End Sub
End Class

''' <summary>
''' Each subclass only fixes a window title and the table or query name; all loading and display
''' happen in TableForm.
''' </summary>
Public Class Form2
    Inherits TableForm
    Public Sub New()
        MyBase.New("Ouvrir table calibration", "calibration")
    End Sub
End Class

Public Class Form3
    Inherits TableForm
    Public Sub New()
        MyBase.New("Ouvrir table clients", "clients")
    End Sub
End Class

Public Class Form4
    Inherits TableForm
    Public Sub New()
        MyBase.New("Ouvrir table commandes", "commandes")
    End Sub
End Class

Public Class Form5
    Inherits TableForm
    Public Sub New()
        MyBase.New("Ouvrir table détails commande", "détails commande")
    End Sub
End Class

Public Class Form6
    Inherits TableForm
    Public Sub New()
        MyBase.New("Ouvrir table produits", "produits")
    End Sub
End Class

Public Class Form7
    Inherits TableForm
    Public Sub New()
        MyBase.New("Ouvrir table produit calibrés", "produits calibrés")
    End Sub
End Class

Public Class Form8
    Inherits TableForm
    Public Sub New()
        MyBase.New("Ouvrir table vendeurs", "vendeurs")
    End Sub
End Class

Public Class Form9
    Inherits TableForm
    Public Sub New()
        MyBase.New("Commandes des clients", "Commandes des clients")
    End Sub
End Class

Public Class Form10
    Inherits TableForm
    Public Sub New()
        MyBase.New("Profits selon les commandes", "Profits selon les commandes")
    End Sub
End Class

Public Class Form11
    Inherits TableForm
    Public Sub New()
        MyBase.New("Prix coûtant des commandes détaillées", "Prix coûtant des commandes détaillées")
    End Sub
End Class

Public Class Form12
    Inherits TableForm
    Public Sub New()
        MyBase.New("Coût unitaire de chaque produit calibré", "Coût unitaire de chaque produit calibré")
    End Sub
End Class

''' <summary>
''' The three calculation queries of TP2.mdb, opened by Form1's menu (Fichier > Calculs): surfaces
''' of the ordinary boxes and of the boxes with a door, and the time of each ordinary lot.
''' </summary>
Public Class Form2
    Inherits System.Windows.Forms.Form

#Region " Code généré par le Concepteur Windows Form "

    ''' <summary>
    ''' Builds the controls only; all three grids stay empty until the Load handler fills their
    ''' datasets.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()
    End Sub

    'La méthode substituée Dispose du formulaire pour nettoyer la liste des composants.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose call, when disposing is True, and
        ' not during finalization.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requis par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Each grid has its own command, adapter and dataset, and all three share OleDbConnection1.
    ''' Each adapter maps its result to a table name that must match its grid's DataMember, or that
    ''' grid shows no rows.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DataSet91 As TP2.DataSet9
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DataSet101 As TP2.DataSet10
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DataSet131 As TP2.DataSet13
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.DataSet91 = New TP2.DataSet9
        Me.Label2 = New System.Windows.Forms.Label
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter
        Me.DataSet101 = New TP2.DataSet10
        Me.Label3 = New System.Windows.Forms.Label
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter3 = New System.Data.OleDb.OleDbDataAdapter
        Me.DataSet131 = New TP2.DataSet13
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet131, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Surface des caisses ordinaires"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.DataMember = "Calcul surface caisses ordinaires"
        Me.DataGridView1.DataSource = Me.DataSet91
        Me.DataGridView1.Location = New System.Drawing.Point(8, 28)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(864, 156)
        Me.DataGridView1.TabIndex = 1
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT [Facteur de correction], [Hauteur], [Longueur], [Numéro du meuble], [Profondeur], [SurfaceExt (m2)] FROM [Calcul surface caisses ordinaires]"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Calcul surface caisses ordinaires", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Facteur de correction", "Facteur de correction"), New System.Data.Common.DataColumnMapping("Hauteur", "Hauteur"), New System.Data.Common.DataColumnMapping("Longueur", "Longueur"), New System.Data.Common.DataColumnMapping("Numéro du meuble", "Numéro du meuble"), New System.Data.Common.DataColumnMapping("Profondeur", "Profondeur"), New System.Data.Common.DataColumnMapping("SurfaceExt (m2)", "SurfaceExt (m2)")})})
        '
        'DataSet91
        '
        Me.DataSet91.DataSetName = "DataSet9"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 192)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Surfaces des caisses à porte"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.DataMember = "Calcul surfaces caisses à porte"
        Me.DataGridView2.DataSource = Me.DataSet101
        Me.DataGridView2.Location = New System.Drawing.Point(8, 212)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.Size = New System.Drawing.Size(864, 156)
        Me.DataGridView2.TabIndex = 3
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT [Facteur de correction], [Hauteur], [Hauteur de la porte], [Longueur], [Longueur de la porte], [Longueur des tablettes], [Nombre de surfaces finies], [Numéro du meuble], [Profondeur], [Profondeur des tablettes], [SurfaceExt (m2)], [SurfaceInt (m2)] FROM [Calcul surfaces caisses à porte]"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        '
        'OleDbDataAdapter2
        '
        Me.OleDbDataAdapter2.SelectCommand = Me.OleDbSelectCommand2
        Me.OleDbDataAdapter2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Calcul surfaces caisses à porte", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Facteur de correction", "Facteur de correction"), New System.Data.Common.DataColumnMapping("Hauteur", "Hauteur"), New System.Data.Common.DataColumnMapping("Hauteur de la porte", "Hauteur de la porte"), New System.Data.Common.DataColumnMapping("Longueur", "Longueur"), New System.Data.Common.DataColumnMapping("Longueur de la porte", "Longueur de la porte"), New System.Data.Common.DataColumnMapping("Longueur des tablettes", "Longueur des tablettes"), New System.Data.Common.DataColumnMapping("Nombre de surfaces finies", "Nombre de surfaces finies"), New System.Data.Common.DataColumnMapping("Numéro du meuble", "Numéro du meuble"), New System.Data.Common.DataColumnMapping("Profondeur", "Profondeur"), New System.Data.Common.DataColumnMapping("Profondeur des tablettes", "Profondeur des tablettes"), New System.Data.Common.DataColumnMapping("SurfaceExt (m2)", "SurfaceExt (m2)"), New System.Data.Common.DataColumnMapping("SurfaceInt (m2)", "SurfaceInt (m2)")})})
        '
        'DataSet101
        '
        Me.DataSet101.DataSetName = "DataSet10"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 376)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Temps des lots ordinaires"
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.DataMember = "Calcul temps lot ordinaire"
        Me.DataGridView3.DataSource = Me.DataSet131
        Me.DataGridView3.Location = New System.Drawing.Point(8, 396)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.Size = New System.Drawing.Size(864, 156)
        Me.DataGridView3.TabIndex = 5
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT [Numéro de lot], [SommeDeTemps total] FROM [Calcul temps lot ordinaire]"
        Me.OleDbSelectCommand3.Connection = Me.OleDbConnection1
        '
        'OleDbDataAdapter3
        '
        Me.OleDbDataAdapter3.SelectCommand = Me.OleDbSelectCommand3
        Me.OleDbDataAdapter3.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Calcul temps lot ordinaire", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Numéro de lot", "Numéro de lot"), New System.Data.Common.DataColumnMapping("SommeDeTemps total", "SommeDeTemps total")})})
        '
        'DataSet131
        '
        Me.DataSet131.DataSetName = "DataSet13"
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=TP2.mdb"
        '
        'Form2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(880, 560)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.Label3)
        Me.Name = "Form2"
        Me.Text = "Calculs"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet131, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

    ''' <summary>
    ''' Fill opens and closes the connection itself for each call. The three queries run in order,
    ''' and a missing TP2.mdb makes the first call throw.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OleDbDataAdapter1.Fill(DataSet91)
        OleDbDataAdapter2.Fill(DataSet101)
        OleDbDataAdapter3.Fill(DataSet131)
    End Sub

    ' Form1 s'est caché en ouvrant ce formulaire : il réapparaît quand celui-ci se ferme.
    Private Sub Form2_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Shows every other open form, not only the Form1 that was hidden.
        For Each f As Form In Application.OpenForms
            If Not f Is Me Then f.Show()
        Next
    End Sub
End Class

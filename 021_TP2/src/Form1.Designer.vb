Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtNum = New System.Windows.Forms.TextBox
        Me.txtNom = New System.Windows.Forms.TextBox
        Me.txtLon = New System.Windows.Forms.TextBox
        Me.txtProf = New System.Windows.Forms.TextBox
        Me.txtHaut = New System.Windows.Forms.TextBox
        Me.txtFac = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.label8 = New System.Windows.Forms.Label
        Me.txtNumEnr = New System.Windows.Forms.TextBox
        Me.txtNomEnr = New System.Windows.Forms.TextBox
        Me.butG = New System.Windows.Forms.Button
        Me.butD = New System.Windows.Forms.Button
        Me.butAjouter = New System.Windows.Forms.Button
        Me.butModifier = New System.Windows.Forms.Button
        Me.butEffacer = New System.Windows.Forms.Button
        Me.butSauver = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.txtNum2 = New System.Windows.Forms.TextBox
        Me.txtNom2 = New System.Windows.Forms.TextBox
        Me.txtPor2 = New System.Windows.Forms.TextBox
        Me.txtLon2 = New System.Windows.Forms.TextBox
        Me.txtProf2 = New System.Windows.Forms.TextBox
        Me.txtHaut2 = New System.Windows.Forms.TextBox
        Me.txtFac2 = New System.Windows.Forms.TextBox
        Me.txtHautP2 = New System.Windows.Forms.TextBox
        Me.txtLonP2 = New System.Windows.Forms.TextBox
        Me.txtNbS2 = New System.Windows.Forms.TextBox
        Me.txtLonT2 = New System.Windows.Forms.TextBox
        Me.txtProfT2 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtNumEnr2 = New System.Windows.Forms.TextBox
        Me.txtNomEnr2 = New System.Windows.Forms.TextBox
        Me.butG2 = New System.Windows.Forms.Button
        Me.butD2 = New System.Windows.Forms.Button
        Me.butAjouter2 = New System.Windows.Forms.Button
        Me.butModifier2 = New System.Windows.Forms.Button
        Me.butEffacer2 = New System.Windows.Forms.Button
        Me.butSauver2 = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.txtNumLot = New System.Windows.Forms.TextBox
        Me.txtDate = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtNumEnr3 = New System.Windows.Forms.TextBox
        Me.txtNomEnr3 = New System.Windows.Forms.TextBox
        Me.butG3 = New System.Windows.Forms.Button
        Me.butD3 = New System.Windows.Forms.Button
        Me.butAjouter3 = New System.Windows.Forms.Button
        Me.butModifier3 = New System.Windows.Forms.Button
        Me.butEffacer3 = New System.Windows.Forms.Button
        Me.butSauver3 = New System.Windows.Forms.Button
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.txtNumLot4 = New System.Windows.Forms.TextBox
        Me.txtDate4 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtNumEnr4 = New System.Windows.Forms.TextBox
        Me.txtNomEnr4 = New System.Windows.Forms.TextBox
        Me.butG4 = New System.Windows.Forms.Button
        Me.butD4 = New System.Windows.Forms.Button
        Me.butAjouter4 = New System.Windows.Forms.Button
        Me.butModifier4 = New System.Windows.Forms.Button
        Me.butEffacer4 = New System.Windows.Forms.Button
        Me.butSauver4 = New System.Windows.Forms.Button
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.cmbLot5 = New System.Windows.Forms.ComboBox
        Me.txtTemps5 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtNumEnr5 = New System.Windows.Forms.TextBox
        Me.txtNomEnr5 = New System.Windows.Forms.TextBox
        Me.butG5 = New System.Windows.Forms.Button
        Me.butD5 = New System.Windows.Forms.Button
        Me.butAjouter5 = New System.Windows.Forms.Button
        Me.butModifier5 = New System.Windows.Forms.Button
        Me.butEffacer5 = New System.Windows.Forms.Button
        Me.butSauver5 = New System.Windows.Forms.Button
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.cmbLot6 = New System.Windows.Forms.ComboBox
        Me.txtTemps6 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.txtNumEnr6 = New System.Windows.Forms.TextBox
        Me.txtNomEnr6 = New System.Windows.Forms.TextBox
        Me.butG6 = New System.Windows.Forms.Button
        Me.butD6 = New System.Windows.Forms.Button
        Me.butAjouter6 = New System.Windows.Forms.Button
        Me.butModifier6 = New System.Windows.Forms.Button
        Me.butEffacer6 = New System.Windows.Forms.Button
        Me.butSauver6 = New System.Windows.Forms.Button
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.cmbLot7 = New System.Windows.Forms.ComboBox
        Me.cmbMeuble7 = New System.Windows.Forms.ComboBox
        Me.txtQuan17 = New System.Windows.Forms.TextBox
        Me.txtQuan27 = New System.Windows.Forms.TextBox
        Me.txtQuan37 = New System.Windows.Forms.TextBox
        Me.txtQuan47 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtNumEnr7 = New System.Windows.Forms.TextBox
        Me.txtNomEnr7 = New System.Windows.Forms.TextBox
        Me.butG7 = New System.Windows.Forms.Button
        Me.butD7 = New System.Windows.Forms.Button
        Me.butAjouter7 = New System.Windows.Forms.Button
        Me.butModifier7 = New System.Windows.Forms.Button
        Me.butEffacer7 = New System.Windows.Forms.Button
        Me.butSauver7 = New System.Windows.Forms.Button
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.cmbLot8 = New System.Windows.Forms.ComboBox
        Me.cmbMeuble8 = New System.Windows.Forms.ComboBox
        Me.txtQuan18 = New System.Windows.Forms.TextBox
        Me.txtQuan28 = New System.Windows.Forms.TextBox
        Me.txtQuan38 = New System.Windows.Forms.TextBox
        Me.txtQuan48 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.txtNumEnr8 = New System.Windows.Forms.TextBox
        Me.txtNomEnr8 = New System.Windows.Forms.TextBox
        Me.butG8 = New System.Windows.Forms.Button
        Me.butD8 = New System.Windows.Forms.Button
        Me.butAjouter8 = New System.Windows.Forms.Button
        Me.butModifier8 = New System.Windows.Forms.Button
        Me.butEffacer8 = New System.Windows.Forms.Button
        Me.butSauver8 = New System.Windows.Forms.Button
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.DataSet11 = New TP2.DataSet1
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter
        Me.DataSet21 = New TP2.DataSet2
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter3 = New System.Data.OleDb.OleDbDataAdapter
        Me.DataSet31 = New TP2.DataSet3
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter4 = New System.Data.OleDb.OleDbDataAdapter
        Me.DataSet41 = New TP2.DataSet4
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter5 = New System.Data.OleDb.OleDbDataAdapter
        Me.DataSet51 = New TP2.DataSet5
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter6 = New System.Data.OleDb.OleDbDataAdapter
        Me.DataSet61 = New TP2.DataSet6
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter7 = New System.Data.OleDb.OleDbDataAdapter
        Me.DataSet71 = New TP2.DataSet7
        Me.OleDbSelectCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter8 = New System.Data.OleDb.OleDbDataAdapter
        Me.DataSet81 = New TP2.DataSet8
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet81, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(864, 432)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtNum)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.txtNom)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.txtLon)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.txtProf)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.txtHaut)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.txtFac)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.txtNumEnr)
        Me.TabPage1.Controls.Add(Me.label8)
        Me.TabPage1.Controls.Add(Me.txtNomEnr)
        Me.TabPage1.Controls.Add(Me.butG)
        Me.TabPage1.Controls.Add(Me.butD)
        Me.TabPage1.Controls.Add(Me.butAjouter)
        Me.TabPage1.Controls.Add(Me.butModifier)
        Me.TabPage1.Controls.Add(Me.butEffacer)
        Me.TabPage1.Controls.Add(Me.butSauver)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(616, 406)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Caisses ordinaires"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 20)
        Me.Label1.Text = "Numéro du meuble"
        '
        'txtNum
        '
        Me.txtNum.Location = New System.Drawing.Point(200, 16)
        Me.txtNum.Name = "txtNum"
        Me.txtNum.Size = New System.Drawing.Size(120, 21)
        Me.txtNum.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(176, 20)
        Me.Label2.Text = "Nombre de tiroirs"
        '
        'txtNom
        '
        Me.txtNom.Location = New System.Drawing.Point(200, 44)
        Me.txtNom.Name = "txtNom"
        Me.txtNom.Size = New System.Drawing.Size(120, 21)
        Me.txtNom.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(176, 20)
        Me.Label3.Text = "Longueur"
        '
        'txtLon
        '
        Me.txtLon.Location = New System.Drawing.Point(200, 72)
        Me.txtLon.Name = "txtLon"
        Me.txtLon.Size = New System.Drawing.Size(120, 21)
        Me.txtLon.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(176, 20)
        Me.Label4.Text = "Profondeur"
        '
        'txtProf
        '
        Me.txtProf.Location = New System.Drawing.Point(200, 100)
        Me.txtProf.Name = "txtProf"
        Me.txtProf.Size = New System.Drawing.Size(120, 21)
        Me.txtProf.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(176, 20)
        Me.Label5.Text = "Hauteur"
        '
        'txtHaut
        '
        Me.txtHaut.Location = New System.Drawing.Point(200, 128)
        Me.txtHaut.Name = "txtHaut"
        Me.txtHaut.Size = New System.Drawing.Size(120, 21)
        Me.txtHaut.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(176, 20)
        Me.Label6.Text = "Facteur de correction"
        '
        'txtFac
        '
        Me.txtFac.Location = New System.Drawing.Point(200, 156)
        Me.txtFac.Name = "txtFac"
        Me.txtFac.Size = New System.Drawing.Size(120, 21)
        Me.txtFac.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(360, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(152, 20)
        Me.Label7.Text = "No d'enregistrement"
        '
        'txtNumEnr
        '
        Me.txtNumEnr.Location = New System.Drawing.Point(520, 16)
        Me.txtNumEnr.Name = "txtNumEnr"
        Me.txtNumEnr.Size = New System.Drawing.Size(64, 21)
        Me.txtNumEnr.TabIndex = 6
        Me.txtNumEnr.Text = "0"
        '
        'label8
        '
        Me.label8.Location = New System.Drawing.Point(360, 46)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(152, 20)
        Me.label8.Text = "Nombre d'enregistrements"
        '
        'txtNomEnr
        '
        Me.txtNomEnr.Location = New System.Drawing.Point(520, 44)
        Me.txtNomEnr.Name = "txtNomEnr"
        Me.txtNomEnr.ReadOnly = True
        Me.txtNomEnr.Size = New System.Drawing.Size(64, 21)
        Me.txtNomEnr.TabStop = False
        Me.txtNomEnr.Text = "0"
        '
        'butG
        '
        Me.butG.Location = New System.Drawing.Point(360, 80)
        Me.butG.Name = "butG"
        Me.butG.Size = New System.Drawing.Size(48, 24)
        Me.butG.TabIndex = 7
        Me.butG.Text = "<"
        '
        'butD
        '
        Me.butD.Location = New System.Drawing.Point(416, 80)
        Me.butD.Name = "butD"
        Me.butD.Size = New System.Drawing.Size(48, 24)
        Me.butD.TabIndex = 8
        Me.butD.Text = ">"
        '
        'butAjouter
        '
        Me.butAjouter.Location = New System.Drawing.Point(360, 120)
        Me.butAjouter.Name = "butAjouter"
        Me.butAjouter.Size = New System.Drawing.Size(104, 24)
        Me.butAjouter.TabIndex = 9
        Me.butAjouter.Text = "Ajouter"
        '
        'butModifier
        '
        Me.butModifier.Location = New System.Drawing.Point(360, 152)
        Me.butModifier.Name = "butModifier"
        Me.butModifier.Size = New System.Drawing.Size(104, 24)
        Me.butModifier.TabIndex = 10
        Me.butModifier.Text = "Modifier"
        '
        'butEffacer
        '
        Me.butEffacer.Location = New System.Drawing.Point(360, 184)
        Me.butEffacer.Name = "butEffacer"
        Me.butEffacer.Size = New System.Drawing.Size(104, 24)
        Me.butEffacer.TabIndex = 11
        Me.butEffacer.Text = "Effacer"
        '
        'butSauver
        '
        Me.butSauver.Location = New System.Drawing.Point(360, 216)
        Me.butSauver.Name = "butSauver"
        Me.butSauver.Size = New System.Drawing.Size(104, 24)
        Me.butSauver.TabIndex = 12
        Me.butSauver.Text = "Sauver"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.txtNum2)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.txtNom2)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.txtPor2)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.txtLon2)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.txtProf2)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.txtHaut2)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.txtFac2)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.txtHautP2)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.txtLonP2)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.txtNbS2)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.txtLonT2)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.txtProfT2)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.txtNumEnr2)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.txtNomEnr2)
        Me.TabPage2.Controls.Add(Me.butG2)
        Me.TabPage2.Controls.Add(Me.butD2)
        Me.TabPage2.Controls.Add(Me.butAjouter2)
        Me.TabPage2.Controls.Add(Me.butModifier2)
        Me.TabPage2.Controls.Add(Me.butEffacer2)
        Me.TabPage2.Controls.Add(Me.butSauver2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(616, 406)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Caisses à porte"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(176, 20)
        Me.Label9.Text = "Numéro du meuble"
        '
        'txtNum2
        '
        Me.txtNum2.Location = New System.Drawing.Point(200, 16)
        Me.txtNum2.Name = "txtNum2"
        Me.txtNum2.Size = New System.Drawing.Size(120, 21)
        Me.txtNum2.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(16, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(176, 20)
        Me.Label10.Text = "Nombre de tiroirs"
        '
        'txtNom2
        '
        Me.txtNom2.Location = New System.Drawing.Point(200, 44)
        Me.txtNom2.Name = "txtNom2"
        Me.txtNom2.Size = New System.Drawing.Size(120, 21)
        Me.txtNom2.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(16, 74)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(176, 20)
        Me.Label11.Text = "Nombre de portes"
        '
        'txtPor2
        '
        Me.txtPor2.Location = New System.Drawing.Point(200, 72)
        Me.txtPor2.Name = "txtPor2"
        Me.txtPor2.Size = New System.Drawing.Size(120, 21)
        Me.txtPor2.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 102)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(176, 20)
        Me.Label12.Text = "Longueur"
        '
        'txtLon2
        '
        Me.txtLon2.Location = New System.Drawing.Point(200, 100)
        Me.txtLon2.Name = "txtLon2"
        Me.txtLon2.Size = New System.Drawing.Size(120, 21)
        Me.txtLon2.TabIndex = 3
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(16, 130)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(176, 20)
        Me.Label13.Text = "Profondeur"
        '
        'txtProf2
        '
        Me.txtProf2.Location = New System.Drawing.Point(200, 128)
        Me.txtProf2.Name = "txtProf2"
        Me.txtProf2.Size = New System.Drawing.Size(120, 21)
        Me.txtProf2.TabIndex = 4
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(16, 158)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(176, 20)
        Me.Label14.Text = "Hauteur"
        '
        'txtHaut2
        '
        Me.txtHaut2.Location = New System.Drawing.Point(200, 156)
        Me.txtHaut2.Name = "txtHaut2"
        Me.txtHaut2.Size = New System.Drawing.Size(120, 21)
        Me.txtHaut2.TabIndex = 5
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(16, 186)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(176, 20)
        Me.Label15.Text = "Facteur de correction"
        '
        'txtFac2
        '
        Me.txtFac2.Location = New System.Drawing.Point(200, 184)
        Me.txtFac2.Name = "txtFac2"
        Me.txtFac2.Size = New System.Drawing.Size(120, 21)
        Me.txtFac2.TabIndex = 6
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(16, 214)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(176, 20)
        Me.Label16.Text = "Hauteur de la porte"
        '
        'txtHautP2
        '
        Me.txtHautP2.Location = New System.Drawing.Point(200, 212)
        Me.txtHautP2.Name = "txtHautP2"
        Me.txtHautP2.Size = New System.Drawing.Size(120, 21)
        Me.txtHautP2.TabIndex = 7
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(16, 242)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(176, 20)
        Me.Label17.Text = "Longueur de la porte"
        '
        'txtLonP2
        '
        Me.txtLonP2.Location = New System.Drawing.Point(200, 240)
        Me.txtLonP2.Name = "txtLonP2"
        Me.txtLonP2.Size = New System.Drawing.Size(120, 21)
        Me.txtLonP2.TabIndex = 8
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(16, 270)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(176, 20)
        Me.Label18.Text = "Nombre de surfaces finies"
        '
        'txtNbS2
        '
        Me.txtNbS2.Location = New System.Drawing.Point(200, 268)
        Me.txtNbS2.Name = "txtNbS2"
        Me.txtNbS2.Size = New System.Drawing.Size(120, 21)
        Me.txtNbS2.TabIndex = 9
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(16, 298)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(176, 20)
        Me.Label19.Text = "Longueur des tablettes"
        '
        'txtLonT2
        '
        Me.txtLonT2.Location = New System.Drawing.Point(200, 296)
        Me.txtLonT2.Name = "txtLonT2"
        Me.txtLonT2.Size = New System.Drawing.Size(120, 21)
        Me.txtLonT2.TabIndex = 10
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(16, 326)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(176, 20)
        Me.Label20.Text = "Profondeur des tablettes"
        '
        'txtProfT2
        '
        Me.txtProfT2.Location = New System.Drawing.Point(200, 324)
        Me.txtProfT2.Name = "txtProfT2"
        Me.txtProfT2.Size = New System.Drawing.Size(120, 21)
        Me.txtProfT2.TabIndex = 11
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(360, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(152, 20)
        Me.Label21.Text = "No d'enregistrement"
        '
        'txtNumEnr2
        '
        Me.txtNumEnr2.Location = New System.Drawing.Point(520, 16)
        Me.txtNumEnr2.Name = "txtNumEnr2"
        Me.txtNumEnr2.Size = New System.Drawing.Size(64, 21)
        Me.txtNumEnr2.TabIndex = 12
        Me.txtNumEnr2.Text = "0"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(360, 46)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(152, 20)
        Me.Label22.Text = "Nombre d'enregistrements"
        '
        'txtNomEnr2
        '
        Me.txtNomEnr2.Location = New System.Drawing.Point(520, 44)
        Me.txtNomEnr2.Name = "txtNomEnr2"
        Me.txtNomEnr2.ReadOnly = True
        Me.txtNomEnr2.Size = New System.Drawing.Size(64, 21)
        Me.txtNomEnr2.TabStop = False
        Me.txtNomEnr2.Text = "0"
        '
        'butG2
        '
        Me.butG2.Location = New System.Drawing.Point(360, 80)
        Me.butG2.Name = "butG2"
        Me.butG2.Size = New System.Drawing.Size(48, 24)
        Me.butG2.TabIndex = 13
        Me.butG2.Text = "<"
        '
        'butD2
        '
        Me.butD2.Location = New System.Drawing.Point(416, 80)
        Me.butD2.Name = "butD2"
        Me.butD2.Size = New System.Drawing.Size(48, 24)
        Me.butD2.TabIndex = 14
        Me.butD2.Text = ">"
        '
        'butAjouter2
        '
        Me.butAjouter2.Location = New System.Drawing.Point(360, 120)
        Me.butAjouter2.Name = "butAjouter2"
        Me.butAjouter2.Size = New System.Drawing.Size(104, 24)
        Me.butAjouter2.TabIndex = 15
        Me.butAjouter2.Text = "Ajouter"
        '
        'butModifier2
        '
        Me.butModifier2.Location = New System.Drawing.Point(360, 152)
        Me.butModifier2.Name = "butModifier2"
        Me.butModifier2.Size = New System.Drawing.Size(104, 24)
        Me.butModifier2.TabIndex = 16
        Me.butModifier2.Text = "Modifier"
        '
        'butEffacer2
        '
        Me.butEffacer2.Location = New System.Drawing.Point(360, 184)
        Me.butEffacer2.Name = "butEffacer2"
        Me.butEffacer2.Size = New System.Drawing.Size(104, 24)
        Me.butEffacer2.TabIndex = 17
        Me.butEffacer2.Text = "Effacer"
        '
        'butSauver2
        '
        Me.butSauver2.Location = New System.Drawing.Point(360, 216)
        Me.butSauver2.Name = "butSauver2"
        Me.butSauver2.Size = New System.Drawing.Size(104, 24)
        Me.butSauver2.TabIndex = 18
        Me.butSauver2.Text = "Sauver"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.txtNumLot)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.txtDate)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.txtNumEnr3)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.txtNomEnr3)
        Me.TabPage3.Controls.Add(Me.butG3)
        Me.TabPage3.Controls.Add(Me.butD3)
        Me.TabPage3.Controls.Add(Me.butAjouter3)
        Me.TabPage3.Controls.Add(Me.butModifier3)
        Me.TabPage3.Controls.Add(Me.butEffacer3)
        Me.TabPage3.Controls.Add(Me.butSauver3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(616, 406)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Lots ordinaires"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(16, 18)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(176, 20)
        Me.Label23.Text = "Numéro de lot"
        '
        'txtNumLot
        '
        Me.txtNumLot.Location = New System.Drawing.Point(200, 16)
        Me.txtNumLot.Name = "txtNumLot"
        Me.txtNumLot.Size = New System.Drawing.Size(120, 21)
        Me.txtNumLot.TabIndex = 0
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(16, 46)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(176, 20)
        Me.Label24.Text = "Date désirée (aaaa-mm-jj)"
        '
        'txtDate
        '
        Me.txtDate.Location = New System.Drawing.Point(200, 44)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Size = New System.Drawing.Size(120, 21)
        Me.txtDate.TabIndex = 1
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(360, 18)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(152, 20)
        Me.Label29.Text = "No d'enregistrement"
        '
        'txtNumEnr3
        '
        Me.txtNumEnr3.Location = New System.Drawing.Point(520, 16)
        Me.txtNumEnr3.Name = "txtNumEnr3"
        Me.txtNumEnr3.Size = New System.Drawing.Size(64, 21)
        Me.txtNumEnr3.TabIndex = 2
        Me.txtNumEnr3.Text = "0"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(360, 46)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(152, 20)
        Me.Label30.Text = "Nombre d'enregistrements"
        '
        'txtNomEnr3
        '
        Me.txtNomEnr3.Location = New System.Drawing.Point(520, 44)
        Me.txtNomEnr3.Name = "txtNomEnr3"
        Me.txtNomEnr3.ReadOnly = True
        Me.txtNomEnr3.Size = New System.Drawing.Size(64, 21)
        Me.txtNomEnr3.TabStop = False
        Me.txtNomEnr3.Text = "0"
        '
        'butG3
        '
        Me.butG3.Location = New System.Drawing.Point(360, 80)
        Me.butG3.Name = "butG3"
        Me.butG3.Size = New System.Drawing.Size(48, 24)
        Me.butG3.TabIndex = 3
        Me.butG3.Text = "<"
        '
        'butD3
        '
        Me.butD3.Location = New System.Drawing.Point(416, 80)
        Me.butD3.Name = "butD3"
        Me.butD3.Size = New System.Drawing.Size(48, 24)
        Me.butD3.TabIndex = 4
        Me.butD3.Text = ">"
        '
        'butAjouter3
        '
        Me.butAjouter3.Location = New System.Drawing.Point(360, 120)
        Me.butAjouter3.Name = "butAjouter3"
        Me.butAjouter3.Size = New System.Drawing.Size(104, 24)
        Me.butAjouter3.TabIndex = 5
        Me.butAjouter3.Text = "Ajouter"
        '
        'butModifier3
        '
        Me.butModifier3.Location = New System.Drawing.Point(360, 152)
        Me.butModifier3.Name = "butModifier3"
        Me.butModifier3.Size = New System.Drawing.Size(104, 24)
        Me.butModifier3.TabIndex = 6
        Me.butModifier3.Text = "Modifier"
        '
        'butEffacer3
        '
        Me.butEffacer3.Location = New System.Drawing.Point(360, 184)
        Me.butEffacer3.Name = "butEffacer3"
        Me.butEffacer3.Size = New System.Drawing.Size(104, 24)
        Me.butEffacer3.TabIndex = 7
        Me.butEffacer3.Text = "Effacer"
        '
        'butSauver3
        '
        Me.butSauver3.Location = New System.Drawing.Point(360, 216)
        Me.butSauver3.Name = "butSauver3"
        Me.butSauver3.Size = New System.Drawing.Size(104, 24)
        Me.butSauver3.TabIndex = 8
        Me.butSauver3.Text = "Sauver"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.txtNumLot4)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.txtDate4)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.txtNumEnr4)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.txtNomEnr4)
        Me.TabPage4.Controls.Add(Me.butG4)
        Me.TabPage4.Controls.Add(Me.butD4)
        Me.TabPage4.Controls.Add(Me.butAjouter4)
        Me.TabPage4.Controls.Add(Me.butModifier4)
        Me.TabPage4.Controls.Add(Me.butEffacer4)
        Me.TabPage4.Controls.Add(Me.butSauver4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(616, 406)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Lots portes"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(16, 18)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(176, 20)
        Me.Label25.Text = "Numéro du lot"
        '
        'txtNumLot4
        '
        Me.txtNumLot4.Location = New System.Drawing.Point(200, 16)
        Me.txtNumLot4.Name = "txtNumLot4"
        Me.txtNumLot4.Size = New System.Drawing.Size(120, 21)
        Me.txtNumLot4.TabIndex = 0
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(16, 46)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(176, 20)
        Me.Label26.Text = "Date désirée (aaaa-mm-jj)"
        '
        'txtDate4
        '
        Me.txtDate4.Location = New System.Drawing.Point(200, 44)
        Me.txtDate4.Name = "txtDate4"
        Me.txtDate4.Size = New System.Drawing.Size(120, 21)
        Me.txtDate4.TabIndex = 1
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(360, 18)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(152, 20)
        Me.Label27.Text = "No d'enregistrement"
        '
        'txtNumEnr4
        '
        Me.txtNumEnr4.Location = New System.Drawing.Point(520, 16)
        Me.txtNumEnr4.Name = "txtNumEnr4"
        Me.txtNumEnr4.Size = New System.Drawing.Size(64, 21)
        Me.txtNumEnr4.TabIndex = 2
        Me.txtNumEnr4.Text = "0"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(360, 46)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(152, 20)
        Me.Label28.Text = "Nombre d'enregistrements"
        '
        'txtNomEnr4
        '
        Me.txtNomEnr4.Location = New System.Drawing.Point(520, 44)
        Me.txtNomEnr4.Name = "txtNomEnr4"
        Me.txtNomEnr4.ReadOnly = True
        Me.txtNomEnr4.Size = New System.Drawing.Size(64, 21)
        Me.txtNomEnr4.TabStop = False
        Me.txtNomEnr4.Text = "0"
        '
        'butG4
        '
        Me.butG4.Location = New System.Drawing.Point(360, 80)
        Me.butG4.Name = "butG4"
        Me.butG4.Size = New System.Drawing.Size(48, 24)
        Me.butG4.TabIndex = 3
        Me.butG4.Text = "<"
        '
        'butD4
        '
        Me.butD4.Location = New System.Drawing.Point(416, 80)
        Me.butD4.Name = "butD4"
        Me.butD4.Size = New System.Drawing.Size(48, 24)
        Me.butD4.TabIndex = 4
        Me.butD4.Text = ">"
        '
        'butAjouter4
        '
        Me.butAjouter4.Location = New System.Drawing.Point(360, 120)
        Me.butAjouter4.Name = "butAjouter4"
        Me.butAjouter4.Size = New System.Drawing.Size(104, 24)
        Me.butAjouter4.TabIndex = 5
        Me.butAjouter4.Text = "Ajouter"
        '
        'butModifier4
        '
        Me.butModifier4.Location = New System.Drawing.Point(360, 152)
        Me.butModifier4.Name = "butModifier4"
        Me.butModifier4.Size = New System.Drawing.Size(104, 24)
        Me.butModifier4.TabIndex = 6
        Me.butModifier4.Text = "Modifier"
        '
        'butEffacer4
        '
        Me.butEffacer4.Location = New System.Drawing.Point(360, 184)
        Me.butEffacer4.Name = "butEffacer4"
        Me.butEffacer4.Size = New System.Drawing.Size(104, 24)
        Me.butEffacer4.TabIndex = 7
        Me.butEffacer4.Text = "Effacer"
        '
        'butSauver4
        '
        Me.butSauver4.Location = New System.Drawing.Point(360, 216)
        Me.butSauver4.Name = "butSauver4"
        Me.butSauver4.Size = New System.Drawing.Size(104, 24)
        Me.butSauver4.TabIndex = 8
        Me.butSauver4.Text = "Sauver"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label31)
        Me.TabPage5.Controls.Add(Me.cmbLot5)
        Me.TabPage5.Controls.Add(Me.Label32)
        Me.TabPage5.Controls.Add(Me.txtTemps5)
        Me.TabPage5.Controls.Add(Me.Label33)
        Me.TabPage5.Controls.Add(Me.txtNumEnr5)
        Me.TabPage5.Controls.Add(Me.Label34)
        Me.TabPage5.Controls.Add(Me.txtNomEnr5)
        Me.TabPage5.Controls.Add(Me.butG5)
        Me.TabPage5.Controls.Add(Me.butD5)
        Me.TabPage5.Controls.Add(Me.butAjouter5)
        Me.TabPage5.Controls.Add(Me.butModifier5)
        Me.TabPage5.Controls.Add(Me.butEffacer5)
        Me.TabPage5.Controls.Add(Me.butSauver5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(616, 406)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Efficacité lots ordinaires"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(16, 18)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(176, 20)
        Me.Label31.Text = "Numéro de lot"
        '
        'cmbLot5
        '
        Me.cmbLot5.Location = New System.Drawing.Point(200, 16)
        Me.cmbLot5.Name = "cmbLot5"
        Me.cmbLot5.Size = New System.Drawing.Size(120, 21)
        Me.cmbLot5.TabIndex = 0
        Me.cmbLot5.Text = ""
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(16, 46)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(176, 20)
        Me.Label32.Text = "Temps réel"
        '
        'txtTemps5
        '
        Me.txtTemps5.Location = New System.Drawing.Point(200, 44)
        Me.txtTemps5.Name = "txtTemps5"
        Me.txtTemps5.Size = New System.Drawing.Size(120, 21)
        Me.txtTemps5.TabIndex = 1
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(360, 18)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(152, 20)
        Me.Label33.Text = "No d'enregistrement"
        '
        'txtNumEnr5
        '
        Me.txtNumEnr5.Location = New System.Drawing.Point(520, 16)
        Me.txtNumEnr5.Name = "txtNumEnr5"
        Me.txtNumEnr5.Size = New System.Drawing.Size(64, 21)
        Me.txtNumEnr5.TabIndex = 2
        Me.txtNumEnr5.Text = "0"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(360, 46)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(152, 20)
        Me.Label34.Text = "Nombre d'enregistrements"
        '
        'txtNomEnr5
        '
        Me.txtNomEnr5.Location = New System.Drawing.Point(520, 44)
        Me.txtNomEnr5.Name = "txtNomEnr5"
        Me.txtNomEnr5.ReadOnly = True
        Me.txtNomEnr5.Size = New System.Drawing.Size(64, 21)
        Me.txtNomEnr5.TabStop = False
        Me.txtNomEnr5.Text = "0"
        '
        'butG5
        '
        Me.butG5.Location = New System.Drawing.Point(360, 80)
        Me.butG5.Name = "butG5"
        Me.butG5.Size = New System.Drawing.Size(48, 24)
        Me.butG5.TabIndex = 3
        Me.butG5.Text = "<"
        '
        'butD5
        '
        Me.butD5.Location = New System.Drawing.Point(416, 80)
        Me.butD5.Name = "butD5"
        Me.butD5.Size = New System.Drawing.Size(48, 24)
        Me.butD5.TabIndex = 4
        Me.butD5.Text = ">"
        '
        'butAjouter5
        '
        Me.butAjouter5.Location = New System.Drawing.Point(360, 120)
        Me.butAjouter5.Name = "butAjouter5"
        Me.butAjouter5.Size = New System.Drawing.Size(104, 24)
        Me.butAjouter5.TabIndex = 5
        Me.butAjouter5.Text = "Ajouter"
        '
        'butModifier5
        '
        Me.butModifier5.Location = New System.Drawing.Point(360, 152)
        Me.butModifier5.Name = "butModifier5"
        Me.butModifier5.Size = New System.Drawing.Size(104, 24)
        Me.butModifier5.TabIndex = 6
        Me.butModifier5.Text = "Modifier"
        '
        'butEffacer5
        '
        Me.butEffacer5.Location = New System.Drawing.Point(360, 184)
        Me.butEffacer5.Name = "butEffacer5"
        Me.butEffacer5.Size = New System.Drawing.Size(104, 24)
        Me.butEffacer5.TabIndex = 7
        Me.butEffacer5.Text = "Effacer"
        '
        'butSauver5
        '
        Me.butSauver5.Location = New System.Drawing.Point(360, 216)
        Me.butSauver5.Name = "butSauver5"
        Me.butSauver5.Size = New System.Drawing.Size(104, 24)
        Me.butSauver5.TabIndex = 8
        Me.butSauver5.Text = "Sauver"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label35)
        Me.TabPage6.Controls.Add(Me.cmbLot6)
        Me.TabPage6.Controls.Add(Me.Label36)
        Me.TabPage6.Controls.Add(Me.txtTemps6)
        Me.TabPage6.Controls.Add(Me.Label37)
        Me.TabPage6.Controls.Add(Me.txtNumEnr6)
        Me.TabPage6.Controls.Add(Me.Label38)
        Me.TabPage6.Controls.Add(Me.txtNomEnr6)
        Me.TabPage6.Controls.Add(Me.butG6)
        Me.TabPage6.Controls.Add(Me.butD6)
        Me.TabPage6.Controls.Add(Me.butAjouter6)
        Me.TabPage6.Controls.Add(Me.butModifier6)
        Me.TabPage6.Controls.Add(Me.butEffacer6)
        Me.TabPage6.Controls.Add(Me.butSauver6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(616, 406)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Efficacité lots portes"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(16, 18)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(176, 20)
        Me.Label35.Text = "Numéro du lot"
        '
        'cmbLot6
        '
        Me.cmbLot6.Location = New System.Drawing.Point(200, 16)
        Me.cmbLot6.Name = "cmbLot6"
        Me.cmbLot6.Size = New System.Drawing.Size(120, 21)
        Me.cmbLot6.TabIndex = 0
        Me.cmbLot6.Text = ""
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(16, 46)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(176, 20)
        Me.Label36.Text = "Temps réel"
        '
        'txtTemps6
        '
        Me.txtTemps6.Location = New System.Drawing.Point(200, 44)
        Me.txtTemps6.Name = "txtTemps6"
        Me.txtTemps6.Size = New System.Drawing.Size(120, 21)
        Me.txtTemps6.TabIndex = 1
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(360, 18)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(152, 20)
        Me.Label37.Text = "No d'enregistrement"
        '
        'txtNumEnr6
        '
        Me.txtNumEnr6.Location = New System.Drawing.Point(520, 16)
        Me.txtNumEnr6.Name = "txtNumEnr6"
        Me.txtNumEnr6.Size = New System.Drawing.Size(64, 21)
        Me.txtNumEnr6.TabIndex = 2
        Me.txtNumEnr6.Text = "0"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(360, 46)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(152, 20)
        Me.Label38.Text = "Nombre d'enregistrements"
        '
        'txtNomEnr6
        '
        Me.txtNomEnr6.Location = New System.Drawing.Point(520, 44)
        Me.txtNomEnr6.Name = "txtNomEnr6"
        Me.txtNomEnr6.ReadOnly = True
        Me.txtNomEnr6.Size = New System.Drawing.Size(64, 21)
        Me.txtNomEnr6.TabStop = False
        Me.txtNomEnr6.Text = "0"
        '
        'butG6
        '
        Me.butG6.Location = New System.Drawing.Point(360, 80)
        Me.butG6.Name = "butG6"
        Me.butG6.Size = New System.Drawing.Size(48, 24)
        Me.butG6.TabIndex = 3
        Me.butG6.Text = "<"
        '
        'butD6
        '
        Me.butD6.Location = New System.Drawing.Point(416, 80)
        Me.butD6.Name = "butD6"
        Me.butD6.Size = New System.Drawing.Size(48, 24)
        Me.butD6.TabIndex = 4
        Me.butD6.Text = ">"
        '
        'butAjouter6
        '
        Me.butAjouter6.Location = New System.Drawing.Point(360, 120)
        Me.butAjouter6.Name = "butAjouter6"
        Me.butAjouter6.Size = New System.Drawing.Size(104, 24)
        Me.butAjouter6.TabIndex = 5
        Me.butAjouter6.Text = "Ajouter"
        '
        'butModifier6
        '
        Me.butModifier6.Location = New System.Drawing.Point(360, 152)
        Me.butModifier6.Name = "butModifier6"
        Me.butModifier6.Size = New System.Drawing.Size(104, 24)
        Me.butModifier6.TabIndex = 6
        Me.butModifier6.Text = "Modifier"
        '
        'butEffacer6
        '
        Me.butEffacer6.Location = New System.Drawing.Point(360, 184)
        Me.butEffacer6.Name = "butEffacer6"
        Me.butEffacer6.Size = New System.Drawing.Size(104, 24)
        Me.butEffacer6.TabIndex = 7
        Me.butEffacer6.Text = "Effacer"
        '
        'butSauver6
        '
        Me.butSauver6.Location = New System.Drawing.Point(360, 216)
        Me.butSauver6.Name = "butSauver6"
        Me.butSauver6.Size = New System.Drawing.Size(104, 24)
        Me.butSauver6.TabIndex = 8
        Me.butSauver6.Text = "Sauver"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Label39)
        Me.TabPage7.Controls.Add(Me.cmbLot7)
        Me.TabPage7.Controls.Add(Me.Label40)
        Me.TabPage7.Controls.Add(Me.cmbMeuble7)
        Me.TabPage7.Controls.Add(Me.Label41)
        Me.TabPage7.Controls.Add(Me.txtQuan17)
        Me.TabPage7.Controls.Add(Me.Label42)
        Me.TabPage7.Controls.Add(Me.txtQuan27)
        Me.TabPage7.Controls.Add(Me.Label43)
        Me.TabPage7.Controls.Add(Me.txtQuan37)
        Me.TabPage7.Controls.Add(Me.Label44)
        Me.TabPage7.Controls.Add(Me.txtQuan47)
        Me.TabPage7.Controls.Add(Me.Label45)
        Me.TabPage7.Controls.Add(Me.txtNumEnr7)
        Me.TabPage7.Controls.Add(Me.Label46)
        Me.TabPage7.Controls.Add(Me.txtNomEnr7)
        Me.TabPage7.Controls.Add(Me.butG7)
        Me.TabPage7.Controls.Add(Me.butD7)
        Me.TabPage7.Controls.Add(Me.butAjouter7)
        Me.TabPage7.Controls.Add(Me.butModifier7)
        Me.TabPage7.Controls.Add(Me.butEffacer7)
        Me.TabPage7.Controls.Add(Me.butSauver7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(616, 406)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Description lots ordinaires"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(16, 18)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(176, 20)
        Me.Label39.Text = "Numéro de lot"
        '
        'cmbLot7
        '
        Me.cmbLot7.Location = New System.Drawing.Point(200, 16)
        Me.cmbLot7.Name = "cmbLot7"
        Me.cmbLot7.Size = New System.Drawing.Size(120, 21)
        Me.cmbLot7.TabIndex = 0
        Me.cmbLot7.Text = ""
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(16, 46)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(176, 20)
        Me.Label40.Text = "Numéro de meuble"
        '
        'cmbMeuble7
        '
        Me.cmbMeuble7.Location = New System.Drawing.Point(200, 44)
        Me.cmbMeuble7.Name = "cmbMeuble7"
        Me.cmbMeuble7.Size = New System.Drawing.Size(120, 21)
        Me.cmbMeuble7.TabIndex = 1
        Me.cmbMeuble7.Text = ""
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(16, 74)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(176, 20)
        Me.Label41.Text = "Quantité groupe 1"
        '
        'txtQuan17
        '
        Me.txtQuan17.Location = New System.Drawing.Point(200, 72)
        Me.txtQuan17.Name = "txtQuan17"
        Me.txtQuan17.Size = New System.Drawing.Size(120, 21)
        Me.txtQuan17.TabIndex = 2
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(16, 102)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(176, 20)
        Me.Label42.Text = "Quantité groupe 2"
        '
        'txtQuan27
        '
        Me.txtQuan27.Location = New System.Drawing.Point(200, 100)
        Me.txtQuan27.Name = "txtQuan27"
        Me.txtQuan27.Size = New System.Drawing.Size(120, 21)
        Me.txtQuan27.TabIndex = 3
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(16, 130)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(176, 20)
        Me.Label43.Text = "Quantité groupe 3"
        '
        'txtQuan37
        '
        Me.txtQuan37.Location = New System.Drawing.Point(200, 128)
        Me.txtQuan37.Name = "txtQuan37"
        Me.txtQuan37.Size = New System.Drawing.Size(120, 21)
        Me.txtQuan37.TabIndex = 4
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(16, 158)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(176, 20)
        Me.Label44.Text = "Quantité groupe 4"
        '
        'txtQuan47
        '
        Me.txtQuan47.Location = New System.Drawing.Point(200, 156)
        Me.txtQuan47.Name = "txtQuan47"
        Me.txtQuan47.Size = New System.Drawing.Size(120, 21)
        Me.txtQuan47.TabIndex = 5
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(360, 18)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(152, 20)
        Me.Label45.Text = "No d'enregistrement"
        '
        'txtNumEnr7
        '
        Me.txtNumEnr7.Location = New System.Drawing.Point(520, 16)
        Me.txtNumEnr7.Name = "txtNumEnr7"
        Me.txtNumEnr7.Size = New System.Drawing.Size(64, 21)
        Me.txtNumEnr7.TabIndex = 6
        Me.txtNumEnr7.Text = "0"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(360, 46)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(152, 20)
        Me.Label46.Text = "Nombre d'enregistrements"
        '
        'txtNomEnr7
        '
        Me.txtNomEnr7.Location = New System.Drawing.Point(520, 44)
        Me.txtNomEnr7.Name = "txtNomEnr7"
        Me.txtNomEnr7.ReadOnly = True
        Me.txtNomEnr7.Size = New System.Drawing.Size(64, 21)
        Me.txtNomEnr7.TabStop = False
        Me.txtNomEnr7.Text = "0"
        '
        'butG7
        '
        Me.butG7.Location = New System.Drawing.Point(360, 80)
        Me.butG7.Name = "butG7"
        Me.butG7.Size = New System.Drawing.Size(48, 24)
        Me.butG7.TabIndex = 7
        Me.butG7.Text = "<"
        '
        'butD7
        '
        Me.butD7.Location = New System.Drawing.Point(416, 80)
        Me.butD7.Name = "butD7"
        Me.butD7.Size = New System.Drawing.Size(48, 24)
        Me.butD7.TabIndex = 8
        Me.butD7.Text = ">"
        '
        'butAjouter7
        '
        Me.butAjouter7.Location = New System.Drawing.Point(360, 120)
        Me.butAjouter7.Name = "butAjouter7"
        Me.butAjouter7.Size = New System.Drawing.Size(104, 24)
        Me.butAjouter7.TabIndex = 9
        Me.butAjouter7.Text = "Ajouter"
        '
        'butModifier7
        '
        Me.butModifier7.Location = New System.Drawing.Point(360, 152)
        Me.butModifier7.Name = "butModifier7"
        Me.butModifier7.Size = New System.Drawing.Size(104, 24)
        Me.butModifier7.TabIndex = 10
        Me.butModifier7.Text = "Modifier"
        '
        'butEffacer7
        '
        Me.butEffacer7.Location = New System.Drawing.Point(360, 184)
        Me.butEffacer7.Name = "butEffacer7"
        Me.butEffacer7.Size = New System.Drawing.Size(104, 24)
        Me.butEffacer7.TabIndex = 11
        Me.butEffacer7.Text = "Effacer"
        '
        'butSauver7
        '
        Me.butSauver7.Location = New System.Drawing.Point(360, 216)
        Me.butSauver7.Name = "butSauver7"
        Me.butSauver7.Size = New System.Drawing.Size(104, 24)
        Me.butSauver7.TabIndex = 12
        Me.butSauver7.Text = "Sauver"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Label47)
        Me.TabPage8.Controls.Add(Me.cmbLot8)
        Me.TabPage8.Controls.Add(Me.Label48)
        Me.TabPage8.Controls.Add(Me.cmbMeuble8)
        Me.TabPage8.Controls.Add(Me.Label49)
        Me.TabPage8.Controls.Add(Me.txtQuan18)
        Me.TabPage8.Controls.Add(Me.Label50)
        Me.TabPage8.Controls.Add(Me.txtQuan28)
        Me.TabPage8.Controls.Add(Me.Label51)
        Me.TabPage8.Controls.Add(Me.txtQuan38)
        Me.TabPage8.Controls.Add(Me.Label52)
        Me.TabPage8.Controls.Add(Me.txtQuan48)
        Me.TabPage8.Controls.Add(Me.Label53)
        Me.TabPage8.Controls.Add(Me.txtNumEnr8)
        Me.TabPage8.Controls.Add(Me.Label54)
        Me.TabPage8.Controls.Add(Me.txtNomEnr8)
        Me.TabPage8.Controls.Add(Me.butG8)
        Me.TabPage8.Controls.Add(Me.butD8)
        Me.TabPage8.Controls.Add(Me.butAjouter8)
        Me.TabPage8.Controls.Add(Me.butModifier8)
        Me.TabPage8.Controls.Add(Me.butEffacer8)
        Me.TabPage8.Controls.Add(Me.butSauver8)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(616, 406)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Description lots portes"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(16, 18)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(176, 20)
        Me.Label47.Text = "Numéro du lot"
        '
        'cmbLot8
        '
        Me.cmbLot8.Location = New System.Drawing.Point(200, 16)
        Me.cmbLot8.Name = "cmbLot8"
        Me.cmbLot8.Size = New System.Drawing.Size(120, 21)
        Me.cmbLot8.TabIndex = 0
        Me.cmbLot8.Text = ""
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(16, 46)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(176, 20)
        Me.Label48.Text = "Numéro du meuble"
        '
        'cmbMeuble8
        '
        Me.cmbMeuble8.Location = New System.Drawing.Point(200, 44)
        Me.cmbMeuble8.Name = "cmbMeuble8"
        Me.cmbMeuble8.Size = New System.Drawing.Size(120, 21)
        Me.cmbMeuble8.TabIndex = 1
        Me.cmbMeuble8.Text = ""
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(16, 74)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(176, 20)
        Me.Label49.Text = "Quantité groupe 1"
        '
        'txtQuan18
        '
        Me.txtQuan18.Location = New System.Drawing.Point(200, 72)
        Me.txtQuan18.Name = "txtQuan18"
        Me.txtQuan18.Size = New System.Drawing.Size(120, 21)
        Me.txtQuan18.TabIndex = 2
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(16, 102)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(176, 20)
        Me.Label50.Text = "Quantité groupe 2"
        '
        'txtQuan28
        '
        Me.txtQuan28.Location = New System.Drawing.Point(200, 100)
        Me.txtQuan28.Name = "txtQuan28"
        Me.txtQuan28.Size = New System.Drawing.Size(120, 21)
        Me.txtQuan28.TabIndex = 3
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(16, 130)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(176, 20)
        Me.Label51.Text = "Quantité groupe 3"
        '
        'txtQuan38
        '
        Me.txtQuan38.Location = New System.Drawing.Point(200, 128)
        Me.txtQuan38.Name = "txtQuan38"
        Me.txtQuan38.Size = New System.Drawing.Size(120, 21)
        Me.txtQuan38.TabIndex = 4
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(16, 158)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(176, 20)
        Me.Label52.Text = "Quantité groupe 4"
        '
        'txtQuan48
        '
        Me.txtQuan48.Location = New System.Drawing.Point(200, 156)
        Me.txtQuan48.Name = "txtQuan48"
        Me.txtQuan48.Size = New System.Drawing.Size(120, 21)
        Me.txtQuan48.TabIndex = 5
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(360, 18)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(152, 20)
        Me.Label53.Text = "No d'enregistrement"
        '
        'txtNumEnr8
        '
        Me.txtNumEnr8.Location = New System.Drawing.Point(520, 16)
        Me.txtNumEnr8.Name = "txtNumEnr8"
        Me.txtNumEnr8.Size = New System.Drawing.Size(64, 21)
        Me.txtNumEnr8.TabIndex = 6
        Me.txtNumEnr8.Text = "0"
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(360, 46)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(152, 20)
        Me.Label54.Text = "Nombre d'enregistrements"
        '
        'txtNomEnr8
        '
        Me.txtNomEnr8.Location = New System.Drawing.Point(520, 44)
        Me.txtNomEnr8.Name = "txtNomEnr8"
        Me.txtNomEnr8.ReadOnly = True
        Me.txtNomEnr8.Size = New System.Drawing.Size(64, 21)
        Me.txtNomEnr8.TabStop = False
        Me.txtNomEnr8.Text = "0"
        '
        'butG8
        '
        Me.butG8.Location = New System.Drawing.Point(360, 80)
        Me.butG8.Name = "butG8"
        Me.butG8.Size = New System.Drawing.Size(48, 24)
        Me.butG8.TabIndex = 7
        Me.butG8.Text = "<"
        '
        'butD8
        '
        Me.butD8.Location = New System.Drawing.Point(416, 80)
        Me.butD8.Name = "butD8"
        Me.butD8.Size = New System.Drawing.Size(48, 24)
        Me.butD8.TabIndex = 8
        Me.butD8.Text = ">"
        '
        'butAjouter8
        '
        Me.butAjouter8.Location = New System.Drawing.Point(360, 120)
        Me.butAjouter8.Name = "butAjouter8"
        Me.butAjouter8.Size = New System.Drawing.Size(104, 24)
        Me.butAjouter8.TabIndex = 9
        Me.butAjouter8.Text = "Ajouter"
        '
        'butModifier8
        '
        Me.butModifier8.Location = New System.Drawing.Point(360, 152)
        Me.butModifier8.Name = "butModifier8"
        Me.butModifier8.Size = New System.Drawing.Size(104, 24)
        Me.butModifier8.TabIndex = 10
        Me.butModifier8.Text = "Modifier"
        '
        'butEffacer8
        '
        Me.butEffacer8.Location = New System.Drawing.Point(360, 184)
        Me.butEffacer8.Name = "butEffacer8"
        Me.butEffacer8.Size = New System.Drawing.Size(104, 24)
        Me.butEffacer8.TabIndex = 11
        Me.butEffacer8.Text = "Effacer"
        '
        'butSauver8
        '
        Me.butSauver8.Location = New System.Drawing.Point(360, 216)
        Me.butSauver8.Name = "butSauver8"
        Me.butSauver8.Size = New System.Drawing.Size(104, 24)
        Me.butSauver8.TabIndex = 12
        Me.butSauver8.Text = "Sauver"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3, Me.MenuItem2})
        Me.MenuItem1.Text = "Fichier"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 0
        Me.MenuItem3.Text = "Calculs"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.Text = "Quitter"
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=TP2.mdb"
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Dimensions caisses ordinaires", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Facteur de correction", "Facteur de correction"), New System.Data.Common.DataColumnMapping("Hauteur", "Hauteur"), New System.Data.Common.DataColumnMapping("Longueur", "Longueur"), New System.Data.Common.DataColumnMapping("Nombre de tiroirs", "Nombre de tiroirs"), New System.Data.Common.DataColumnMapping("Numéro du meuble", "Numéro du meuble"), New System.Data.Common.DataColumnMapping("Profondeur", "Profondeur")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT [Facteur de correction], [Hauteur], [Longueur], [Nombre de tiroirs], [Numéro du meuble], [Profondeur] FROM [Dimensions caisses ordinaires]"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO [Dimensions caisses ordinaires] ([Facteur de correction], [Hauteur], [Longueur], [Nombre de tiroirs], [Numéro du meuble], [Profondeur]) VALUES (?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Facteur_de_correction", System.Data.OleDb.OleDbType.Numeric, 0, "Facteur de correction"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Hauteur", System.Data.OleDb.OleDbType.[Integer], 0, "Hauteur"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Longueur", System.Data.OleDb.OleDbType.[Integer], 0, "Longueur"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Nombre_de_tiroirs", System.Data.OleDb.OleDbType.[Integer], 0, "Nombre de tiroirs"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Numéro_du_meuble", System.Data.OleDb.OleDbType.VarWChar, 8, "Numéro du meuble"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Profondeur", System.Data.OleDb.OleDbType.[Integer], 0, "Profondeur"))
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE [Dimensions caisses ordinaires] SET [Facteur de correction] = ?, [Hauteur] = ?, [Longueur] = ?, [Nombre de tiroirs] = ?, [Numéro du meuble] = ?, [Profondeur] = ? WHERE ([Numéro du meuble] = ?)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Facteur_de_correction", System.Data.OleDb.OleDbType.Numeric, 0, "Facteur de correction"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Hauteur", System.Data.OleDb.OleDbType.[Integer], 0, "Hauteur"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Longueur", System.Data.OleDb.OleDbType.[Integer], 0, "Longueur"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Nombre_de_tiroirs", System.Data.OleDb.OleDbType.[Integer], 0, "Nombre de tiroirs"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Numéro_du_meuble", System.Data.OleDb.OleDbType.VarWChar, 8, "Numéro du meuble"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Profondeur", System.Data.OleDb.OleDbType.[Integer], 0, "Profondeur"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numéro_du_meuble", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numéro du meuble", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM [Dimensions caisses ordinaires] WHERE ([Numéro du meuble] = ?)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numéro_du_meuble", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numéro du meuble", System.Data.DataRowVersion.Original, Nothing))
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        '
        'OleDbDataAdapter2
        '
        Me.OleDbDataAdapter2.DeleteCommand = Me.OleDbDeleteCommand2
        Me.OleDbDataAdapter2.InsertCommand = Me.OleDbInsertCommand2
        Me.OleDbDataAdapter2.SelectCommand = Me.OleDbSelectCommand2
        Me.OleDbDataAdapter2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Dimensions caisses à porte", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Facteur de correction", "Facteur de correction"), New System.Data.Common.DataColumnMapping("Hauteur", "Hauteur"), New System.Data.Common.DataColumnMapping("Hauteur de la porte", "Hauteur de la porte"), New System.Data.Common.DataColumnMapping("Longueur", "Longueur"), New System.Data.Common.DataColumnMapping("Longueur de la porte", "Longueur de la porte"), New System.Data.Common.DataColumnMapping("Longueur des tablettes", "Longueur des tablettes"), New System.Data.Common.DataColumnMapping("Nombre de portes", "Nombre de portes"), New System.Data.Common.DataColumnMapping("Nombre de surfaces finies", "Nombre de surfaces finies"), New System.Data.Common.DataColumnMapping("Nombre de tiroirs", "Nombre de tiroirs"), New System.Data.Common.DataColumnMapping("Numéro du meuble", "Numéro du meuble"), New System.Data.Common.DataColumnMapping("Profondeur", "Profondeur"), New System.Data.Common.DataColumnMapping("Profondeur des tablettes", "Profondeur des tablettes")})})
        Me.OleDbDataAdapter2.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT [Facteur de correction], [Hauteur], [Hauteur de la porte], [Longueur], [Longueur de la porte], [Longueur des tablettes], [Nombre de portes], [Nombre de surfaces finies], [Nombre de tiroirs], [Numéro du meuble], [Profondeur], [Profondeur des tablettes] FROM [Dimensions caisses à porte]"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO [Dimensions caisses à porte] ([Facteur de correction], [Hauteur], [Hauteur de la porte], [Longueur], [Longueur de la porte], [Longueur des tablettes], [Nombre de portes], [Nombre de surfaces finies], [Nombre de tiroirs], [Numéro du meuble], [Profondeur], [Profondeur des tablettes]) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Facteur_de_correction", System.Data.OleDb.OleDbType.Numeric, 0, "Facteur de correction"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Hauteur", System.Data.OleDb.OleDbType.[Integer], 0, "Hauteur"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Hauteur_de_la_porte", System.Data.OleDb.OleDbType.[Integer], 0, "Hauteur de la porte"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Longueur", System.Data.OleDb.OleDbType.[Integer], 0, "Longueur"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Longueur_de_la_porte", System.Data.OleDb.OleDbType.[Integer], 0, "Longueur de la porte"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Longueur_des_tablettes", System.Data.OleDb.OleDbType.[Integer], 0, "Longueur des tablettes"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Nombre_de_portes", System.Data.OleDb.OleDbType.[Integer], 0, "Nombre de portes"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Nombre_de_surfaces_finies", System.Data.OleDb.OleDbType.[Integer], 0, "Nombre de surfaces finies"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Nombre_de_tiroirs", System.Data.OleDb.OleDbType.[Integer], 0, "Nombre de tiroirs"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Numéro_du_meuble", System.Data.OleDb.OleDbType.VarWChar, 8, "Numéro du meuble"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Profondeur", System.Data.OleDb.OleDbType.[Integer], 0, "Profondeur"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Profondeur_des_tablettes", System.Data.OleDb.OleDbType.[Integer], 0, "Profondeur des tablettes"))
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE [Dimensions caisses à porte] SET [Facteur de correction] = ?, [Hauteur] = ?, [Hauteur de la porte] = ?, [Longueur] = ?, [Longueur de la porte] = ?, [Longueur des tablettes] = ?, [Nombre de portes] = ?, [Nombre de surfaces finies] = ?, [Nombre de tiroirs] = ?, [Numéro du meuble] = ?, [Profondeur] = ?, [Profondeur des tablettes] = ? WHERE ([Numéro du meuble] = ?)"
        Me.OleDbUpdateCommand2.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Facteur_de_correction", System.Data.OleDb.OleDbType.Numeric, 0, "Facteur de correction"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Hauteur", System.Data.OleDb.OleDbType.[Integer], 0, "Hauteur"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Hauteur_de_la_porte", System.Data.OleDb.OleDbType.[Integer], 0, "Hauteur de la porte"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Longueur", System.Data.OleDb.OleDbType.[Integer], 0, "Longueur"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Longueur_de_la_porte", System.Data.OleDb.OleDbType.[Integer], 0, "Longueur de la porte"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Longueur_des_tablettes", System.Data.OleDb.OleDbType.[Integer], 0, "Longueur des tablettes"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Nombre_de_portes", System.Data.OleDb.OleDbType.[Integer], 0, "Nombre de portes"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Nombre_de_surfaces_finies", System.Data.OleDb.OleDbType.[Integer], 0, "Nombre de surfaces finies"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Nombre_de_tiroirs", System.Data.OleDb.OleDbType.[Integer], 0, "Nombre de tiroirs"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Numéro_du_meuble", System.Data.OleDb.OleDbType.VarWChar, 8, "Numéro du meuble"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Profondeur", System.Data.OleDb.OleDbType.[Integer], 0, "Profondeur"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Profondeur_des_tablettes", System.Data.OleDb.OleDbType.[Integer], 0, "Profondeur des tablettes"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numéro_du_meuble", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numéro du meuble", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM [Dimensions caisses à porte] WHERE ([Numéro du meuble] = ?)"
        Me.OleDbDeleteCommand2.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numéro_du_meuble", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numéro du meuble", System.Data.DataRowVersion.Original, Nothing))
        '
        'DataSet21
        '
        Me.DataSet21.DataSetName = "DataSet2"
        '
        'OleDbDataAdapter3
        '
        Me.OleDbDataAdapter3.DeleteCommand = Me.OleDbDeleteCommand3
        Me.OleDbDataAdapter3.InsertCommand = Me.OleDbInsertCommand3
        Me.OleDbDataAdapter3.SelectCommand = Me.OleDbSelectCommand3
        Me.OleDbDataAdapter3.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Numéro lot caisses ordi", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Date désirée", "Date désirée"), New System.Data.Common.DataColumnMapping("Numéro de lot", "Numéro de lot")})})
        Me.OleDbDataAdapter3.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT [Date désirée], [Numéro de lot] FROM [Numéro lot caisses ordi]"
        Me.OleDbSelectCommand3.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO [Numéro lot caisses ordi] ([Date désirée]) VALUES (?)"
        Me.OleDbInsertCommand3.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Date_désirée", System.Data.OleDb.OleDbType.[Date], 0, "Date désirée"))
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = "UPDATE [Numéro lot caisses ordi] SET [Date désirée] = ? WHERE ([Numéro de lot] = ?)"
        Me.OleDbUpdateCommand3.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Date_désirée", System.Data.OleDb.OleDbType.[Date], 0, "Date désirée"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numéro_de_lot", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numéro de lot", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM [Numéro lot caisses ordi] WHERE ([Numéro de lot] = ?)"
        Me.OleDbDeleteCommand3.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numéro_de_lot", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numéro de lot", System.Data.DataRowVersion.Original, Nothing))
        '
        'DataSet31
        '
        Me.DataSet31.DataSetName = "DataSet3"
        '
        'OleDbDataAdapter4
        '
        Me.OleDbDataAdapter4.DeleteCommand = Me.OleDbDeleteCommand4
        Me.OleDbDataAdapter4.InsertCommand = Me.OleDbInsertCommand4
        Me.OleDbDataAdapter4.SelectCommand = Me.OleDbSelectCommand4
        Me.OleDbDataAdapter4.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Numéro lot caisses portes", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Date désirée", "Date désirée"), New System.Data.Common.DataColumnMapping("Numéro du lot", "Numéro du lot")})})
        Me.OleDbDataAdapter4.UpdateCommand = Me.OleDbUpdateCommand4
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT [Date désirée], [Numéro du lot] FROM [Numéro lot caisses portes]"
        Me.OleDbSelectCommand4.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand4
        '
        Me.OleDbInsertCommand4.CommandText = "INSERT INTO [Numéro lot caisses portes] ([Date désirée]) VALUES (?)"
        Me.OleDbInsertCommand4.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Date_désirée", System.Data.OleDb.OleDbType.[Date], 0, "Date désirée"))
        '
        'OleDbUpdateCommand4
        '
        Me.OleDbUpdateCommand4.CommandText = "UPDATE [Numéro lot caisses portes] SET [Date désirée] = ? WHERE ([Numéro du lot] = ?)"
        Me.OleDbUpdateCommand4.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Date_désirée", System.Data.OleDb.OleDbType.[Date], 0, "Date désirée"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numéro_du_lot", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numéro du lot", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand4
        '
        Me.OleDbDeleteCommand4.CommandText = "DELETE FROM [Numéro lot caisses portes] WHERE ([Numéro du lot] = ?)"
        Me.OleDbDeleteCommand4.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numéro_du_lot", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numéro du lot", System.Data.DataRowVersion.Original, Nothing))
        '
        'DataSet41
        '
        Me.DataSet41.DataSetName = "DataSet4"
        '
        'OleDbDataAdapter5
        '
        Me.OleDbDataAdapter5.DeleteCommand = Me.OleDbDeleteCommand5
        Me.OleDbDataAdapter5.InsertCommand = Me.OleDbInsertCommand5
        Me.OleDbDataAdapter5.SelectCommand = Me.OleDbSelectCommand5
        Me.OleDbDataAdapter5.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Efficacité production lots ordinaires", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Numéro de lot", "Numéro de lot"), New System.Data.Common.DataColumnMapping("Temps réel", "Temps réel")})})
        Me.OleDbDataAdapter5.UpdateCommand = Me.OleDbUpdateCommand5
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT [Numéro de lot], [Temps réel] FROM [Efficacité production lots ordinaires]"
        Me.OleDbSelectCommand5.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand5
        '
        Me.OleDbInsertCommand5.CommandText = "INSERT INTO [Efficacité production lots ordinaires] ([Numéro de lot], [Temps réel]) VALUES (?, ?)"
        Me.OleDbInsertCommand5.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Numéro_de_lot", System.Data.OleDb.OleDbType.[Integer], 0, "Numéro de lot"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Temps_réel", System.Data.OleDb.OleDbType.[Integer], 0, "Temps réel"))
        '
        'OleDbUpdateCommand5
        '
        Me.OleDbUpdateCommand5.CommandText = "UPDATE [Efficacité production lots ordinaires] SET [Numéro de lot] = ?, [Temps réel] = ? WHERE ([Numéro de lot] = ?)"
        Me.OleDbUpdateCommand5.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Numéro_de_lot", System.Data.OleDb.OleDbType.[Integer], 0, "Numéro de lot"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Temps_réel", System.Data.OleDb.OleDbType.[Integer], 0, "Temps réel"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numéro_de_lot", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numéro de lot", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand5
        '
        Me.OleDbDeleteCommand5.CommandText = "DELETE FROM [Efficacité production lots ordinaires] WHERE ([Numéro de lot] = ?)"
        Me.OleDbDeleteCommand5.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numéro_de_lot", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numéro de lot", System.Data.DataRowVersion.Original, Nothing))
        '
        'DataSet51
        '
        Me.DataSet51.DataSetName = "DataSet5"
        '
        'OleDbDataAdapter6
        '
        Me.OleDbDataAdapter6.DeleteCommand = Me.OleDbDeleteCommand6
        Me.OleDbDataAdapter6.InsertCommand = Me.OleDbInsertCommand6
        Me.OleDbDataAdapter6.SelectCommand = Me.OleDbSelectCommand6
        Me.OleDbDataAdapter6.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Efficacité production lots portes", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Numéro lot", "Numéro lot"), New System.Data.Common.DataColumnMapping("Temps réel", "Temps réel")})})
        Me.OleDbDataAdapter6.UpdateCommand = Me.OleDbUpdateCommand6
        '
        'OleDbSelectCommand6
        '
        Me.OleDbSelectCommand6.CommandText = "SELECT [Numéro lot], [Temps réel] FROM [Efficacité production lots portes]"
        Me.OleDbSelectCommand6.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand6
        '
        Me.OleDbInsertCommand6.CommandText = "INSERT INTO [Efficacité production lots portes] ([Numéro lot], [Temps réel]) VALUES (?, ?)"
        Me.OleDbInsertCommand6.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Numéro_lot", System.Data.OleDb.OleDbType.[Integer], 0, "Numéro lot"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Temps_réel", System.Data.OleDb.OleDbType.[Integer], 0, "Temps réel"))
        '
        'OleDbUpdateCommand6
        '
        Me.OleDbUpdateCommand6.CommandText = "UPDATE [Efficacité production lots portes] SET [Numéro lot] = ?, [Temps réel] = ? WHERE ([Numéro lot] = ?)"
        Me.OleDbUpdateCommand6.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Numéro_lot", System.Data.OleDb.OleDbType.[Integer], 0, "Numéro lot"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Temps_réel", System.Data.OleDb.OleDbType.[Integer], 0, "Temps réel"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numéro_lot", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numéro lot", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand6
        '
        Me.OleDbDeleteCommand6.CommandText = "DELETE FROM [Efficacité production lots portes] WHERE ([Numéro lot] = ?)"
        Me.OleDbDeleteCommand6.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numéro_lot", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numéro lot", System.Data.DataRowVersion.Original, Nothing))
        '
        'DataSet61
        '
        Me.DataSet61.DataSetName = "DataSet6"
        '
        'OleDbDataAdapter7
        '
        Me.OleDbDataAdapter7.DeleteCommand = Me.OleDbDeleteCommand7
        Me.OleDbDataAdapter7.InsertCommand = Me.OleDbInsertCommand7
        Me.OleDbDataAdapter7.SelectCommand = Me.OleDbSelectCommand7
        Me.OleDbDataAdapter7.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Description des lots ordinaires", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Numéro de lot", "Numéro de lot"), New System.Data.Common.DataColumnMapping("Numéro de meuble", "Numéro de meuble"), New System.Data.Common.DataColumnMapping("Quantité groupe 1", "Quantité groupe 1"), New System.Data.Common.DataColumnMapping("Quantité groupe 2", "Quantité groupe 2"), New System.Data.Common.DataColumnMapping("Quantité groupe 3", "Quantité groupe 3"), New System.Data.Common.DataColumnMapping("Quantité groupe 4", "Quantité groupe 4")})})
        Me.OleDbDataAdapter7.UpdateCommand = Me.OleDbUpdateCommand7
        '
        'OleDbSelectCommand7
        '
        Me.OleDbSelectCommand7.CommandText = "SELECT [Numéro de lot], [Numéro de meuble], [Quantité groupe 1], [Quantité groupe 2], [Quantité groupe 3], [Quantité groupe 4] FROM [Description des lots ordinaires]"
        Me.OleDbSelectCommand7.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand7
        '
        Me.OleDbInsertCommand7.CommandText = "INSERT INTO [Description des lots ordinaires] ([Numéro de lot], [Numéro de meuble], [Quantité groupe 1], [Quantité groupe 2], [Quantité groupe 3], [Quantité groupe 4]) VALUES (?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand7.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Numéro_de_lot", System.Data.OleDb.OleDbType.[Integer], 0, "Numéro de lot"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Numéro_de_meuble", System.Data.OleDb.OleDbType.VarWChar, 8, "Numéro de meuble"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Quantité_groupe_1", System.Data.OleDb.OleDbType.[Integer], 0, "Quantité groupe 1"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Quantité_groupe_2", System.Data.OleDb.OleDbType.[Integer], 0, "Quantité groupe 2"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Quantité_groupe_3", System.Data.OleDb.OleDbType.[Integer], 0, "Quantité groupe 3"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Quantité_groupe_4", System.Data.OleDb.OleDbType.[Integer], 0, "Quantité groupe 4"))
        '
        'OleDbUpdateCommand7
        '
        Me.OleDbUpdateCommand7.CommandText = "UPDATE [Description des lots ordinaires] SET [Numéro de lot] = ?, [Numéro de meuble] = ?, [Quantité groupe 1] = ?, [Quantité groupe 2] = ?, [Quantité groupe 3] = ?, [Quantité groupe 4] = ? WHERE ([Numéro de lot] = ?) AND ([Numéro de meuble] = ?)"
        Me.OleDbUpdateCommand7.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Numéro_de_lot", System.Data.OleDb.OleDbType.[Integer], 0, "Numéro de lot"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Numéro_de_meuble", System.Data.OleDb.OleDbType.VarWChar, 8, "Numéro de meuble"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Quantité_groupe_1", System.Data.OleDb.OleDbType.[Integer], 0, "Quantité groupe 1"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Quantité_groupe_2", System.Data.OleDb.OleDbType.[Integer], 0, "Quantité groupe 2"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Quantité_groupe_3", System.Data.OleDb.OleDbType.[Integer], 0, "Quantité groupe 3"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Quantité_groupe_4", System.Data.OleDb.OleDbType.[Integer], 0, "Quantité groupe 4"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numéro_de_lot", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numéro de lot", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numéro_de_meuble", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numéro de meuble", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand7
        '
        Me.OleDbDeleteCommand7.CommandText = "DELETE FROM [Description des lots ordinaires] WHERE ([Numéro de lot] = ?) AND ([Numéro de meuble] = ?)"
        Me.OleDbDeleteCommand7.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numéro_de_lot", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numéro de lot", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numéro_de_meuble", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numéro de meuble", System.Data.DataRowVersion.Original, Nothing))
        '
        'DataSet71
        '
        Me.DataSet71.DataSetName = "DataSet7"
        '
        'OleDbDataAdapter8
        '
        Me.OleDbDataAdapter8.DeleteCommand = Me.OleDbDeleteCommand8
        Me.OleDbDataAdapter8.InsertCommand = Me.OleDbInsertCommand8
        Me.OleDbDataAdapter8.SelectCommand = Me.OleDbSelectCommand8
        Me.OleDbDataAdapter8.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Description des lots portes", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Numéro lot", "Numéro lot"), New System.Data.Common.DataColumnMapping("Numéro meuble", "Numéro meuble"), New System.Data.Common.DataColumnMapping("Quantité groupe 1", "Quantité groupe 1"), New System.Data.Common.DataColumnMapping("Quantité groupe 2", "Quantité groupe 2"), New System.Data.Common.DataColumnMapping("Quantité groupe 3", "Quantité groupe 3"), New System.Data.Common.DataColumnMapping("Quantité groupe 4", "Quantité groupe 4")})})
        Me.OleDbDataAdapter8.UpdateCommand = Me.OleDbUpdateCommand8
        '
        'OleDbSelectCommand8
        '
        Me.OleDbSelectCommand8.CommandText = "SELECT [Numéro lot], [Numéro meuble], [Quantité groupe 1], [Quantité groupe 2], [Quantité groupe 3], [Quantité groupe 4] FROM [Description des lots portes]"
        Me.OleDbSelectCommand8.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand8
        '
        Me.OleDbInsertCommand8.CommandText = "INSERT INTO [Description des lots portes] ([Numéro lot], [Numéro meuble], [Quantité groupe 1], [Quantité groupe 2], [Quantité groupe 3], [Quantité groupe 4]) VALUES (?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand8.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Numéro_lot", System.Data.OleDb.OleDbType.[Integer], 0, "Numéro lot"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Numéro_meuble", System.Data.OleDb.OleDbType.VarWChar, 8, "Numéro meuble"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Quantité_groupe_1", System.Data.OleDb.OleDbType.[Integer], 0, "Quantité groupe 1"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Quantité_groupe_2", System.Data.OleDb.OleDbType.[Integer], 0, "Quantité groupe 2"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Quantité_groupe_3", System.Data.OleDb.OleDbType.[Integer], 0, "Quantité groupe 3"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Quantité_groupe_4", System.Data.OleDb.OleDbType.[Integer], 0, "Quantité groupe 4"))
        '
        'OleDbUpdateCommand8
        '
        Me.OleDbUpdateCommand8.CommandText = "UPDATE [Description des lots portes] SET [Numéro lot] = ?, [Numéro meuble] = ?, [Quantité groupe 1] = ?, [Quantité groupe 2] = ?, [Quantité groupe 3] = ?, [Quantité groupe 4] = ? WHERE ([Numéro lot] = ?) AND ([Numéro meuble] = ?)"
        Me.OleDbUpdateCommand8.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Numéro_lot", System.Data.OleDb.OleDbType.[Integer], 0, "Numéro lot"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Numéro_meuble", System.Data.OleDb.OleDbType.VarWChar, 8, "Numéro meuble"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Quantité_groupe_1", System.Data.OleDb.OleDbType.[Integer], 0, "Quantité groupe 1"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Quantité_groupe_2", System.Data.OleDb.OleDbType.[Integer], 0, "Quantité groupe 2"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Quantité_groupe_3", System.Data.OleDb.OleDbType.[Integer], 0, "Quantité groupe 3"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Quantité_groupe_4", System.Data.OleDb.OleDbType.[Integer], 0, "Quantité groupe 4"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numéro_lot", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numéro lot", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numéro_meuble", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numéro meuble", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand8
        '
        Me.OleDbDeleteCommand8.CommandText = "DELETE FROM [Description des lots portes] WHERE ([Numéro lot] = ?) AND ([Numéro meuble] = ?)"
        Me.OleDbDeleteCommand8.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numéro_lot", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numéro lot", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Numéro_meuble", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Numéro meuble", System.Data.DataRowVersion.Original, Nothing))
        '
        'DataSet81
        '
        Me.DataSet81.DataSetName = "DataSet8"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(880, 448)
        Me.Controls.Add(Me.TabControl1)
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "TP2"
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet81, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

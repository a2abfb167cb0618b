' Declares the state of a Windows Forms window built from eight numbered groups of fields, the
' unnumbered first group counting as group 1. Each group has its own typed DataSet instance, an
' OleDbDataAdapter with select, insert, update and delete commands, a TabPage, record text boxes,
' and buttons named Ajouter, Modifier, Effacer, Sauver, G and D. Below the region, each group also
' gets an Integer counter and a typed DataTable field taken from its DataSet class.
' OleDbConnection1 is the only connection field declared. Every control and data field is Friend
' and WithEvents, so handlers can bind to them with Handles clauses.
Imports System.io

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' As a WithEvents field, assigning a new MenuItem here moves any Handles-bound handlers from
    ''' the old object to the new one, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
#Region " Code généré par le Concepteur Windows Form "

    ''' <summary>
    ''' Group 8 starts here. DataSet81 is the instance of the typed TP2.DataSet8 class, and table8
    ''' below holds a table of that same class.
    ''' </summary>
    Friend WithEvents DataSet81 As TP2.DataSet8
    ''' <summary>
    ''' If these four commands are set on OleDbDataAdapter8, Fill runs the select command. Update
    ''' then runs insert, update or delete for each row whose RowState is Added, Modified or
    ''' Deleted.
    ''' </summary>
    Friend WithEvents OleDbDeleteCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter8 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' The txtQuan boxes end in the group digit, and the digit before it numbers the box:
    ''' txtQuan18, 28, 38 and 48 belong to group 8, and txtQuan17 to 47 belong to group 7.
    ''' </summary>
    Friend WithEvents txtQuan48 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtQuan18 As System.Windows.Forms.TextBox
    Friend WithEvents txtQuan28 As System.Windows.Forms.TextBox
    Friend WithEvents txtQuan38 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtNumEnr8 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtNomEnr8 As System.Windows.Forms.TextBox
    Friend WithEvents butAjouter8 As System.Windows.Forms.Button
    Friend WithEvents butModifier8 As System.Windows.Forms.Button
    Friend WithEvents butEffacer8 As System.Windows.Forms.Button
    Friend WithEvents butSauver8 As System.Windows.Forms.Button
    Friend WithEvents butG8 As System.Windows.Forms.Button
    Friend WithEvents butD8 As System.Windows.Forms.Button
    ''' <summary>
    ''' Only groups 7 and 8 declare a cmbMeuble combo box. Groups 5 to 8 declare a cmbLot combo box,
    ''' and groups 1 to 4 declare neither.
    ''' </summary>
    Friend WithEvents cmbLot8 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMeuble8 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' TabPage8 is the page for group 8. Each group has exactly one TabPage, and TabControl1 is the
    ''' only TabControl field.
    ''' </summary>
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Group 7 has the same set of fields as group 8: two combo boxes, four txtQuan boxes, the
    ''' record boxes and the six buttons.
    ''' </summary>
    Friend WithEvents cmbMeuble7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbLot7 As System.Windows.Forms.ComboBox
    Friend WithEvents DataSet71 As TP2.DataSet7
    Friend WithEvents OleDbDeleteCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter7 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents txtQuan17 As System.Windows.Forms.TextBox
    Friend WithEvents txtQuan27 As System.Windows.Forms.TextBox
    Friend WithEvents txtQuan37 As System.Windows.Forms.TextBox
    Friend WithEvents txtQuan47 As System.Windows.Forms.TextBox
    Friend WithEvents txtNumEnr7 As System.Windows.Forms.TextBox
    Friend WithEvents txtNomEnr7 As System.Windows.Forms.TextBox
    Friend WithEvents butAjouter7 As System.Windows.Forms.Button
    Friend WithEvents butModifier7 As System.Windows.Forms.Button
    Friend WithEvents butEffacer7 As System.Windows.Forms.Button
    Friend WithEvents butSauver7 As System.Windows.Forms.Button
    Friend WithEvents butG7 As System.Windows.Forms.Button
    Friend WithEvents butD7 As System.Windows.Forms.Button
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Group 6 matches group 5 in shape: one txtTemps box plus the record boxes, cmbLot and the six
    ''' buttons, but no txtQuan boxes.
    ''' </summary>
    Friend WithEvents DataSet61 As TP2.DataSet6
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter6 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label38 As System.Windows.Forms.Label
    ''' <summary>
    ''' MainMenu1 is the legacy MainMenu type, not a MenuStrip. MenuItem1, MenuItem2 and MenuItem3
    ''' are its item fields.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtTemps6 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtNumEnr6 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtNomEnr6 As System.Windows.Forms.TextBox
    Friend WithEvents butAjouter6 As System.Windows.Forms.Button
    Friend WithEvents butModifier6 As System.Windows.Forms.Button
    Friend WithEvents butEffacer6 As System.Windows.Forms.Button
    Friend WithEvents butSauver6 As System.Windows.Forms.Button
    Friend WithEvents butG6 As System.Windows.Forms.Button
    Friend WithEvents butD6 As System.Windows.Forms.Button
    Friend WithEvents cmbLot6 As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents butG5 As System.Windows.Forms.Button
    Friend WithEvents butD5 As System.Windows.Forms.Button
    Friend WithEvents cmbLot5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtTemps5 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtNumEnr5 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtNomEnr5 As System.Windows.Forms.TextBox
    Friend WithEvents butAjouter5 As System.Windows.Forms.Button
    Friend WithEvents butModifier5 As System.Windows.Forms.Button
    Friend WithEvents butEffacer5 As System.Windows.Forms.Button
    Friend WithEvents butSauver5 As System.Windows.Forms.Button
    Friend WithEvents DataSet51 As TP2.DataSet5
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter5 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Group 4's fields are spread through this block. txtNumEnr4, txtNomEnr4, txtNumLot4 and
    ''' txtDate4 sit beside the group 4 buttons.
    ''' </summary>
    Friend WithEvents txtNumEnr4 As System.Windows.Forms.TextBox
    Friend WithEvents DataSet41 As TP2.DataSet4
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtNumLot4 and txtDate4 mirror group 3's txtNumLot and txtDate, which carry no digit. A
    ''' rename keyed on suffixes would miss group 3's two boxes.
    ''' </summary>
    Friend WithEvents txtNumLot4 As System.Windows.Forms.TextBox
    Friend WithEvents txtDate4 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtNomEnr4 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents butAjouter4 As System.Windows.Forms.Button
    ''' <summary>
    ''' Group 2 has the same dimension boxes as group 1 (txtNom, txtLon, txtProf, txtHaut, txtFac)
    ''' with a 2 suffix. It adds txtPor2, txtLonP2, txtLonT2, txtHautP2, txtProfT2 and txtNbS2,
    ''' which group 1 lacks.
    ''' </summary>
    Friend WithEvents txtNom2 As System.Windows.Forms.TextBox
    Friend WithEvents txtLon2 As System.Windows.Forms.TextBox
    Friend WithEvents butModifier4 As System.Windows.Forms.Button
    Friend WithEvents txtProf2 As System.Windows.Forms.TextBox
    Friend WithEvents txtHaut2 As System.Windows.Forms.TextBox
    Friend WithEvents txtFac2 As System.Windows.Forms.TextBox
    Friend WithEvents txtNumEnr2 As System.Windows.Forms.TextBox
    Friend WithEvents txtNomEnr2 As System.Windows.Forms.TextBox
    Friend WithEvents butAjouter2 As System.Windows.Forms.Button
    Friend WithEvents butModifier2 As System.Windows.Forms.Button
    Friend WithEvents butEffacer2 As System.Windows.Forms.Button
    Friend WithEvents txtPor2 As System.Windows.Forms.TextBox
    Friend WithEvents butSauver2 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents butEffacer4 As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtHautP2 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents butSauver4 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtProfT2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Group 1's fields have no digit: txtNum, txtNom, txtLon, txtProf, txtHaut, txtFac, txtNumEnr,
    ''' txtNomEnr and butAjouter through butD.
    ''' </summary>
    Friend WithEvents txtNum As System.Windows.Forms.TextBox
    Friend WithEvents txtNom As System.Windows.Forms.TextBox
    Friend WithEvents txtLon As System.Windows.Forms.TextBox
    Friend WithEvents txtProf As System.Windows.Forms.TextBox
    Friend WithEvents butG4 As System.Windows.Forms.Button
    Friend WithEvents txtHaut As System.Windows.Forms.TextBox
    Friend WithEvents txtFac As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtNumEnr As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Visual Basic identifiers ignore case, so label8 is the field any code reaches as Label8. No
    ''' separate Label8 field exists.
    ''' </summary>
    Friend WithEvents label8 As System.Windows.Forms.Label
    Friend WithEvents txtNomEnr As System.Windows.Forms.TextBox
    Friend WithEvents butAjouter As System.Windows.Forms.Button
    Friend WithEvents txtLonT2 As System.Windows.Forms.TextBox
    Friend WithEvents butModifier As System.Windows.Forms.Button
    Friend WithEvents butEffacer As System.Windows.Forms.Button
    Friend WithEvents butSauver As System.Windows.Forms.Button
    Friend WithEvents butG As System.Windows.Forms.Button
    Friend WithEvents butD4 As System.Windows.Forms.Button
    Friend WithEvents butD As System.Windows.Forms.Button
    ''' <summary>
    ''' DataSet11 is group 1's typed DataSet1 instance. The table field below uses DataSet1's
    ''' Dimensions_caisses_ordinairesDataTable type.
    ''' </summary>
    Friend WithEvents DataSet11 As TP2.DataSet1
    ''' <summary>
    ''' OleDbConnection1 is the only connection field declared. Whichever adapters are bound to it
    ''' open and close through this one object.
    ''' </summary>
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents txtNbS2 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents txtLonP2 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbDataAdapter2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DataSet21 As TP2.DataSet2
    Friend WithEvents butD2 As System.Windows.Forms.Button
    Friend WithEvents butG2 As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents butD3 As System.Windows.Forms.Button
    Friend WithEvents butG3 As System.Windows.Forms.Button
    Friend WithEvents DataSet31 As TP2.DataSet3
    Friend WithEvents butSauver3 As System.Windows.Forms.Button
    Friend WithEvents butEffacer3 As System.Windows.Forms.Button
    Friend WithEvents butModifier3 As System.Windows.Forms.Button
    Friend WithEvents butAjouter3 As System.Windows.Forms.Button
    Friend WithEvents txtNomEnr3 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtNumEnr3 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtDate and txtNumLot have no digit but belong with the group 3 fields around them, next to
    ''' txtNumEnr3 and txtNomEnr3.
    ''' </summary>
    Friend WithEvents txtDate As System.Windows.Forms.TextBox
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents txtNumLot As System.Windows.Forms.TextBox
    Friend WithEvents OleDbDataAdapter3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents txtNum2 As System.Windows.Forms.TextBox

    'Requis par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

#End Region

    ''' <summary>
    ''' Each group has one Integer counter: nbEnr for group 1, then nbEnr2 to nbEnr8. Visual Basic
    ''' starts each at 0 until code assigns it.
    ''' </summary>
    Private nbEnr As Integer
    Private nbEnr2 As Integer
    Private nbEnr3 As Integer
    Private nbEnr4 As Integer
    Private nbEnr5 As Integer
    Private nbEnr6 As Integer
    Private nbEnr7 As Integer
    Private nbEnr8 As Integer
    ''' <summary>
    ''' These eight fields have no initializer, so each is Nothing until assigned. Reading Rows or
    ''' Count through one before then throws a NullReferenceException.
    ''' </summary>
    Private table As DataSet1.Dimensions_caisses_ordinairesDataTable
    Private table2 As DataSet2.Dimensions_caisses_à_porteDataTable
    Private table3 As DataSet3.Numéro_lot_caisses_ordiDataTable
    Private table4 As DataSet4.Numéro_lot_caisses_portesDataTable
    Private table5 As DataSet5.Efficacité_production_lots_ordinairesDataTable
    Private table6 As DataSet6.Efficacité_production_lots_portesDataTable
    Private table7 As DataSet7.Description_des_lots_ordinairesDataTable
    ''' <summary>
    ''' table8's type is a nested typed DataTable class of DataSet8. Its columns come from that
    ''' class, so values read through its typed row properties are already typed, with no casting
    ''' needed.
    ''' </summary>
    Private table8 As DataSet8.Description_des_lots_portesDataTable

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.NEmployéDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrénomDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FonctionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TitreDeCourtoisieDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDeNaissanceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDembaucheDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdresseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VilleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RégionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodePostalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaysDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TélDomicileDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExtensionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhotoDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.NotesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RendCompteÀDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmployésBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.COMPTOIRDataSet = New connexionEmployeVS2015.COMPTOIRDataSet()
        Me.EmployésTableAdapter = New connexionEmployeVS2015.COMPTOIRDataSetTableAdapters.EmployésTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.COMPTOIRDataSet2 = New connexionEmployeVS2015.COMPTOIRDataSet2()
        Me.DétailsCommandesCompletsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Détails_commandes_completsTableAdapter = New connexionEmployeVS2015.COMPTOIRDataSet2TableAdapters.Détails_commandes_completsTableAdapter()
        Me.NCommandeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RéfProduitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomDuProduitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrixUnitaireDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantitéDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RemiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrixTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployésBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMPTOIRDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMPTOIRDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DétailsCommandesCompletsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NEmployéDataGridViewTextBoxColumn, Me.NomDataGridViewTextBoxColumn, Me.PrénomDataGridViewTextBoxColumn, Me.FonctionDataGridViewTextBoxColumn, Me.TitreDeCourtoisieDataGridViewTextBoxColumn, Me.DateDeNaissanceDataGridViewTextBoxColumn, Me.DateDembaucheDataGridViewTextBoxColumn, Me.AdresseDataGridViewTextBoxColumn, Me.VilleDataGridViewTextBoxColumn, Me.RégionDataGridViewTextBoxColumn, Me.CodePostalDataGridViewTextBoxColumn, Me.PaysDataGridViewTextBoxColumn, Me.TélDomicileDataGridViewTextBoxColumn, Me.ExtensionDataGridViewTextBoxColumn, Me.PhotoDataGridViewImageColumn, Me.NotesDataGridViewTextBoxColumn, Me.RendCompteÀDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.EmployésBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(371, 271)
        Me.DataGridView1.TabIndex = 0
        '
        'NEmployéDataGridViewTextBoxColumn
        '
        Me.NEmployéDataGridViewTextBoxColumn.DataPropertyName = "N° employé"
        Me.NEmployéDataGridViewTextBoxColumn.HeaderText = "N° employé"
        Me.NEmployéDataGridViewTextBoxColumn.Name = "NEmployéDataGridViewTextBoxColumn"
        '
        'NomDataGridViewTextBoxColumn
        '
        Me.NomDataGridViewTextBoxColumn.DataPropertyName = "Nom"
        Me.NomDataGridViewTextBoxColumn.HeaderText = "Nom"
        Me.NomDataGridViewTextBoxColumn.Name = "NomDataGridViewTextBoxColumn"
        '
        'PrénomDataGridViewTextBoxColumn
        '
        Me.PrénomDataGridViewTextBoxColumn.DataPropertyName = "Prénom"
        Me.PrénomDataGridViewTextBoxColumn.HeaderText = "Prénom"
        Me.PrénomDataGridViewTextBoxColumn.Name = "PrénomDataGridViewTextBoxColumn"
        '
        'FonctionDataGridViewTextBoxColumn
        '
        Me.FonctionDataGridViewTextBoxColumn.DataPropertyName = "Fonction"
        Me.FonctionDataGridViewTextBoxColumn.HeaderText = "Fonction"
        Me.FonctionDataGridViewTextBoxColumn.Name = "FonctionDataGridViewTextBoxColumn"
        '
        'TitreDeCourtoisieDataGridViewTextBoxColumn
        '
        Me.TitreDeCourtoisieDataGridViewTextBoxColumn.DataPropertyName = "Titre de courtoisie"
        Me.TitreDeCourtoisieDataGridViewTextBoxColumn.HeaderText = "Titre de courtoisie"
        Me.TitreDeCourtoisieDataGridViewTextBoxColumn.Name = "TitreDeCourtoisieDataGridViewTextBoxColumn"
        '
        'DateDeNaissanceDataGridViewTextBoxColumn
        '
        Me.DateDeNaissanceDataGridViewTextBoxColumn.DataPropertyName = "Date de naissance"
        Me.DateDeNaissanceDataGridViewTextBoxColumn.HeaderText = "Date de naissance"
        Me.DateDeNaissanceDataGridViewTextBoxColumn.Name = "DateDeNaissanceDataGridViewTextBoxColumn"
        '
        'DateDembaucheDataGridViewTextBoxColumn
        '
        Me.DateDembaucheDataGridViewTextBoxColumn.DataPropertyName = "Date d'embauche"
        Me.DateDembaucheDataGridViewTextBoxColumn.HeaderText = "Date d'embauche"
        Me.DateDembaucheDataGridViewTextBoxColumn.Name = "DateDembaucheDataGridViewTextBoxColumn"
        '
        'AdresseDataGridViewTextBoxColumn
        '
        Me.AdresseDataGridViewTextBoxColumn.DataPropertyName = "Adresse"
        Me.AdresseDataGridViewTextBoxColumn.HeaderText = "Adresse"
        Me.AdresseDataGridViewTextBoxColumn.Name = "AdresseDataGridViewTextBoxColumn"
        '
        'VilleDataGridViewTextBoxColumn
        '
        Me.VilleDataGridViewTextBoxColumn.DataPropertyName = "Ville"
        Me.VilleDataGridViewTextBoxColumn.HeaderText = "Ville"
        Me.VilleDataGridViewTextBoxColumn.Name = "VilleDataGridViewTextBoxColumn"
        '
        'RégionDataGridViewTextBoxColumn
        '
        Me.RégionDataGridViewTextBoxColumn.DataPropertyName = "Région"
        Me.RégionDataGridViewTextBoxColumn.HeaderText = "Région"
        Me.RégionDataGridViewTextBoxColumn.Name = "RégionDataGridViewTextBoxColumn"
        '
        'CodePostalDataGridViewTextBoxColumn
        '
        Me.CodePostalDataGridViewTextBoxColumn.DataPropertyName = "Code postal"
        Me.CodePostalDataGridViewTextBoxColumn.HeaderText = "Code postal"
        Me.CodePostalDataGridViewTextBoxColumn.Name = "CodePostalDataGridViewTextBoxColumn"
        '
        'PaysDataGridViewTextBoxColumn
        '
        Me.PaysDataGridViewTextBoxColumn.DataPropertyName = "Pays"
        Me.PaysDataGridViewTextBoxColumn.HeaderText = "Pays"
        Me.PaysDataGridViewTextBoxColumn.Name = "PaysDataGridViewTextBoxColumn"
        '
        'TélDomicileDataGridViewTextBoxColumn
        '
        Me.TélDomicileDataGridViewTextBoxColumn.DataPropertyName = "Tél domicile"
        Me.TélDomicileDataGridViewTextBoxColumn.HeaderText = "Tél domicile"
        Me.TélDomicileDataGridViewTextBoxColumn.Name = "TélDomicileDataGridViewTextBoxColumn"
        '
        'ExtensionDataGridViewTextBoxColumn
        '
        Me.ExtensionDataGridViewTextBoxColumn.DataPropertyName = "Extension"
        Me.ExtensionDataGridViewTextBoxColumn.HeaderText = "Extension"
        Me.ExtensionDataGridViewTextBoxColumn.Name = "ExtensionDataGridViewTextBoxColumn"
        '
        'PhotoDataGridViewImageColumn
        '
        Me.PhotoDataGridViewImageColumn.DataPropertyName = "Photo"
        Me.PhotoDataGridViewImageColumn.HeaderText = "Photo"
        Me.PhotoDataGridViewImageColumn.Name = "PhotoDataGridViewImageColumn"
        '
        'NotesDataGridViewTextBoxColumn
        '
        Me.NotesDataGridViewTextBoxColumn.DataPropertyName = "Notes"
        Me.NotesDataGridViewTextBoxColumn.HeaderText = "Notes"
        Me.NotesDataGridViewTextBoxColumn.Name = "NotesDataGridViewTextBoxColumn"
        '
        'RendCompteÀDataGridViewTextBoxColumn
        '
        Me.RendCompteÀDataGridViewTextBoxColumn.DataPropertyName = "Rend compte à"
        Me.RendCompteÀDataGridViewTextBoxColumn.HeaderText = "Rend compte à"
        Me.RendCompteÀDataGridViewTextBoxColumn.Name = "RendCompteÀDataGridViewTextBoxColumn"
        '
        'EmployésBindingSource
        '
        Me.EmployésBindingSource.DataMember = "Employés"
        Me.EmployésBindingSource.DataSource = Me.COMPTOIRDataSet
        '
        'COMPTOIRDataSet
        '
        Me.COMPTOIRDataSet.DataSetName = "COMPTOIRDataSet"
        Me.COMPTOIRDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmployésTableAdapter
        '
        Me.EmployésTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 289)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(179, 54)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Charger le DataGrid: Employé"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 349)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(132, 54)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Sauvegarder les modifications"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(206, 289)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(163, 54)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Suppression de(s) ligne(s) sélectionnées"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(202, 351)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(181, 50)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Modifier Cellules"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NCommandeDataGridViewTextBoxColumn, Me.RéfProduitDataGridViewTextBoxColumn, Me.NomDuProduitDataGridViewTextBoxColumn, Me.PrixUnitaireDataGridViewTextBoxColumn, Me.QuantitéDataGridViewTextBoxColumn, Me.RemiseDataGridViewTextBoxColumn, Me.PrixTotalDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.DétailsCommandesCompletsBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(395, 17)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(453, 265)
        Me.DataGridView2.TabIndex = 5
        '
        'COMPTOIRDataSet2
        '
        Me.COMPTOIRDataSet2.DataSetName = "COMPTOIRDataSet2"
        Me.COMPTOIRDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DétailsCommandesCompletsBindingSource
        '
        Me.DétailsCommandesCompletsBindingSource.DataMember = "Détails commandes complets"
        Me.DétailsCommandesCompletsBindingSource.DataSource = Me.COMPTOIRDataSet2
        '
        'Détails_commandes_completsTableAdapter
        '
        Me.Détails_commandes_completsTableAdapter.ClearBeforeFill = True
        '
        'NCommandeDataGridViewTextBoxColumn
        '
        Me.NCommandeDataGridViewTextBoxColumn.DataPropertyName = "N° commande"
        Me.NCommandeDataGridViewTextBoxColumn.HeaderText = "N° commande"
        Me.NCommandeDataGridViewTextBoxColumn.Name = "NCommandeDataGridViewTextBoxColumn"
        '
        'RéfProduitDataGridViewTextBoxColumn
        '
        Me.RéfProduitDataGridViewTextBoxColumn.DataPropertyName = "Réf produit"
        Me.RéfProduitDataGridViewTextBoxColumn.HeaderText = "Réf produit"
        Me.RéfProduitDataGridViewTextBoxColumn.Name = "RéfProduitDataGridViewTextBoxColumn"
        '
        'NomDuProduitDataGridViewTextBoxColumn
        '
        Me.NomDuProduitDataGridViewTextBoxColumn.DataPropertyName = "Nom du produit"
        Me.NomDuProduitDataGridViewTextBoxColumn.HeaderText = "Nom du produit"
        Me.NomDuProduitDataGridViewTextBoxColumn.Name = "NomDuProduitDataGridViewTextBoxColumn"
        '
        'PrixUnitaireDataGridViewTextBoxColumn
        '
        Me.PrixUnitaireDataGridViewTextBoxColumn.DataPropertyName = "Prix unitaire"
        Me.PrixUnitaireDataGridViewTextBoxColumn.HeaderText = "Prix unitaire"
        Me.PrixUnitaireDataGridViewTextBoxColumn.Name = "PrixUnitaireDataGridViewTextBoxColumn"
        '
        'QuantitéDataGridViewTextBoxColumn
        '
        Me.QuantitéDataGridViewTextBoxColumn.DataPropertyName = "Quantité"
        Me.QuantitéDataGridViewTextBoxColumn.HeaderText = "Quantité"
        Me.QuantitéDataGridViewTextBoxColumn.Name = "QuantitéDataGridViewTextBoxColumn"
        '
        'RemiseDataGridViewTextBoxColumn
        '
        Me.RemiseDataGridViewTextBoxColumn.DataPropertyName = "Remise (%)"
        Me.RemiseDataGridViewTextBoxColumn.HeaderText = "Remise (%)"
        Me.RemiseDataGridViewTextBoxColumn.Name = "RemiseDataGridViewTextBoxColumn"
        '
        'PrixTotalDataGridViewTextBoxColumn
        '
        Me.PrixTotalDataGridViewTextBoxColumn.DataPropertyName = "PrixTotal"
        Me.PrixTotalDataGridViewTextBoxColumn.HeaderText = "PrixTotal"
        Me.PrixTotalDataGridViewTextBoxColumn.Name = "PrixTotalDataGridViewTextBoxColumn"
        Me.PrixTotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(972, 406)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "Form1"
        Me.Text = "Connexion BD Access VS2015"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployésBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.COMPTOIRDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.COMPTOIRDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DétailsCommandesCompletsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents COMPTOIRDataSet As COMPTOIRDataSet
    Friend WithEvents EmployésBindingSource As BindingSource
    Friend WithEvents EmployésTableAdapter As COMPTOIRDataSetTableAdapters.EmployésTableAdapter
    Friend WithEvents NEmployéDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NomDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PrénomDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FonctionDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TitreDeCourtoisieDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DateDeNaissanceDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DateDembaucheDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AdresseDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents VilleDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RégionDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CodePostalDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PaysDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TélDomicileDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ExtensionDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PhotoDataGridViewImageColumn As DataGridViewImageColumn
    Friend WithEvents NotesDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RendCompteÀDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents COMPTOIRDataSet2 As COMPTOIRDataSet2
    Friend WithEvents DétailsCommandesCompletsBindingSource As BindingSource
    Friend WithEvents Détails_commandes_completsTableAdapter As COMPTOIRDataSet2TableAdapters.Détails_commandes_completsTableAdapter
    Friend WithEvents NCommandeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RéfProduitDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NomDuProduitDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PrixUnitaireDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents QuantitéDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RemiseDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PrixTotalDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class

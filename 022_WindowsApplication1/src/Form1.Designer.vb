Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents ouvrircalib As System.Windows.Forms.Button
    Friend WithEvents ouvrircom As System.Windows.Forms.Button
    Friend WithEvents ouvrirdetcom As System.Windows.Forms.Button
    Friend WithEvents ouvrirprod As System.Windows.Forms.Button
    Friend WithEvents ouvrirven As System.Windows.Forms.Button
    Friend WithEvents ouvrirprodcal As System.Windows.Forms.Button
    Friend WithEvents ouvrirclient As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.ouvrircalib = New System.Windows.Forms.Button
        Me.ouvrirclient = New System.Windows.Forms.Button
        Me.ouvrircom = New System.Windows.Forms.Button
        Me.ouvrirdetcom = New System.Windows.Forms.Button
        Me.ouvrirprod = New System.Windows.Forms.Button
        Me.ouvrirven = New System.Windows.Forms.Button
        Me.ouvrirprodcal = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ouvrircalib
        '
        Me.ouvrircalib.Location = New System.Drawing.Point(48, 200)
        Me.ouvrircalib.Name = "ouvrircalib"
        Me.ouvrircalib.Size = New System.Drawing.Size(152, 32)
        Me.ouvrircalib.TabIndex = 0
        Me.ouvrircalib.Text = "Ouvrir table calibration"
        '
        'ouvrirclient
        '
        Me.ouvrirclient.Location = New System.Drawing.Point(48, 56)
        Me.ouvrirclient.Name = "ouvrirclient"
        Me.ouvrirclient.Size = New System.Drawing.Size(152, 32)
        Me.ouvrirclient.TabIndex = 1
        Me.ouvrirclient.Text = "Ouvrir table clients"
        '
        'ouvrircom
        '
        Me.ouvrircom.Location = New System.Drawing.Point(48, 296)
        Me.ouvrircom.Name = "ouvrircom"
        Me.ouvrircom.Size = New System.Drawing.Size(152, 32)
        Me.ouvrircom.TabIndex = 2
        Me.ouvrircom.Text = "Ouvrir table commandes"
        '
        'ouvrirdetcom
        '
        Me.ouvrirdetcom.Location = New System.Drawing.Point(48, 344)
        Me.ouvrirdetcom.Name = "ouvrirdetcom"
        Me.ouvrirdetcom.Size = New System.Drawing.Size(152, 32)
        Me.ouvrirdetcom.TabIndex = 3
        Me.ouvrirdetcom.Text = "Ouvrir table détails commande"
        '
        'ouvrirprod
        '
        Me.ouvrirprod.Location = New System.Drawing.Point(48, 152)
        Me.ouvrirprod.Name = "ouvrirprod"
        Me.ouvrirprod.Size = New System.Drawing.Size(152, 32)
        Me.ouvrirprod.TabIndex = 4
        Me.ouvrirprod.Text = "Ouvrir table produits"
        '
        'ouvrirven
        '
        Me.ouvrirven.Location = New System.Drawing.Point(48, 104)
        Me.ouvrirven.Name = "ouvrirven"
        Me.ouvrirven.Size = New System.Drawing.Size(152, 32)
        Me.ouvrirven.TabIndex = 5
        Me.ouvrirven.Text = "Ouvrir table vendeurs"
        '
        'ouvrirprodcal
        '
        Me.ouvrirprodcal.Location = New System.Drawing.Point(48, 248)
        Me.ouvrirprodcal.Name = "ouvrirprodcal"
        Me.ouvrirprodcal.Size = New System.Drawing.Size(152, 32)
        Me.ouvrirprodcal.TabIndex = 6
        Me.ouvrirprodcal.Text = "Ouvrir table produit calibrés"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(88, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 23)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Tables"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(296, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Requêtes"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(264, 56)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(152, 32)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Commandes des clients"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(264, 112)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(152, 32)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Profits selon les commandes"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(264, 168)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(152, 32)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Prix coûtant des commandes détaillées"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(264, 224)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(152, 32)
        Me.Button4.TabIndex = 12
        Me.Button4.Text = "Coût unitaire de chaque produit calibré"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(432, 344)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(96, 32)
        Me.Button5.TabIndex = 13
        Me.Button5.Text = "Quitter"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(552, 397)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ouvrirprodcal)
        Me.Controls.Add(Me.ouvrirven)
        Me.Controls.Add(Me.ouvrirprod)
        Me.Controls.Add(Me.ouvrirdetcom)
        Me.Controls.Add(Me.ouvrircom)
        Me.Controls.Add(Me.ouvrirclient)
        Me.Controls.Add(Me.ouvrircalib)
        Me.Name = "Form1"
        Me.Text = "Entreprise Modèle ltée"
        Me.ResumeLayout(False)

    End Sub

End Class

/*
 * Loads a table of monthly video rentals from an Access database, with drama, comedy and action
 * counts per month, into a typed dataset and shows it in a grid. It copies the rows into
 * twelve-slot arrays and draws line, multi-line, histogram, point and pie charts from them onto
 * picture boxes with GDI+. Each tab has a load button that refills the same shared arrays, and one
 * or more draw buttons that read them. The drawing helpers share the Graphics field g, the borders
 * and the scale fields, so the axis maximum must be computed and DessinerAxes called before any
 * label or series helper runs. One tab writes the arrays to a new Excel workbook with a line
 * chart, which can be printed or copied to the clipboard. Another builds a Word report that can
 * paste that clipboard content.
 */
using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Reflection;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic;
using System.Runtime.InteropServices;
using Excel = Microsoft.Office.Interop.Excel;

namespace DessinerGraphiques2
{
	public class Form1 : Form
	{

#region "  Code généré par le Concepteur Windows Form "

		public Form1()
		{
			//Cet appel est requis par le Concepteur Windows Form.
			InitializeComponent();
		}

		//La méthode substituée Dispose du formulaire pour nettoyer la liste des composants.
		protected override void Dispose(bool disposing)
		{
			// Only components added to the container are disposed here; the controls themselves
			// are released through the base form.
			if (disposing)
			{
				if ((components != null))
				{
					components.Dispose();
				}
			}
			base.Dispose(disposing);
		}

		//Requis par le Concepteur Windows Form
		private System.ComponentModel.IContainer components;

		//REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
		//Elle peut être modifiée en utilisant le Concepteur Windows Form.  
		//Ne la modifiez pas en utilisant l'éditeur de code.
		internal System.Windows.Forms.TabControl TabControl1;
		internal System.Windows.Forms.TabPage TabPage1;
		internal System.Windows.Forms.DataGrid DataGrid1;
		internal System.Windows.Forms.Button Button1;
		internal System.Windows.Forms.PictureBox PicGraph;
		internal System.Windows.Forms.Button Button2;
		internal System.Windows.Forms.TabPage TabPage2;
		internal System.Windows.Forms.DataGrid DataGrid2;
		internal System.Windows.Forms.Button Button3;
		internal System.Windows.Forms.Button Button4;
		internal System.Windows.Forms.PictureBox PicGraph2;
		internal System.Windows.Forms.TextBox TextBoxTitre;
		internal System.Windows.Forms.Label Label1;
		internal System.Windows.Forms.TabPage TabPage3;
		internal System.Windows.Forms.DataGrid DataGrid3;
		internal System.Windows.Forms.Button Button5;
		internal System.Windows.Forms.Button Button6;
		internal System.Windows.Forms.PictureBox PicGraph3;
		internal System.Windows.Forms.TabPage TabPage4;
		internal System.Windows.Forms.DataGrid DataGrid4;
		internal System.Windows.Forms.Button Button7;
		internal System.Windows.Forms.Button Button8;
		internal System.Windows.Forms.Label Label2;
		internal System.Windows.Forms.TextBox TextBoxMOIS;
		internal System.Windows.Forms.PictureBox PicGraph4;
		internal System.Windows.Forms.TabPage TabPage5;
		internal System.Windows.Forms.DataGrid DataGrid5;
		internal System.Windows.Forms.Button Button9;
		internal System.Windows.Forms.Button Button10;
		internal System.Windows.Forms.PictureBox PicGraph5;
		internal System.Windows.Forms.TabPage TabPage6;
		internal System.Windows.Forms.DataGrid DataGrid6;
		internal System.Windows.Forms.Button Button11;
		internal System.Windows.Forms.Button Button12;
		internal System.Windows.Forms.CheckBox CheckExcelOuvert;
		internal System.Windows.Forms.CheckBox CheckPrint;
		internal System.Windows.Forms.CheckBox CheckWorkBookOuvert;
        /// <summary>
        /// The adapter maps the source columns action, comédie, drame and mois onto the
        /// tableLocationMois table of the dataset; the handlers below only call Fill on it, so only
        /// the select command runs.
        /// </summary>
        internal System.Data.OleDb.OleDbDataAdapter OleDbDataAdapter1;
        internal System.Data.OleDb.OleDbCommand OleDbSelectCommand1;
        internal System.Data.OleDb.OleDbCommand OleDbInsertCommand1;
        internal System.Data.OleDb.OleDbCommand OleDbUpdateCommand1;
        internal System.Data.OleDb.OleDbCommand OleDbDeleteCommand1;
        internal System.Data.OleDb.OleDbConnection OleDbConnection1;
		internal DataSet1 DataSet11;
		internal System.Windows.Forms.CheckBox CheckCopierGraph;
		internal System.Windows.Forms.CheckBox CheckPrintRapport;
		internal System.Windows.Forms.Button Button13;
        internal System.Windows.Forms.Label Label3;
		internal System.Windows.Forms.Label Label4;
		internal System.Windows.Forms.TextBox TextBoxINTRO;
		internal System.Windows.Forms.TextBox TextBoxTitreRapport;
        //Elle peut être modifiée en utilisant le Concepteur Windows Form. 
        //Ne la modifiez pas en utilisant l'éditeur de code.
        [System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(Form1));
            this.TabControl1 = new System.Windows.Forms.TabControl();
            this.TabPage1 = new System.Windows.Forms.TabPage();
            this.Button2 = new System.Windows.Forms.Button();
            this.PicGraph = new System.Windows.Forms.PictureBox();
            this.Button1 = new System.Windows.Forms.Button();
            this.DataGrid1 = new System.Windows.Forms.DataGrid();
            this.TabPage5 = new System.Windows.Forms.TabPage();
            this.PicGraph5 = new System.Windows.Forms.PictureBox();
            this.Button10 = new System.Windows.Forms.Button();
            this.Button9 = new System.Windows.Forms.Button();
            this.DataGrid5 = new System.Windows.Forms.DataGrid();
            this.TabPage6 = new System.Windows.Forms.TabPage();
            this.Label4 = new System.Windows.Forms.Label();
            this.Label3 = new System.Windows.Forms.Label();
            this.TextBoxINTRO = new System.Windows.Forms.TextBox();
            this.TextBoxTitreRapport = new System.Windows.Forms.TextBox();
            this.Button13 = new System.Windows.Forms.Button();
            this.CheckPrintRapport = new System.Windows.Forms.CheckBox();
            this.CheckCopierGraph = new System.Windows.Forms.CheckBox();
            this.CheckPrint = new System.Windows.Forms.CheckBox();
            this.CheckWorkBookOuvert = new System.Windows.Forms.CheckBox();
            this.CheckExcelOuvert = new System.Windows.Forms.CheckBox();
            this.Button12 = new System.Windows.Forms.Button();
            this.Button11 = new System.Windows.Forms.Button();
            this.DataGrid6 = new System.Windows.Forms.DataGrid();
            this.TabPage2 = new System.Windows.Forms.TabPage();
            this.Label1 = new System.Windows.Forms.Label();
            this.TextBoxTitre = new System.Windows.Forms.TextBox();
            this.PicGraph2 = new System.Windows.Forms.PictureBox();
            this.Button4 = new System.Windows.Forms.Button();
            this.Button3 = new System.Windows.Forms.Button();
            this.DataGrid2 = new System.Windows.Forms.DataGrid();
            this.TabPage4 = new System.Windows.Forms.TabPage();
            this.PicGraph4 = new System.Windows.Forms.PictureBox();
            this.TextBoxMOIS = new System.Windows.Forms.TextBox();
            this.Label2 = new System.Windows.Forms.Label();
            this.Button8 = new System.Windows.Forms.Button();
            this.Button7 = new System.Windows.Forms.Button();
            this.DataGrid4 = new System.Windows.Forms.DataGrid();
            this.TabPage3 = new System.Windows.Forms.TabPage();
            this.PicGraph3 = new System.Windows.Forms.PictureBox();
            this.Button6 = new System.Windows.Forms.Button();
            this.Button5 = new System.Windows.Forms.Button();
            this.DataGrid3 = new System.Windows.Forms.DataGrid();
            this.OleDbDataAdapter1 = new System.Data.OleDb.OleDbDataAdapter();
            this.OleDbDeleteCommand1 = new System.Data.OleDb.OleDbCommand();
            this.OleDbConnection1 = new System.Data.OleDb.OleDbConnection();
            this.OleDbInsertCommand1 = new System.Data.OleDb.OleDbCommand();
            this.OleDbSelectCommand1 = new System.Data.OleDb.OleDbCommand();
            this.OleDbUpdateCommand1 = new System.Data.OleDb.OleDbCommand();
            this.DataSet11 = new DataSet1();
            this.TabControl1.SuspendLayout();
            this.TabPage1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.PicGraph)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.DataGrid1)).BeginInit();
            this.TabPage5.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.PicGraph5)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.DataGrid5)).BeginInit();
            this.TabPage6.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.DataGrid6)).BeginInit();
            this.TabPage2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.PicGraph2)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.DataGrid2)).BeginInit();
            this.TabPage4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.PicGraph4)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.DataGrid4)).BeginInit();
            this.TabPage3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.PicGraph3)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.DataGrid3)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.DataSet11)).BeginInit();
            this.SuspendLayout();
            // 
            // TabControl1
            // 
            this.TabControl1.Controls.Add(this.TabPage1);
            this.TabControl1.Controls.Add(this.TabPage5);
            this.TabControl1.Controls.Add(this.TabPage6);
            this.TabControl1.Controls.Add(this.TabPage2);
            this.TabControl1.Controls.Add(this.TabPage4);
            this.TabControl1.Controls.Add(this.TabPage3);
            this.TabControl1.Location = new System.Drawing.Point(16, 32);
            this.TabControl1.Name = "TabControl1";
            this.TabControl1.SelectedIndex = 0;
            this.TabControl1.Size = new System.Drawing.Size(744, 392);
            this.TabControl1.TabIndex = 0;
            // 
            // TabPage1
            // 
            this.TabPage1.Controls.Add(this.Button2);
            this.TabPage1.Controls.Add(this.PicGraph);
            this.TabPage1.Controls.Add(this.Button1);
            this.TabPage1.Controls.Add(this.DataGrid1);
            this.TabPage1.Location = new System.Drawing.Point(4, 22);
            this.TabPage1.Name = "TabPage1";
            this.TabPage1.Size = new System.Drawing.Size(736, 366);
            this.TabPage1.TabIndex = 0;
            this.TabPage1.Text = "Affiche Graphique Ligne";
            // 
            // Button2
            // 
            this.Button2.Location = new System.Drawing.Point(88, 216);
            this.Button2.Name = "Button2";
            this.Button2.Size = new System.Drawing.Size(112, 48);
            this.Button2.TabIndex = 3;
            this.Button2.Text = "Dessiner Graphique Location Totale";
            this.Button2.Click += new System.EventHandler(this.Button2_Click);
            // 
            // PicGraph
            // 
            this.PicGraph.Location = new System.Drawing.Point(264, 8);
            this.PicGraph.Name = "PicGraph";
            this.PicGraph.Size = new System.Drawing.Size(464, 352);
            this.PicGraph.TabIndex = 2;
            this.PicGraph.TabStop = false;
            // 
            // Button1
            // 
            this.Button1.Location = new System.Drawing.Point(16, 216);
            this.Button1.Name = "Button1";
            this.Button1.Size = new System.Drawing.Size(64, 48);
            this.Button1.TabIndex = 1;
            this.Button1.Text = "Charger";
            this.Button1.Click += new System.EventHandler(this.Button1_Click);
            // 
            // DataGrid1
            // 
            this.DataGrid1.DataMember = "";
            this.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText;
            this.DataGrid1.Location = new System.Drawing.Point(8, 8);
            this.DataGrid1.Name = "DataGrid1";
            this.DataGrid1.Size = new System.Drawing.Size(248, 184);
            this.DataGrid1.TabIndex = 0;
            // 
            // TabPage5
            // 
            this.TabPage5.Controls.Add(this.PicGraph5);
            this.TabPage5.Controls.Add(this.Button10);
            this.TabPage5.Controls.Add(this.Button9);
            this.TabPage5.Controls.Add(this.DataGrid5);
            this.TabPage5.Location = new System.Drawing.Point(4, 22);
            this.TabPage5.Name = "TabPage5";
            this.TabPage5.Size = new System.Drawing.Size(736, 366);
            this.TabPage5.TabIndex = 4;
            this.TabPage5.Text = "Afficher Graphique Points";
            // 
            // PicGraph5
            // 
            this.PicGraph5.Location = new System.Drawing.Point(272, 0);
            this.PicGraph5.Name = "PicGraph5";
            this.PicGraph5.Size = new System.Drawing.Size(464, 360);
            this.PicGraph5.TabIndex = 3;
            this.PicGraph5.TabStop = false;
            // 
            // Button10
            // 
            this.Button10.Location = new System.Drawing.Point(112, 240);
            this.Button10.Name = "Button10";
            this.Button10.Size = new System.Drawing.Size(96, 64);
            this.Button10.TabIndex = 2;
            this.Button10.Text = "Afficher Graphique Points";
            this.Button10.Click += new System.EventHandler(this.Button10_Click);
            // 
            // Button9
            // 
            this.Button9.Location = new System.Drawing.Point(16, 240);
            this.Button9.Name = "Button9";
            this.Button9.Size = new System.Drawing.Size(64, 64);
            this.Button9.TabIndex = 1;
            this.Button9.Text = "Charger";
            this.Button9.Click += new System.EventHandler(this.Button9_Click);
            // 
            // DataGrid5
            // 
            this.DataGrid5.DataMember = "";
            this.DataGrid5.HeaderForeColor = System.Drawing.SystemColors.ControlText;
            this.DataGrid5.Location = new System.Drawing.Point(0, 0);
            this.DataGrid5.Name = "DataGrid5";
            this.DataGrid5.Size = new System.Drawing.Size(272, 208);
            this.DataGrid5.TabIndex = 0;
            // 
            // TabPage6
            // 
            this.TabPage6.Controls.Add(this.Label4);
            this.TabPage6.Controls.Add(this.Label3);
            this.TabPage6.Controls.Add(this.TextBoxINTRO);
            this.TabPage6.Controls.Add(this.TextBoxTitreRapport);
            this.TabPage6.Controls.Add(this.Button13);
            this.TabPage6.Controls.Add(this.CheckPrintRapport);
            this.TabPage6.Controls.Add(this.CheckCopierGraph);
            this.TabPage6.Controls.Add(this.CheckPrint);
            this.TabPage6.Controls.Add(this.CheckWorkBookOuvert);
            this.TabPage6.Controls.Add(this.CheckExcelOuvert);
            this.TabPage6.Controls.Add(this.Button12);
            this.TabPage6.Controls.Add(this.Button11);
            this.TabPage6.Controls.Add(this.DataGrid6);
            this.TabPage6.Location = new System.Drawing.Point(4, 22);
            this.TabPage6.Name = "TabPage6";
            this.TabPage6.Size = new System.Drawing.Size(736, 366);
            this.TabPage6.TabIndex = 5;
            this.TabPage6.Text = "Afficher Graphique Lignes EXCEL";
            // 
            // Label4
            // 
            this.Label4.Location = new System.Drawing.Point(176, 328);
            this.Label4.Name = "Label4";
            this.Label4.Size = new System.Drawing.Size(136, 24);
            this.Label4.TabIndex = 15;
            this.Label4.Text = "Introduction du rapport";
            // 
            // Label3
            // 
            this.Label3.Location = new System.Drawing.Point(288, 288);
            this.Label3.Name = "Label3";
            this.Label3.Size = new System.Drawing.Size(72, 24);
            this.Label3.TabIndex = 14;
            this.Label3.Text = "Titre rapport";
            // 
            // TextBoxINTRO
            // 
            this.TextBoxINTRO.Location = new System.Drawing.Point(320, 320);
            this.TextBoxINTRO.Multiline = true;
            this.TextBoxINTRO.Name = "TextBoxINTRO";
            this.TextBoxINTRO.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.TextBoxINTRO.ScrollBars = System.Windows.Forms.ScrollBars.Both;
            this.TextBoxINTRO.Size = new System.Drawing.Size(304, 40);
            this.TextBoxINTRO.TabIndex = 13;
            // 
            // TextBoxTitreRapport
            // 
            this.TextBoxTitreRapport.Location = new System.Drawing.Point(376, 288);
            this.TextBoxTitreRapport.Name = "TextBoxTitreRapport";
            this.TextBoxTitreRapport.Size = new System.Drawing.Size(240, 20);
            this.TextBoxTitreRapport.TabIndex = 12;
            // 
            // Button13
            // 
            this.Button13.Location = new System.Drawing.Point(552, 224);
            this.Button13.Name = "Button13";
            this.Button13.Size = new System.Drawing.Size(88, 56);
            this.Button13.TabIndex = 11;
            this.Button13.Text = "Générer Rapport Word";
            this.Button13.Click += new System.EventHandler(this.Button13_Click);
            // 
            // CheckPrintRapport
            // 
            this.CheckPrintRapport.Location = new System.Drawing.Point(24, 304);
            this.CheckPrintRapport.Name = "CheckPrintRapport";
            this.CheckPrintRapport.Size = new System.Drawing.Size(136, 24);
            this.CheckPrintRapport.TabIndex = 10;
            this.CheckPrintRapport.Text = "Imprimer rapport?";
            // 
            // CheckCopierGraph
            // 
            this.CheckCopierGraph.Location = new System.Drawing.Point(24, 280);
            this.CheckCopierGraph.Name = "CheckCopierGraph";
            this.CheckCopierGraph.Size = new System.Drawing.Size(224, 24);
            this.CheckCopierGraph.TabIndex = 9;
            this.CheckCopierGraph.Text = "Copier Graphique dans presse-papier ?";
            // 
            // CheckPrint
            // 
            this.CheckPrint.Location = new System.Drawing.Point(24, 256);
            this.CheckPrint.Name = "CheckPrint";
            this.CheckPrint.Size = new System.Drawing.Size(144, 24);
            this.CheckPrint.TabIndex = 8;
            this.CheckPrint.Text = "Imprimer le graphique ?";
            // 
            // CheckWorkBookOuvert
            // 
            this.CheckWorkBookOuvert.Location = new System.Drawing.Point(24, 232);
            this.CheckWorkBookOuvert.Name = "CheckWorkBookOuvert";
            this.CheckWorkBookOuvert.Size = new System.Drawing.Size(152, 24);
            this.CheckWorkBookOuvert.TabIndex = 7;
            this.CheckWorkBookOuvert.Text = "WorkBook reste ouvert ?";
            // 
            // CheckExcelOuvert
            // 
            this.CheckExcelOuvert.Location = new System.Drawing.Point(24, 208);
            this.CheckExcelOuvert.Name = "CheckExcelOuvert";
            this.CheckExcelOuvert.Size = new System.Drawing.Size(152, 24);
            this.CheckExcelOuvert.TabIndex = 6;
            this.CheckExcelOuvert.Text = "Excel reste ouvert ?";
            // 
            // Button12
            // 
            this.Button12.Location = new System.Drawing.Point(424, 224);
            this.Button12.Name = "Button12";
            this.Button12.Size = new System.Drawing.Size(104, 56);
            this.Button12.TabIndex = 2;
            this.Button12.Text = "Afficher Graphique Lignes EXCEL";
            this.Button12.Click += new System.EventHandler(this.Button12_Click);
            // 
            // Button11
            // 
            this.Button11.Location = new System.Drawing.Point(256, 224);
            this.Button11.Name = "Button11";
            this.Button11.Size = new System.Drawing.Size(72, 56);
            this.Button11.TabIndex = 1;
            this.Button11.Text = "Charger";
            this.Button11.Click += new System.EventHandler(this.Button11_Click);
            // 
            // DataGrid6
            // 
            this.DataGrid6.DataMember = "";
            this.DataGrid6.HeaderForeColor = System.Drawing.SystemColors.ControlText;
            this.DataGrid6.Location = new System.Drawing.Point(0, 0);
            this.DataGrid6.Name = "DataGrid6";
            this.DataGrid6.Size = new System.Drawing.Size(736, 208);
            this.DataGrid6.TabIndex = 0;
            // 
            // TabPage2
            // 
            this.TabPage2.Controls.Add(this.Label1);
            this.TabPage2.Controls.Add(this.TextBoxTitre);
            this.TabPage2.Controls.Add(this.PicGraph2);
            this.TabPage2.Controls.Add(this.Button4);
            this.TabPage2.Controls.Add(this.Button3);
            this.TabPage2.Controls.Add(this.DataGrid2);
            this.TabPage2.Location = new System.Drawing.Point(4, 22);
            this.TabPage2.Name = "TabPage2";
            this.TabPage2.Size = new System.Drawing.Size(736, 366);
            this.TabPage2.TabIndex = 1;
            this.TabPage2.Text = "Affiche Graphique Lignes";
            // 
            // Label1
            // 
            this.Label1.Location = new System.Drawing.Point(24, 272);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(200, 32);
            this.Label1.TabIndex = 5;
            this.Label1.Text = "TITRE DU GRAPHIQUE";
            this.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // TextBoxTitre
            // 
            this.TextBoxTitre.Location = new System.Drawing.Point(24, 312);
            this.TextBoxTitre.Name = "TextBoxTitre";
            this.TextBoxTitre.Size = new System.Drawing.Size(200, 20);
            this.TextBoxTitre.TabIndex = 4;
            // 
            // PicGraph2
            // 
            this.PicGraph2.Location = new System.Drawing.Point(248, 8);
            this.PicGraph2.Name = "PicGraph2";
            this.PicGraph2.Size = new System.Drawing.Size(480, 352);
            this.PicGraph2.TabIndex = 3;
            this.PicGraph2.TabStop = false;
            // 
            // Button4
            // 
            this.Button4.Location = new System.Drawing.Point(112, 208);
            this.Button4.Name = "Button4";
            this.Button4.Size = new System.Drawing.Size(96, 48);
            this.Button4.TabIndex = 2;
            this.Button4.Text = "Dessiner Graphique Toute Catégorie";
            this.Button4.Click += new System.EventHandler(this.Button4_Click);
            // 
            // Button3
            // 
            this.Button3.Location = new System.Drawing.Point(16, 208);
            this.Button3.Name = "Button3";
            this.Button3.Size = new System.Drawing.Size(72, 48);
            this.Button3.TabIndex = 1;
            this.Button3.Text = "Charger";
            this.Button3.Click += new System.EventHandler(this.Button3_Click);
            // 
            // DataGrid2
            // 
            this.DataGrid2.DataMember = "";
            this.DataGrid2.HeaderForeColor = System.Drawing.SystemColors.ControlText;
            this.DataGrid2.Location = new System.Drawing.Point(0, 0);
            this.DataGrid2.Name = "DataGrid2";
            this.DataGrid2.Size = new System.Drawing.Size(240, 184);
            this.DataGrid2.TabIndex = 0;
            // 
            // TabPage4
            // 
            this.TabPage4.Controls.Add(this.PicGraph4);
            this.TabPage4.Controls.Add(this.TextBoxMOIS);
            this.TabPage4.Controls.Add(this.Label2);
            this.TabPage4.Controls.Add(this.Button8);
            this.TabPage4.Controls.Add(this.Button7);
            this.TabPage4.Controls.Add(this.DataGrid4);
            this.TabPage4.Location = new System.Drawing.Point(4, 22);
            this.TabPage4.Name = "TabPage4";
            this.TabPage4.Size = new System.Drawing.Size(736, 366);
            this.TabPage4.TabIndex = 3;
            this.TabPage4.Text = "Afficher Graphique PIE";
            // 
            // PicGraph4
            // 
            this.PicGraph4.Location = new System.Drawing.Point(264, 0);
            this.PicGraph4.Name = "PicGraph4";
            this.PicGraph4.Size = new System.Drawing.Size(472, 368);
            this.PicGraph4.TabIndex = 5;
            this.PicGraph4.TabStop = false;
            // 
            // TextBoxMOIS
            // 
            this.TextBoxMOIS.Location = new System.Drawing.Point(104, 296);
            this.TextBoxMOIS.Name = "TextBoxMOIS";
            this.TextBoxMOIS.Size = new System.Drawing.Size(64, 20);
            this.TextBoxMOIS.TabIndex = 4;
            // 
            // Label2
            // 
            this.Label2.Location = new System.Drawing.Point(16, 288);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(72, 48);
            this.Label2.TabIndex = 3;
            this.Label2.Text = "Sélectionner le mois (entre 0-11)";
            this.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Button8
            // 
            this.Button8.Location = new System.Drawing.Point(128, 208);
            this.Button8.Name = "Button8";
            this.Button8.Size = new System.Drawing.Size(104, 56);
            this.Button8.TabIndex = 2;
            this.Button8.Text = "Afficher Graphique PIE";
            this.Button8.Click += new System.EventHandler(this.Button8_Click);
            // 
            // Button7
            // 
            this.Button7.Location = new System.Drawing.Point(16, 208);
            this.Button7.Name = "Button7";
            this.Button7.Size = new System.Drawing.Size(88, 56);
            this.Button7.TabIndex = 1;
            this.Button7.Text = "Charger";
            this.Button7.Click += new System.EventHandler(this.Button7_Click);
            // 
            // DataGrid4
            // 
            this.DataGrid4.DataMember = "";
            this.DataGrid4.HeaderForeColor = System.Drawing.SystemColors.ControlText;
            this.DataGrid4.Location = new System.Drawing.Point(0, 0);
            this.DataGrid4.Name = "DataGrid4";
            this.DataGrid4.Size = new System.Drawing.Size(264, 192);
            this.DataGrid4.TabIndex = 0;
            // 
            // TabPage3
            // 
            this.TabPage3.Controls.Add(this.PicGraph3);
            this.TabPage3.Controls.Add(this.Button6);
            this.TabPage3.Controls.Add(this.Button5);
            this.TabPage3.Controls.Add(this.DataGrid3);
            this.TabPage3.Location = new System.Drawing.Point(4, 22);
            this.TabPage3.Name = "TabPage3";
            this.TabPage3.Size = new System.Drawing.Size(736, 366);
            this.TabPage3.TabIndex = 2;
            this.TabPage3.Text = "Affiche Graphique HISTO";
            // 
            // PicGraph3
            // 
            this.PicGraph3.Location = new System.Drawing.Point(240, 0);
            this.PicGraph3.Name = "PicGraph3";
            this.PicGraph3.Size = new System.Drawing.Size(496, 368);
            this.PicGraph3.TabIndex = 3;
            this.PicGraph3.TabStop = false;
            // 
            // Button6
            // 
            this.Button6.Location = new System.Drawing.Point(104, 200);
            this.Button6.Name = "Button6";
            this.Button6.Size = new System.Drawing.Size(104, 56);
            this.Button6.TabIndex = 2;
            this.Button6.Text = "Afficher HISTO Locations Totales";
            this.Button6.Click += new System.EventHandler(this.Button6_Click);
            // 
            // Button5
            // 
            this.Button5.Location = new System.Drawing.Point(16, 200);
            this.Button5.Name = "Button5";
            this.Button5.Size = new System.Drawing.Size(72, 56);
            this.Button5.TabIndex = 1;
            this.Button5.Text = "Charger";
            this.Button5.Click += new System.EventHandler(this.Button5_Click);
            // 
            // DataGrid3
            // 
            this.DataGrid3.DataMember = "";
            this.DataGrid3.HeaderForeColor = System.Drawing.SystemColors.ControlText;
            this.DataGrid3.Location = new System.Drawing.Point(0, 0);
            this.DataGrid3.Name = "DataGrid3";
            this.DataGrid3.Size = new System.Drawing.Size(232, 176);
            this.DataGrid3.TabIndex = 0;
            // 
            // OleDbDataAdapter1
            // 
            this.OleDbDataAdapter1.DeleteCommand = this.OleDbDeleteCommand1;
            this.OleDbDataAdapter1.InsertCommand = this.OleDbInsertCommand1;
            this.OleDbDataAdapter1.SelectCommand = this.OleDbSelectCommand1;
            this.OleDbDataAdapter1.TableMappings.AddRange(new System.Data.Common.DataTableMapping[] {
            new System.Data.Common.DataTableMapping("Table", "tableLocationMois", new System.Data.Common.DataColumnMapping[] {
                        new System.Data.Common.DataColumnMapping("action", "action"),
                        new System.Data.Common.DataColumnMapping("comédie", "comédie"),
                        new System.Data.Common.DataColumnMapping("drame", "drame"),
                        new System.Data.Common.DataColumnMapping("mois", "mois")})});
            this.OleDbDataAdapter1.UpdateCommand = this.OleDbUpdateCommand1;
            // 
            // OleDbDeleteCommand1
            // 
            this.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText");
            this.OleDbDeleteCommand1.Connection = this.OleDbConnection1;
            this.OleDbDeleteCommand1.Parameters.AddRange(new System.Data.OleDb.OleDbParameter[] {
            new System.Data.OleDb.OleDbParameter("IsNull_action", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, 0, 0, "action", System.Data.DataRowVersion.Original, true, null),
            new System.Data.OleDb.OleDbParameter("Original_action", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, 0, 0, "action", System.Data.DataRowVersion.Original, false, null),
            new System.Data.OleDb.OleDbParameter("IsNull_comédie", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, 0, 0, "comédie", System.Data.DataRowVersion.Original, true, null),
            new System.Data.OleDb.OleDbParameter("Original_comédie", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, 0, 0, "comédie", System.Data.DataRowVersion.Original, false, null),
            new System.Data.OleDb.OleDbParameter("IsNull_drame", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, 0, 0, "drame", System.Data.DataRowVersion.Original, true, null),
            new System.Data.OleDb.OleDbParameter("Original_drame", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, 0, 0, "drame", System.Data.DataRowVersion.Original, false, null),
            new System.Data.OleDb.OleDbParameter("Original_mois", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, 0, 0, "mois", System.Data.DataRowVersion.Original, false, null)});
            // 
            // OleDbConnection1
            // 
            this.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\\Users\\utilisateur\\Desktop\\PRO1024\\DessinerG" +
                "raphiques2\\bdLOCATIONVIDEO.mdb";
            // 
            // OleDbInsertCommand1
            // 
            this.OleDbInsertCommand1.CommandText = "INSERT INTO `tableLocationMois` (`action`, `comédie`, `drame`, `mois`) VALUES (?, ?" +
                ", ?, ?)";
            this.OleDbInsertCommand1.Connection = this.OleDbConnection1;
            this.OleDbInsertCommand1.Parameters.AddRange(new System.Data.OleDb.OleDbParameter[] {
            new System.Data.OleDb.OleDbParameter("action", System.Data.OleDb.OleDbType.Integer, 0, "action"),
            new System.Data.OleDb.OleDbParameter("comédie", System.Data.OleDb.OleDbType.Integer, 0, "comédie"),
            new System.Data.OleDb.OleDbParameter("drame", System.Data.OleDb.OleDbType.Integer, 0, "drame"),
            new System.Data.OleDb.OleDbParameter("mois", System.Data.OleDb.OleDbType.VarWChar, 0, "mois")});
            // 
            // OleDbSelectCommand1
            // 
            this.OleDbSelectCommand1.CommandText = "SELECT action, comédie, drame, mois FROM tableLocationMois";
            this.OleDbSelectCommand1.Connection = this.OleDbConnection1;
            // 
            // OleDbUpdateCommand1
            // 
            this.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText");
            this.OleDbUpdateCommand1.Connection = this.OleDbConnection1;
            this.OleDbUpdateCommand1.Parameters.AddRange(new System.Data.OleDb.OleDbParameter[] {
            new System.Data.OleDb.OleDbParameter("action", System.Data.OleDb.OleDbType.Integer, 0, "action"),
            new System.Data.OleDb.OleDbParameter("comédie", System.Data.OleDb.OleDbType.Integer, 0, "comédie"),
            new System.Data.OleDb.OleDbParameter("drame", System.Data.OleDb.OleDbType.Integer, 0, "drame"),
            new System.Data.OleDb.OleDbParameter("mois", System.Data.OleDb.OleDbType.VarWChar, 0, "mois"),
            new System.Data.OleDb.OleDbParameter("IsNull_action", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, 0, 0, "action", System.Data.DataRowVersion.Original, true, null),
            new System.Data.OleDb.OleDbParameter("Original_action", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, 0, 0, "action", System.Data.DataRowVersion.Original, false, null),
            new System.Data.OleDb.OleDbParameter("IsNull_comédie", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, 0, 0, "comédie", System.Data.DataRowVersion.Original, true, null),
            new System.Data.OleDb.OleDbParameter("Original_comédie", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, 0, 0, "comédie", System.Data.DataRowVersion.Original, false, null),
            new System.Data.OleDb.OleDbParameter("IsNull_drame", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, 0, 0, "drame", System.Data.DataRowVersion.Original, true, null),
            new System.Data.OleDb.OleDbParameter("Original_drame", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, 0, 0, "drame", System.Data.DataRowVersion.Original, false, null),
            new System.Data.OleDb.OleDbParameter("Original_mois", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, 0, 0, "mois", System.Data.DataRowVersion.Original, false, null)});
            // 
            // DataSet11
            // 
            this.DataSet11.DataSetName = "DataSet1";
            this.DataSet11.Locale = new System.Globalization.CultureInfo("fr-CA");
            this.DataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // Form1
            // 
            this.AutoScaleBaseSize = new System.Drawing.Size(5, 13);
            this.ClientSize = new System.Drawing.Size(768, 429);
            this.Controls.Add(this.TabControl1);
            this.Name = "Form1";
            this.Text = "Dessiner Graphiques Location Vidéo";
            this.TabControl1.ResumeLayout(false);
            this.TabPage1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.PicGraph)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.DataGrid1)).EndInit();
            this.TabPage5.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.PicGraph5)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.DataGrid5)).EndInit();
            this.TabPage6.ResumeLayout(false);
            this.TabPage6.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.DataGrid6)).EndInit();
            this.TabPage2.ResumeLayout(false);
            this.TabPage2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.PicGraph2)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.DataGrid2)).EndInit();
            this.TabPage4.ResumeLayout(false);
            this.TabPage4.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.PicGraph4)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.DataGrid4)).EndInit();
            this.TabPage3.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.PicGraph3)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.DataGrid3)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.DataSet11)).EndInit();
            this.ResumeLayout(false);

        }

		#endregion

		#region  Programme d'application 

		/// <summary>
		/// Windows Forms and the COM calls to Excel, Word and the clipboard need a single-threaded
		/// apartment on the UI thread.
		/// </summary>
		[STAThread()]
		public static void Main()
		{
            Application.Run(new Form1());
        }

		/// <summary>
		/// One slot per month, filled in row order by the load handlers; the draw helpers always
		/// read all twelve slots, so a table with fewer rows leaves later slots at their earlier
		/// values, zero before any load.
		/// </summary>
		string[] mois = new string[12];
		int[] drame = new int[12];
		int[] comedie = new int[12];
		int[] action = new int[12];
		/// <summary>
		/// Sum of the three categories for the same slot, computed at load time.
		/// </summary>
		int[] locationTotale = new int[12];
		/// <summary>
		/// Top value of the vertical axis, already rounded up to a whole number of increments by
		/// the Maximum methods; every height is scaled against it.
		/// </summary>
		int locationMaxMois;
		/// <summary>
		/// Value step between vertical ticks, either 100 or 500.
		/// </summary>
		int increment;
		/// <summary>
		/// Ten percent of the picture box width and height, set by DessinerAxes and used by every
		/// later drawing step on the same chart.
		/// </summary>
		int bordureX;
		int bordureY;
		/// <summary>
		/// Shared drawing surface; DessinerAxes and the pie handler dispose the previous one before
		/// creating a new one for the target picture box.
		/// </summary>
		Graphics g;
		Pen crayonB = new Pen(Color.Blue);
		Pen crayonV = new Pen(Color.Green);
		Pen crayonR = new Pen(Color.Red);
		Pen crayonJ = new Pen(Color.Yellow);
		Font police = new Font("Time", 8);
		int nbrec;
		/// <summary>
		/// Set by the Excel tab's load handler.
		/// </summary>
		int nbcol;
		DataSet1.tableLocationMoisDataTable table;

		/// <summary>
		/// Clearing first makes nbrec count only the rows of this load. The arrays have twelve
		/// slots, so the table is expected to hold at most twelve rows. Conversion.Int truncates
		/// each count toward negative infinity before it is stored as an integer.
		/// </summary>
		private void Button1_Click(System.Object sender, System.EventArgs e)
		{
			DataSet11.Clear();
			OleDbDataAdapter1.Fill(DataSet11);
			table = DataSet11.tableLocationMois;
			nbrec = table.Count;
			DataGrid1.DataSource = DataSet11.tableLocationMois;

			//On stocke les données dans les tableaux

			int i = 0;

			while (i <= nbrec - 1)
			{
				mois[i] = Conversions.ToString(table.Rows[i]["mois"]);
                drame[i] = Conversions.ToInteger(Conversion.Int(table.Rows[i]["drame"]));
                comedie[i] = Conversions.ToInteger(Conversion.Int(table.Rows[i]["comédie"]));
                action[i] = Conversions.ToInteger(Conversion.Int(table.Rows[i]["action"]));
				locationTotale[i] = drame[i] + comedie[i] + action[i];
				i = i + 1;
			}

		}

		/// <summary>
		/// Scans every slot and keeps the largest value. Because the running maximum starts at 0,
		/// an array of negative or zero values returns 0. The do-while reads slot 0 before testing
		/// the length, so the array must not be empty.
		/// </summary>
		private int LocationMax(int[] locations)
		{
			//Fonction qui calcule le nombre de location max d'un tableau.

			int locationMax = 0;

			int i = 0;

			do
			{
				if (locations[i] > locationMax)
					locationMax = locations[i];
				i = i + 1;
			} while (i < locations.Length);

			return locationMax;

		}


		/// <summary>
		/// Example: a largest total of 1730 is above 1500, so the step is 500; 1730 / 500 = 3.46,
		/// truncated to 3, plus 1 is 4, giving an axis top of 2000. A largest total of 1500 gives
		/// step 100 and 15 + 1 = 16, so 1600: an exact multiple still moves up one step, and a
		/// maximum of 0 still gives 100.
		/// </summary>
		private void MaximumLocationTotale()
		{

			//Chercher location maximale
			locationMaxMois = LocationMax(locationTotale);

			//Si l'échelle vaut à peu près 2000 location au max par mois
			if (locationMaxMois > 1500)
			{
				//On divise par des intervalles de 500
				increment = 500;
			}
			//Sinon
			else
			{
				//On divise par des intervalles de 100
				increment = 100;
			}

			//Arrondit à l'intervalle supérieur
			locationMaxMois = Conversions.ToInteger(Math.Round((increment * ((Conversion.Int((locationMaxMois / (double)(increment))) + 1)))));


		}

		/// <summary>
		/// Uses the largest single category value rather than the largest total, so the three
		/// category lines fill the plot. Rounding then works as in MaximumLocationTotale.
		/// </summary>
		private void MaximumLocationParCategorie()
		{
			locationMaxMois = 0;

			//Comparer les trois locations maximums pour trouver la plus grande
			if (LocationMax(drame) > locationMaxMois)
				locationMaxMois = LocationMax(drame);
			if (LocationMax(comedie) > locationMaxMois)
				locationMaxMois = LocationMax(comedie);
			if (LocationMax(action) > locationMaxMois)
				locationMaxMois = LocationMax(action);

			//Si l'échelle vaut à peu près 2000 location au max par mois
			if (locationMaxMois > 1500)
			{
				//On divise par des intervalles de 500
				increment = 500;
			}
			//Sinon
			else
			{
				//On divise par des intervalles de 100
				increment = 100;
			}

			//Arrondit à l'intervalle supérieur
			locationMaxMois = Conversions.ToInteger(Math.Round((increment * ((Conversion.Int((locationMaxMois / (double)(increment))) + 1)))));
		}

		/// <summary>
		/// Moves the origin to the bottom-left corner inside the borders. From here on x grows to
		/// the right and heights are drawn at negative y. Example: a box of 464 by 352 gives
		/// borders of 46 and 35, so the origin sits at (46, 317).
		/// </summary>
		private void DessinerAxes(PictureBox PicGraph)
		{

			//Calculer les bordures
			bordureY = Conversions.ToInteger(Math.Round((0.1 * PicGraph.Height)));
			bordureX = Conversions.ToInteger(Math.Round((0.1 * PicGraph.Width)));

			//Dessiner les axes
			if (g != null) g.Dispose();
			g = PicGraph.CreateGraphics();
			g.TranslateTransform(bordureX, PicGraph.Height - bordureY);
			g.DrawLine(crayonB, 0, 0, PicGraph.Width - 2 * bordureX, 0);
			g.DrawLine(crayonB, 0, 0, 0, 0 - PicGraph.Height + 2 * bordureY);
		}

		/// <summary>
		/// The axis width is split into 13 slots and the twelve ticks sit on slots 1 to 12, so the
		/// first month is not on the vertical axis and the last leaves one slot of margin. Example:
		/// 464 - 92 = 372 pixels, so about 28.6 pixels per slot.
		/// </summary>
		private void DessinerlabelH(PictureBox PicGraph)
		{
			int i = 0;

			// Half the tick length, taken from the bottom border; labels are drawn just below the
			// tick.
			float largeurLettres = Conversions.ToSingle(0.2 * bordureY);
            float largeurGraduations = Conversions.ToSingle((PicGraph.Width - 2 * bordureX) / 13.0);

            do
			{
				//Dessiner les graduations horizontales
				g.DrawLine(crayonB, (i + 1) * largeurGraduations, -largeurLettres, (i + 1) * largeurGraduations, largeurLettres);

				//Dessiner les labels des mois
				g.DrawString(mois[i], police, new SolidBrush(Color.Blue),
					(i + 1) * largeurGraduations - police.Height, largeurLettres);

				i = i + 1;
			} while (i <= 11);

		}

		/// <summary>
		/// Ticks are labelled in steps of increment, from one step up to locationMaxMois.
		/// </summary>
		private void DessinerlabelV(PictureBox PicGraph)
		{
			int i = 0;
			float largeurLettres = Conversions.ToSingle(0.2 * bordureX);
            // Because the Maximum methods always round up to at least one increment, this count is
            // 1 or more. For example, 2000 / 500 gives 4 ticks.
            int nbIntervalles = Conversions.ToInteger(Math.Round(Conversion.Int(locationMaxMois / (double)(increment))));
			float distance;

            // The plot height is split into nbIntervalles gaps, so the top tick, labelled
            // locationMaxMois, sits at the end of the axis, where the graphs draw that value. For
            // example, with a height of 352 the border is 35, giving 282 pixels; 282 / 12 is 23.5
            // pixels per tick.
            distance = Conversions.ToSingle((PicGraph.Height - 2 * bordureY) / (double)nbIntervalles);

			do
			{
				//Dessiner les graduations verticales
				g.DrawLine(crayonB, -largeurLettres, -((i + 1) * distance), largeurLettres, -((i + 1) * distance));

				//Dessiner les labels du nb de location
                g.DrawString(Conversion.Str((i + 1) * increment), police, new SolidBrush(Color.Blue),
					-largeurLettres - 2 * police.Height, (float)(-((i + 1) * distance) - police.Height / 2.0));

				// Each label is placed two font heights to the left of the tick and raised by half
				// a font height so it is centred on the tick.
				i = i + 1;
			} while (i <= nbIntervalles - 1);
		}

		/// <summary>
		/// Recomputes the same tick spacing as DessinerlabelV so the title can be centred on the
		/// axis.
		/// </summary>
		private void DessinerTitreAxeV(PictureBox PicGraph)
		{
			float largeurLettres;
			float distance;
            int nbIntervalles;

            largeurLettres = Conversions.ToSingle(0.2 * bordureX);
            nbIntervalles = Conversions.ToInteger(Math.Round(Conversion.Int(locationMaxMois / (double)(increment))));

            distance = Conversions.ToSingle((PicGraph.Height - 2 * bordureY) / (double)nbIntervalles);

            // The rotation stays on g, which is why each draw handler calls this step after its
            // title, legend and series. With the -90 degree turn, x runs up the axis and negative
            // y runs to its left, so the text starts at mid-height and sits left of the tick
            // labels.
            g.RotateTransform(-90);
            g.DrawString("LOCATIONS TOTALES", police, new SolidBrush(Color.Blue),
                (float)(nbIntervalles / 2.0 * distance), -5 * largeurLettres);
		}

		/// <summary>
		/// Draws eleven segments joining the twelve monthly points. Each x position matches a tick
		/// from DessinerlabelH.
		/// </summary>
		private void DessineGraphiqueLigneLocationTotale(PictureBox PicGraph)
		{
			int i = 0;
			float largeurGraduations, a, b;

            largeurGraduations = Conversions.ToSingle((PicGraph.Width - 2 * bordureX) / 13.0);

			do
			{
                // Heights are scaled against locationMaxMois, the top tick's value, so a point
                // lines up with the tick of its value. A locationMaxMois of 0 would divide by zero
                // here.
                a = Conversions.ToSingle(locationTotale[i] / (double)locationMaxMois * (PicGraph.Height - 2 * bordureY));

                // i stops at 10 so that i + 1 reaches the last slot, 11.
                b = Conversions.ToSingle(locationTotale[i + 1] / (double)locationMaxMois * (PicGraph.Height - 2 * bordureY));
                g.DrawLine(crayonV, (i + 1) * largeurGraduations, -a, (i + 2) * largeurGraduations, -b);
				i = i + 1;
			} while (i <= 10);

		}


		/// <summary>
		/// Order matters: the maximum sets the scale fields, the axes create g and move the origin,
		/// and the rotated axis title comes last.
		/// </summary>
		private void Button2_Click(System.Object sender, System.EventArgs e)
		{
			//Affiche graphique en ligne des locations totales

			//Trouver le maximum des locations totales
			MaximumLocationTotale();

			//Dessiner les axes
			DessinerAxes(PicGraph);

			//Dessiner les labels
			DessinerlabelH(PicGraph);
			DessinerlabelV(PicGraph);

			//Dessiner la ligne du graphique
			DessineGraphiqueLigneLocationTotale(PicGraph);

			//Dessiner le titre de l'axe
			DessinerTitreAxeV(PicGraph);

		}

		/// <summary>
		/// Same load as the first tab, shown in this tab's grid; all tabs share the arrays, so a
		/// load on any tab feeds every chart.
		/// </summary>
		private void Button3_Click(System.Object sender, System.EventArgs e)
		{
			DataSet11.Clear();
			OleDbDataAdapter1.Fill(DataSet11);
			table = DataSet11.tableLocationMois;
			nbrec = table.Count;
			DataGrid2.DataSource = DataSet11.tableLocationMois;

			//On stocke les données dans les tableaux

			int i = 0;

			while (i <= nbrec - 1)
			{
				mois[i] = Conversions.ToString(table.Rows[i]["mois"]);
                drame[i] = Conversions.ToInteger(Conversion.Int(table.Rows[i]["drame"]));
                comedie[i] = Conversions.ToInteger(Conversion.Int(table.Rows[i]["comédie"]));
                action[i] = Conversions.ToInteger(Conversion.Int(table.Rows[i]["action"]));
				locationTotale[i] = drame[i] + comedie[i] + action[i];
				i = i + 1;
			}
		}

		/// <summary>
		/// Three passes of the same eleven-segment loop, one per category, in green, red and
		/// yellow, matching the legend rows. The index is reset to 0 between passes.
		/// </summary>
		private void DessineGraphiqueLignesLocationParCategorie(PictureBox PicGraph)
		{
			int i = 0;
			float largeurGraduations;
			float a;
			float b;

            largeurGraduations = Conversions.ToSingle((PicGraph.Width - 2 * bordureX) / 13.0);

			//Dessiner ligne pour les drames
			do
			{
                //Convertir des locations vers des hauteurs pour les dessiner
                a = Conversions.ToSingle(drame[i] / (double)locationMaxMois * (PicGraph.Height - 2 * bordureY));
                b = Conversions.ToSingle(drame[i + 1] / (double)locationMaxMois * (PicGraph.Height - 2 * bordureY));
                g.DrawLine(crayonV, (i + 1) * largeurGraduations, -a, (i + 2) * largeurGraduations, -b);
				i = i + 1;
			} while (i <= 10);

			i = 0;

			//Dessiner ligne pour les comedies
			do
			{
                //Convertir de locations vers des hauteurs pour les dessiner
                a = Conversions.ToSingle(comedie[i] / (double)locationMaxMois * (PicGraph.Height - 2 * bordureY));

                b = Conversions.ToSingle(comedie[i + 1] / (double)locationMaxMois * (PicGraph.Height - 2 * bordureY));
                g.DrawLine(crayonR, (i + 1) * largeurGraduations, -a, (i + 2) * largeurGraduations, -b);
				i = i + 1;
			} while (i <= 10);

			i = 0;

			//Dessiner ligne pour les actions
			do
			{
                //Convertir des locations vers des hauteurs pour les dessiner
                a = Conversions.ToSingle(action[i] / (double)locationMaxMois * (PicGraph.Height - 2 * bordureY));
                b = Conversions.ToSingle(action[i + 1] / (double)locationMaxMois * (PicGraph.Height - 2 * bordureY));
                g.DrawLine(crayonJ, (i + 1) * largeurGraduations, -a, (i + 2) * largeurGraduations, -b);
				i = i + 1;
			} while (i <= 10);

		}

		/// <summary>
		/// The origin sits at the bottom border, so a y of bordureY minus the height puts the text
		/// at the very top edge of the box, a quarter of the axis width to the right of the
		/// vertical axis.
		/// </summary>
		private void InsererTitre(PictureBox PicGraph)
		{
			//Insérer le titre du graph.
			g.DrawString(TextBoxTitre.Text, new System.Drawing.Font("Helvetica", 16), new SolidBrush(Color.Black), (float)((PicGraph.Width - 2 * bordureX) / 4.0), 0 - PicGraph.Height + bordureY);

		}

		/// <summary>
		/// Each legend row is a short line in the series colour, starting at the top end of the
		/// vertical axis, just right of it. Rows are one font height apart, and each word is raised
		/// by half a font height to centre it on its line.
		/// </summary>
		private void InsererLegende(PictureBox PicGraph)
		{
		    int largeurColonneLegende;

			//Calculer la largeur des colonnes de la grille de labels.
            largeurColonneLegende = Conversions.ToInteger(Math.Round(0.2 * bordureX));

			//Insérer les éléments pour la légende en colonne
			g.DrawLine(crayonV, 2 * largeurColonneLegende, 0 - PicGraph.Height + 2 * bordureY,
				3 * largeurColonneLegende, 0 - PicGraph.Height + 2 * bordureY);

			g.DrawString("DRAME", police, new SolidBrush(Color.Black), 3 * largeurColonneLegende + 5,
                    (float)(0 - PicGraph.Height + 2 * bordureY - police.Height / 2.0));

			g.DrawLine(crayonR, 2 * largeurColonneLegende, 0 - PicGraph.Height + 2 * bordureY + police.Height,
				3 * largeurColonneLegende, 0 - PicGraph.Height + 2 * bordureY + police.Height);

			g.DrawString("COMEDIE", police, new SolidBrush(Color.Black), 3 * largeurColonneLegende + 5,
					(float)(0 - PicGraph.Height + 2 * bordureY + police.Height - police.Height / 2.0));

			g.DrawLine(crayonJ, 2 * largeurColonneLegende, 0 - PicGraph.Height + 2 * bordureY + 2 * police.Height,
				3 * largeurColonneLegende, 0 - PicGraph.Height + 2 * bordureY + 2 * police.Height);

			g.DrawString("ACTION", police, new SolidBrush(Color.Black), 3 * largeurColonneLegende + 5,
					(float)(0 - PicGraph.Height + 2 * bordureY + 2 * police.Height - police.Height / 2.0));
		}

		/// <summary>
		/// The title and legend are drawn before DessinerTitreAxeV because that step leaves g
		/// rotated.
		/// </summary>
		private void Button4_Click(System.Object sender, System.EventArgs e)
		{
			//Affiche graphique en lignes des locations par catégorie

			//Trouver le maximum des locations par catégorie
			MaximumLocationParCategorie();

			//Dessiner les axes
			DessinerAxes(PicGraph2);

			//Dessiner les labels
			DessinerlabelH(PicGraph2);
			DessinerlabelV(PicGraph2);

			//Dessiner les lignes du graphique
			DessineGraphiqueLignesLocationParCategorie(PicGraph2);

			//Insérer le titre du graph.
			InsererTitre(PicGraph2);

			//Insérer la légende
			InsererLegende(PicGraph2);

			//Dessiner le titre de l'axe
			DessinerTitreAxeV(PicGraph2);

		}

		/// <summary>
		/// Same load as the other tabs, shown in this tab's grid.
		/// </summary>
		private void Button5_Click(System.Object sender, System.EventArgs e)
		{
			DataSet11.Clear();
			OleDbDataAdapter1.Fill(DataSet11);
			table = DataSet11.tableLocationMois;
			nbrec = table.Count;
			DataGrid3.DataSource = DataSet11.tableLocationMois;

			//On stocke les données dans les tableaux

			int i = 0;

			while (i <= nbrec - 1)
			{
				mois[i] = Conversions.ToString(table.Rows[i]["mois"]);
                drame[i] = Conversions.ToInteger(Conversion.Int(table.Rows[i]["drame"]));
                comedie[i] = Conversions.ToInteger(Conversion.Int(table.Rows[i]["comédie"]));
                action[i] = Conversions.ToInteger(Conversion.Int(table.Rows[i]["action"]));
				locationTotale[i] = drame[i] + comedie[i] + action[i];
				i = i + 1;
			}
		}

		/// <summary>
		/// Bar i is centred on tick i and is one slot wide, so neighbouring bars touch. Its top is
		/// at minus its height and it extends down to the horizontal axis.
		/// </summary>
		private void DessineGraphiqueHistoLigneLocationTotale(PictureBox PicGraph)
		{
			int i = 1;
			float largeurGraduations, distance;

            largeurGraduations = Conversions.ToSingle((PicGraph.Width - 2 * bordureX) / 13.0);

			do
			{
                //Convertir les locations totales en hauteurs pour les dessiner
                distance = Conversions.ToSingle(locationTotale[i - 1] / (double)locationMaxMois * (PicGraph.Height - 2 * bordureY));
                g.DrawRectangle(crayonV, i * largeurGraduations - largeurGraduations / 2, -distance,
					largeurGraduations, distance);
				i = i + 1;
			} while (i <= 12);
		}

		/// <summary>
		/// This chart uses the same total-based scale as the single line chart.
		/// </summary>
		private void Button6_Click(System.Object sender, System.EventArgs e)
		{
			//Affiche graphique en histogramme des locations totales

			//Trouver le maximum des locations totales
			MaximumLocationTotale();

			//Dessiner les axes
			DessinerAxes(PicGraph3);

			//Dessiner les labels
			DessinerlabelH(PicGraph3);
			DessinerlabelV(PicGraph3);

			//Dessiner l'histo à rectangles du graphique
			DessineGraphiqueHistoLigneLocationTotale(PicGraph3);

			//Dessiner le titre de l'axe
			DessinerTitreAxeV(PicGraph3);

		}

		/// <summary>
		/// Same load as the other tabs, shown in this tab's grid.
		/// </summary>
		private void Button7_Click(System.Object sender, System.EventArgs e)
		{
			DataSet11.Clear();
			OleDbDataAdapter1.Fill(DataSet11);
			table = DataSet11.tableLocationMois;
			nbrec = table.Count;
			DataGrid4.DataSource = DataSet11.tableLocationMois;

			//On stocke les données dans les tableaux

			int i = 0;

			while (i <= nbrec - 1)
			{
				mois[i] = Conversions.ToString(table.Rows[i]["mois"]);
                drame[i] = Conversions.ToInteger(Conversion.Int(table.Rows[i]["drame"]));
                comedie[i] = Conversions.ToInteger(Conversion.Int(table.Rows[i]["comédie"]));
                action[i] = Conversions.ToInteger(Conversion.Int(table.Rows[i]["action"]));
				locationTotale[i] = drame[i] + comedie[i] + action[i];
				i = i + 1;
			}
		}

		/// <summary>
		/// Draws one pie for the month typed in the box, split by category share of that month's
		/// total.
		/// </summary>
		private void Button8_Click(System.Object sender, System.EventArgs e)
		{

			float a;
			float b;
			int arc;
            int moisV;
            // Val reads the leading number in the text, so empty or non-numeric text gives 0, the
            // first slot, and 3.6 rounds to 4.
            moisV = Conversions.ToInteger(Math.Round(Conversion.Val(TextBoxMOIS.Text)));
            // A month outside 0-11 has no data, so no pie is drawn.
            if (moisV < 0 || moisV >= locationTotale.Length)
            {
                return;
            }

			//Trouver les dimensions du Graph.
			if (g != null) g.Dispose();
			g = PicGraph4.CreateGraphics();

			// The pie is the largest square that fits, centred on the longer side. Example: 472 by
			// 368 gives a side of 368 and a left offset of (472 - 368) / 2 = 52.
			if (PicGraph4.Width > PicGraph4.Height)
			{
				arc = PicGraph4.Height;
				a = Conversions.ToSingle(Math.Round((PicGraph4.Width - arc) / 2.0));
				b = 0;
			}
			else
			{
				arc = PicGraph4.Width;
				a = 0;
				b = Conversions.ToSingle(Math.Round((PicGraph4.Height - arc) / 2.0));
			}

			//Dessiner les 3 sections du cercle.

			float c;
			// Angles start at 0 degrees and sweep clockwise. Each slice starts where the previous
			// one ended, so the three sweeps add up to 360 when the categories make up the whole
			// total.
			float d = 0;

			//Dessiner verte
			c = Conversions.ToSingle((drame[moisV] / (double)locationTotale[moisV]) * 360);
			// Example: 100 dramas in a total of 400 gives a 90 degree slice; 200 comedies then
			// start at 90 and sweep 180, and 100 actions start at 270 and sweep 90.
			g.FillPie(new SolidBrush(Color.Green), a, b, arc, arc, d, c);

			d += c;

			//Dessiner rouge
			c = Conversions.ToSingle((comedie[moisV] / (double)locationTotale[moisV]) * 360);
			g.FillPie(new SolidBrush(Color.Red), a, b, arc, arc, d, c);

			d += c;

			//Dessiner jaune
			c = Conversions.ToSingle((action[moisV] / (double)locationTotale[moisV]) * 360);
			g.FillPie(new SolidBrush(Color.Yellow), a, b, arc, arc, d, c);

		}

		/// <summary>
		/// Same load as the other tabs, shown in this tab's grid.
		/// </summary>
		private void Button9_Click(System.Object sender, System.EventArgs e)
		{
			DataSet11.Clear();
			OleDbDataAdapter1.Fill(DataSet11);
			table = DataSet11.tableLocationMois;
			nbrec = table.Count;
			DataGrid5.DataSource = DataSet11.tableLocationMois;

			//On stocke les données dans les tableaux

			int i = 0;

			while (i <= nbrec - 1)
			{
				mois[i] = Conversions.ToString(table.Rows[i]["mois"]);
                drame[i] = Conversions.ToInteger(Conversion.Int(table.Rows[i]["drame"]));
                comedie[i] = Conversions.ToInteger(Conversion.Int(table.Rows[i]["comédie"]));
                action[i] = Conversions.ToInteger(Conversion.Int(table.Rows[i]["action"]));
				locationTotale[i] = drame[i] + comedie[i] + action[i];
				i = i + 1;
			}
		}

		/// <summary>
		/// The local font hides the field of the same name, so the markers here are larger than the
		/// axis labels.
		/// </summary>
		private void DessineGraphiquePointLocationTotale(PictureBox PicGraph)
		{
			int i = 0;
			float largeurGraduations, hauteur;
			Font police = new Font("Helvetica", 16);

            largeurGraduations = Conversions.ToSingle((PicGraph.Width - 2 * bordureX) / 13.0);

			do
			{
				//On calcule la hauteur du point à dessiner selon les locationsTotales
                hauteur = Conversions.ToSingle(locationTotale[i] / (double)locationMaxMois * (PicGraph.Height - 2 * bordureY));

                //Écriture d'indication pour le moment.
                g.DrawString("*", police, new SolidBrush(Color.Green), Conversions.ToSingle((i + 1) * largeurGraduations - police.Height / 2.0), -hauteur);
				i = i + 1;
			} while (i <= 11);
		}

		/// <summary>
		/// This chart has no axis title, so g is left unrotated.
		/// </summary>
		private void Button10_Click(System.Object sender, System.EventArgs e)
		{
			//Affiche graphique en points des locations totales

			//Trouver le maximum des locations totales
			MaximumLocationTotale();

			//Dessiner les axes
			DessinerAxes(PicGraph5);

			//Dessiner les labels
			DessinerlabelH(PicGraph5);
			DessinerlabelV(PicGraph5);

			//Dessiner les points du graphique
			DessineGraphiquePointLocationTotale(PicGraph5);
		}

		/// <summary>
		/// Same load as the other tabs, also recording the column count.
		/// </summary>
		private void Button11_Click(System.Object sender, System.EventArgs e)
		{
			DataSet11.Clear();
			OleDbDataAdapter1.Fill(DataSet11);
			table = DataSet11.tableLocationMois;
			nbrec = table.Count;
			nbcol = table.Columns.Count;
			DataGrid6.DataSource = DataSet11.tableLocationMois;

			//On stocke les données dans les tableaux

			int i = 0;

			while (i <= nbrec - 1)
			{
				mois[i] = Conversions.ToString(table.Rows[i]["mois"]);
                drame[i] = Conversions.ToInteger(Conversion.Int(table.Rows[i]["drame"]));
                comedie[i] = Conversions.ToInteger(Conversion.Int(table.Rows[i]["comédie"]));
                action[i] = Conversions.ToInteger(Conversion.Int(table.Rows[i]["action"]));
				locationTotale[i] = drame[i] + comedie[i] + action[i];
				i = i + 1;
			}
		}

		/// <summary>
		/// Starts Excel through COM, writes a header row and one row per loaded record, then builds
		/// a chart on the sheet. Afterwards it closes things according to the two check boxes.
		/// </summary>
		private void Button12_Click(System.Object sender, System.EventArgs e)
		{

			//Lancer Excel
			Excel.Application excel;
			excel = (Excel.Application)Interaction.CreateObject("Excel.Application", "");
			excel.Visible = true;

			//Créer le fichier
			Excel.Workbook fichier = excel.Workbooks.Add(Missing.Value);

			//Créer le sheet xls
			Excel.Worksheet FeuilleActive = (Excel.Worksheet)fichier.ActiveSheet;

			//Copier les données:
			string plage; //Plage de données
            int j = 0;

			// Column letters for the cells; only A to E are used by the loop.
			string[] lettres = new string[10];
			lettres[0] = "A";
			lettres[1] = "B";
			lettres[2] = "C";
			lettres[3] = "D";
			lettres[4] = "E";
			lettres[5] = "F";
			lettres[6] = "G";
			lettres[7] = "H";
			lettres[8] = "I";
			lettres[9] = "J";

            //Écrire les noms de colonne
            FeuilleActive.Range["A1"].Value = "MOIS";
            FeuilleActive.Range["B1"].Value = "DRAME";
            FeuilleActive.Range["C1"].Value = "COMEDIE";
            FeuilleActive.Range["D1"].Value = "ACTION";
            FeuilleActive.Range["E1"].Value = "TOTALE";

			//Copier les données des variables
			for (int i = 2; i <= nbrec + 1; i++)
			{
				j = 0;
				plage = lettres[j] + Conversions.ToString(i);
                FeuilleActive.Range[plage].Value = mois[i - 2];

				j = 1;
				plage = lettres[j] + Conversions.ToString(i);
                FeuilleActive.Range[plage].Value = drame[i - 2];

				j = 2;
				plage = lettres[j] + Conversions.ToString(i);
                FeuilleActive.Range[plage].Value = comedie[i - 2];

				j = 3;
				plage = lettres[j] + Conversions.ToString(i);
                FeuilleActive.Range[plage].Value = action[i - 2];

				j = 4;
				plage = lettres[j] + Conversions.ToString(i);
                FeuilleActive.Range[plage].Value = locationTotale[i - 2];
			}

			//Créer le graphique
			creerGraph(FeuilleActive);

			//Quitter le fichier nouvellement créé
			if (!CheckExcelOuvert.Checked)
			{
                fichier.Close(false);
				excel.Quit();
			}
			//Sinon, on le laisse ouvert mais on ferme le work book
			else
			{
				if (!CheckWorkBookOuvert.Checked)
                    fichier.Close(false);
			}
		}

		/// <summary>
		/// Selects the data, adds a chart, turns it into a line chart with markers, and moves it
		/// onto the data sheet as an embedded object. It then sets titles, series names, printing
		/// and the clipboard copy from the check boxes.
		/// </summary>
		public void creerGraph(Excel.Worksheet xls)
		{
			Excel.Application xlsA = xls.Application;

			//On dessine graph sur les 5 colonnes que nous travaillons.
			xlsA.Range["A2:E13"].Select();

			xlsA.Charts.Add();

			xlsA.ActiveChart.ChartType = Excel.XlChartType.xlLineMarkers;
			xlsA.ActiveChart.SetSourceData(xlsA.Sheets["Feuil1"].Range["A2:E13"]);
			// Relies on the workbook's sheet being named Feuil1. After the move, ActiveChart still
			// refers to the embedded chart used below.
			xlsA.ActiveChart.Location(Excel.XlChartLocation.xlLocationAsObject, "Feuil1");

            //Options de graphique
            Excel.Chart chart;
            chart = xlsA.ActiveChart;
            chart.HasTitle = true;
            chart.ChartTitle.Text = "LOCATIONS DE VIDÉO PAR MOIS";

            //Ajouter titre pour axe des X
            dynamic xlAxisMoisGraph;
            xlAxisMoisGraph = xlsA.ActiveChart.Axes(Excel.XlAxisType.xlCategory, Excel.XlAxisGroup.xlPrimary);
            xlAxisMoisGraph.HasTitle = true;
            xlAxisMoisGraph.AxisTitle.Characters.Text = "MOIS";

            //Ajouter titre pour axe des Y
            dynamic xlAxisLocationGraph;
            xlAxisLocationGraph = xlsA.ActiveChart.Axes(Excel.XlAxisType.xlValue, Excel.XlAxisGroup.xlPrimary);
            xlAxisLocationGraph.HasTitle = true;
            xlAxisLocationGraph.AxisTitle.Characters.Text = "LOCATIONS";

			//Retirer le label des valeurs superflues
			chart = null;

			// Turns off value labels on every series so only the lines and markers show.
			xlsA.ActiveChart.ApplyDataLabels(Excel.XlDataLabelsType.xlDataLabelsShowNone, false);

			//Faire en sorte que la légende apparaisse à droite
			xlsA.ActiveChart.Legend.Select();

			//Il pourrait y avoir un bug si on n'a pas cette ligne (le graph n'apparaît pas)
			xlsA.ActiveChart.ChartArea.Select();

            //Séries du graphique
            xlsA.ActiveChart.SeriesCollection(1).Name = "=\"Drame\"";
            xlsA.ActiveChart.SeriesCollection(2).Name = "=\"Comédie\"";
            xlsA.ActiveChart.SeriesCollection(3).Name = "=\"Action\"";
            xlsA.ActiveChart.SeriesCollection(4).Name = "=\"Totale\"";

            //Imprimer graphique
            if (CheckPrint.Checked)
                xlsA.ActiveWindow.SelectedSheets.PrintOut(Missing.Value, Missing.Value, 1, Missing.Value, Missing.Value, Missing.Value, true, Missing.Value);

            //Le relâcher à la fin
            xlsA = null;

            //Copier le graphique dans le presse-papier
            if (CheckCopierGraph.Checked)
            {
                // xlsA was set to null above, so the chart is reached again through the
                // worksheet's application. The copy puts the chart area on the clipboard for the
                // Word report.
                xls.Application.ActiveChart.ChartArea.Select();
                xls.Application.ActiveChart.ChartArea.Copy();
            }
		}

		/// <summary>
		/// Opens Word, adds a blank document and types a centred bold title, then the introduction
		/// aligned left. When the copy box is checked, it pastes the clipboard content, which is
		/// the chart copied by an earlier Excel run with the same box checked.
		/// </summary>
		private void Button13_Click(System.Object sender, System.EventArgs e)
		{
			//Activer Word
			Microsoft.Office.Interop.Word.Application wrd;
			wrd = (Microsoft.Office.Interop.Word.Application)Interaction.CreateObject("Word.Application", "");

			//Ajouter un nouveau document vide à ouvrir dans Word, qui sera appelé fichier.
			Microsoft.Office.Interop.Word.Documents fichierWord = wrd.Documents;

            Microsoft.Office.Interop.Word.Document fichier;
            fichier = fichierWord.Add(Missing.Value, Missing.Value, Missing.Value, Missing.Value);

            //Rendre visible le processus Word
            wrd.Visible = true;

            //Activer le document
            fichier.Activate();

            //Commencer à écrire le rapport
            wrd.Selection.ParagraphFormat.Alignment = Microsoft.Office.Interop.Word.WdParagraphAlignment.wdAlignParagraphCenter;
            wrd.Selection.Font.Name = "Time New Roman";
            wrd.Selection.Font.Size = 24;
            // wdToggle flips bold on for the title, and the second toggle after the text turns it
            // off again.
            wrd.Selection.Font.Bold = (int)Microsoft.Office.Interop.Word.WdConstants.wdToggle;
            wrd.Selection.TypeText(TextBoxTitreRapport.Text);
            wrd.Selection.Font.Bold = (int)Microsoft.Office.Interop.Word.WdConstants.wdToggle;
            wrd.Selection.Font.Name = "Arial";
            wrd.Selection.Font.Size = 12;
            // Two paragraph marks end the title line and leave one empty line before the
            // introduction.
            wrd.Selection.TypeParagraph();
            wrd.Selection.TypeParagraph();
            wrd.Selection.ParagraphFormat.Alignment = Microsoft.Office.Interop.Word.WdParagraphAlignment.wdAlignParagraphLeft;
            wrd.Selection.TypeText(TextBoxINTRO.Text);
            wrd.Selection.TypeParagraph();
            wrd.Selection.TypeParagraph();

            //Copier le graphique provenant de la feuille de calcul Excel
            if (CheckCopierGraph.Checked)
            {
                wrd.Selection.ParagraphFormat.Alignment = Microsoft.Office.Interop.Word.WdParagraphAlignment.wdAlignParagraphCenter;
                wrd.Selection.Paste();
            }

            //Imprimer le rapport
            if (CheckPrintRapport.Checked)
                wrd.PrintOut(Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value,
                    Missing.Value, 1, Missing.Value, Missing.Value, Missing.Value, true, Missing.Value,
                    Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value);
		}
	}

	#endregion
}

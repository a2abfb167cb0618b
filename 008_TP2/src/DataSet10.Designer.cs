using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Diagnostics;
using System.Globalization;
using System.IO;
using System.Runtime.Serialization;
using System.Xml;
using System.Xml.Schema;
using Microsoft.VisualBasic.CompilerServices;

namespace TP2
{
	[Serializable]
	[DebuggerStepThrough]
	[DesignerCategory("code")]
	[ToolboxItem(true)]
	public class DataSet10 : DataSet
	{
		public delegate void Calcul_surfaces_caisses_à_porteRowChangeEventHandler(object sender, Calcul_surfaces_caisses_à_porteRowChangeEvent e);

		[DebuggerStepThrough]
		public class Calcul_surfaces_caisses_à_porteDataTable : DataTable, IEnumerable
		{
			public event Calcul_surfaces_caisses_à_porteRowChangeEventHandler Calcul_surfaces_caisses_à_porteRowChanged;

			public event Calcul_surfaces_caisses_à_porteRowChangeEventHandler Calcul_surfaces_caisses_à_porteRowDeleting;

			public event Calcul_surfaces_caisses_à_porteRowChangeEventHandler Calcul_surfaces_caisses_à_porteRowChanging;

			public event Calcul_surfaces_caisses_à_porteRowChangeEventHandler Calcul_surfaces_caisses_à_porteRowDeleted;

			private DataColumn columnFacteur_de_correction;

			private DataColumn columnHauteur;

			private DataColumn columnHauteur_de_la_porte;

			private DataColumn columnLongueur;

			private DataColumn columnLongueur_de_la_porte;

			private DataColumn columnLongueur_des_tablettes;

			private DataColumn columnNombre_de_surfaces_finies;

			private DataColumn columnNuméro_du_meuble;

			private DataColumn columnProfondeur;

			private DataColumn columnProfondeur_des_tablettes;

			private DataColumn column_SurfaceExt__m2_;

			private DataColumn column_SurfaceInt__m2_;

			[Browsable(false)]
			public int Count => base.Rows.Count;

			internal DataColumn Facteur_de_correctionColumn
			{
				get
				{
					return columnFacteur_de_correction;
				}
			}

			internal DataColumn HauteurColumn
			{
				get
				{
					return columnHauteur;
				}
			}

			internal DataColumn Hauteur_de_la_porteColumn
			{
				get
				{
					return columnHauteur_de_la_porte;
				}
			}

			internal DataColumn LongueurColumn
			{
				get
				{
					return columnLongueur;
				}
			}

			internal DataColumn Longueur_de_la_porteColumn
			{
				get
				{
					return columnLongueur_de_la_porte;
				}
			}

			internal DataColumn Longueur_des_tablettesColumn
			{
				get
				{
					return columnLongueur_des_tablettes;
				}
			}

			internal DataColumn Nombre_de_surfaces_finiesColumn
			{
				get
				{
					return columnNombre_de_surfaces_finies;
				}
			}

			internal DataColumn Numéro_du_meubleColumn
			{
				get
				{
					return columnNuméro_du_meuble;
				}
			}

			internal DataColumn ProfondeurColumn
			{
				get
				{
					return columnProfondeur;
				}
			}

			internal DataColumn Profondeur_des_tablettesColumn
			{
				get
				{
					return columnProfondeur_des_tablettes;
				}
			}

			internal DataColumn _SurfaceExt__m2_Column
			{
				get
				{
					return column_SurfaceExt__m2_;
				}
			}

			internal DataColumn _SurfaceInt__m2_Column
			{
				get
				{
					return column_SurfaceInt__m2_;
				}
			}

			public Calcul_surfaces_caisses_à_porteRow this[int index] => (Calcul_surfaces_caisses_à_porteRow)base.Rows[index];

			internal Calcul_surfaces_caisses_à_porteDataTable()
				: base("Calcul surfaces caisses à porte")
			{
				InitClass();
			}

			internal Calcul_surfaces_caisses_à_porteDataTable(DataTable table)
				: base(table.TableName)
			{
				if (table.CaseSensitive != table.DataSet.CaseSensitive)
				{
					CaseSensitive = table.CaseSensitive;
				}
				if (table.Locale.ToString() != table.DataSet.Locale.ToString())
				{
					base.Locale = table.Locale;
				}
				if (table.Namespace != table.DataSet.Namespace)
				{
					base.Namespace = table.Namespace;
				}
				Prefix = table.Prefix;
				base.MinimumCapacity = table.MinimumCapacity;
				DisplayExpression = table.DisplayExpression;
			}

			public void AddCalcul_surfaces_caisses_à_porteRow(Calcul_surfaces_caisses_à_porteRow row)
			{
				base.Rows.Add(row);
			}

			public Calcul_surfaces_caisses_à_porteRow AddCalcul_surfaces_caisses_à_porteRow(decimal Facteur_de_correction, int Hauteur, int Hauteur_de_la_porte, int Longueur, int Longueur_de_la_porte, int Longueur_des_tablettes, short Nombre_de_surfaces_finies, string Numéro_du_meuble, int Profondeur, int Profondeur_des_tablettes, decimal _SurfaceExt__m2_, double _SurfaceInt__m2_)
			{
				Calcul_surfaces_caisses_à_porteRow calcul_surfaces_caisses_à_porteRow = (Calcul_surfaces_caisses_à_porteRow)NewRow();
				calcul_surfaces_caisses_à_porteRow.ItemArray = new object[12]
				{
					Facteur_de_correction,
					Hauteur,
					Hauteur_de_la_porte,
					Longueur,
					Longueur_de_la_porte,
					Longueur_des_tablettes,
					Nombre_de_surfaces_finies,
					Numéro_du_meuble,
					Profondeur,
					Profondeur_des_tablettes,
					_SurfaceExt__m2_,
					_SurfaceInt__m2_
				};
				base.Rows.Add(calcul_surfaces_caisses_à_porteRow);
				return calcul_surfaces_caisses_à_porteRow;
			}

			public Calcul_surfaces_caisses_à_porteRow FindByNuméro_du_meuble(string Numéro_du_meuble)
			{
				return (Calcul_surfaces_caisses_à_porteRow)base.Rows.Find(new object[1]
				{
					Numéro_du_meuble
				});
			}

			public IEnumerator GetEnumerator()
			{
				return base.Rows.GetEnumerator();
			}

			public override DataTable Clone()
			{
				Calcul_surfaces_caisses_à_porteDataTable cln = (Calcul_surfaces_caisses_à_porteDataTable)base.Clone();
				cln.InitVars();
				return cln;
			}

			protected override DataTable CreateInstance()
			{
				return new Calcul_surfaces_caisses_à_porteDataTable();
			}

			internal void InitVars()
			{
				columnFacteur_de_correction = base.Columns["Facteur de correction"];
				columnHauteur = base.Columns["Hauteur"];
				columnHauteur_de_la_porte = base.Columns["Hauteur de la porte"];
				columnLongueur = base.Columns["Longueur"];
				columnLongueur_de_la_porte = base.Columns["Longueur de la porte"];
				columnLongueur_des_tablettes = base.Columns["Longueur des tablettes"];
				columnNombre_de_surfaces_finies = base.Columns["Nombre de surfaces finies"];
				columnNuméro_du_meuble = base.Columns["Numéro du meuble"];
				columnProfondeur = base.Columns["Profondeur"];
				columnProfondeur_des_tablettes = base.Columns["Profondeur des tablettes"];
				column_SurfaceExt__m2_ = base.Columns["SurfaceExt (m2)"];
				column_SurfaceInt__m2_ = base.Columns["SurfaceInt (m2)"];
			}

			private void InitClass()
			{
				columnFacteur_de_correction = new DataColumn("Facteur de correction", typeof(decimal), null, MappingType.Element);
				base.Columns.Add(columnFacteur_de_correction);
				columnHauteur = new DataColumn("Hauteur", typeof(int), null, MappingType.Element);
				base.Columns.Add(columnHauteur);
				columnHauteur_de_la_porte = new DataColumn("Hauteur de la porte", typeof(int), null, MappingType.Element);
				base.Columns.Add(columnHauteur_de_la_porte);
				columnLongueur = new DataColumn("Longueur", typeof(int), null, MappingType.Element);
				base.Columns.Add(columnLongueur);
				columnLongueur_de_la_porte = new DataColumn("Longueur de la porte", typeof(int), null, MappingType.Element);
				base.Columns.Add(columnLongueur_de_la_porte);
				columnLongueur_des_tablettes = new DataColumn("Longueur des tablettes", typeof(int), null, MappingType.Element);
				base.Columns.Add(columnLongueur_des_tablettes);
				columnNombre_de_surfaces_finies = new DataColumn("Nombre de surfaces finies", typeof(short), null, MappingType.Element);
				base.Columns.Add(columnNombre_de_surfaces_finies);
				columnNuméro_du_meuble = new DataColumn("Numéro du meuble", typeof(string), null, MappingType.Element);
				base.Columns.Add(columnNuméro_du_meuble);
				columnProfondeur = new DataColumn("Profondeur", typeof(int), null, MappingType.Element);
				base.Columns.Add(columnProfondeur);
				columnProfondeur_des_tablettes = new DataColumn("Profondeur des tablettes", typeof(int), null, MappingType.Element);
				base.Columns.Add(columnProfondeur_des_tablettes);
				column_SurfaceExt__m2_ = new DataColumn("SurfaceExt (m2)", typeof(decimal), null, MappingType.Element);
				base.Columns.Add(column_SurfaceExt__m2_);
				column_SurfaceInt__m2_ = new DataColumn("SurfaceInt (m2)", typeof(double), null, MappingType.Element);
				base.Columns.Add(column_SurfaceInt__m2_);
				base.Constraints.Add(new UniqueConstraint("Constraint1", new DataColumn[1]
				{
					columnNuméro_du_meuble
				}, isPrimaryKey: true));
				columnNuméro_du_meuble.AllowDBNull = false;
				columnNuméro_du_meuble.Unique = true;
				column_SurfaceExt__m2_.ReadOnly = true;
				column_SurfaceInt__m2_.ReadOnly = true;
			}

			public Calcul_surfaces_caisses_à_porteRow NewCalcul_surfaces_caisses_à_porteRow()
			{
				return (Calcul_surfaces_caisses_à_porteRow)NewRow();
			}

			protected override DataRow NewRowFromBuilder(DataRowBuilder builder)
			{
				return new Calcul_surfaces_caisses_à_porteRow(builder);
			}

			protected override Type GetRowType()
			{
				return typeof(Calcul_surfaces_caisses_à_porteRow);
			}

			protected override void OnRowChanged(DataRowChangeEventArgs e)
			{
				base.OnRowChanged(e);
				if (this.Calcul_surfaces_caisses_à_porteRowChanged != null)
				{
					Calcul_surfaces_caisses_à_porteRowChanged(this, new Calcul_surfaces_caisses_à_porteRowChangeEvent((Calcul_surfaces_caisses_à_porteRow)e.Row, e.Action));
				}
			}

			protected override void OnRowChanging(DataRowChangeEventArgs e)
			{
				base.OnRowChanging(e);
				if (this.Calcul_surfaces_caisses_à_porteRowChanging != null)
				{
					Calcul_surfaces_caisses_à_porteRowChanging(this, new Calcul_surfaces_caisses_à_porteRowChangeEvent((Calcul_surfaces_caisses_à_porteRow)e.Row, e.Action));
				}
			}

			protected override void OnRowDeleted(DataRowChangeEventArgs e)
			{
				base.OnRowDeleted(e);
				if (this.Calcul_surfaces_caisses_à_porteRowDeleted != null)
				{
					Calcul_surfaces_caisses_à_porteRowDeleted(this, new Calcul_surfaces_caisses_à_porteRowChangeEvent((Calcul_surfaces_caisses_à_porteRow)e.Row, e.Action));
				}
			}

			protected override void OnRowDeleting(DataRowChangeEventArgs e)
			{
				base.OnRowDeleting(e);
				if (this.Calcul_surfaces_caisses_à_porteRowDeleting != null)
				{
					Calcul_surfaces_caisses_à_porteRowDeleting(this, new Calcul_surfaces_caisses_à_porteRowChangeEvent((Calcul_surfaces_caisses_à_porteRow)e.Row, e.Action));
				}
			}

			public void RemoveCalcul_surfaces_caisses_à_porteRow(Calcul_surfaces_caisses_à_porteRow row)
			{
				base.Rows.Remove(row);
			}
		}

		[DebuggerStepThrough]
		public class Calcul_surfaces_caisses_à_porteRow : DataRow
		{
			private Calcul_surfaces_caisses_à_porteDataTable tableCalcul_surfaces_caisses_à_porte;

			public decimal Facteur_de_correction
			{
				get
				{
					try
					{
						return Conversions.ToDecimal(this[tableCalcul_surfaces_caisses_à_porte.Facteur_de_correctionColumn]);
					}
					catch (InvalidCastException innerException)
					{
						throw new StrongTypingException("Cannot get value because it is DBNull.", innerException);
					}
				}
				set
				{
					this[tableCalcul_surfaces_caisses_à_porte.Facteur_de_correctionColumn] = value;
				}
			}

			public int Hauteur
			{
				get
				{
					try
					{
						return Conversions.ToInteger(this[tableCalcul_surfaces_caisses_à_porte.HauteurColumn]);
					}
					catch (InvalidCastException innerException)
					{
						throw new StrongTypingException("Cannot get value because it is DBNull.", innerException);
					}
				}
				set
				{
					this[tableCalcul_surfaces_caisses_à_porte.HauteurColumn] = value;
				}
			}

			public int Hauteur_de_la_porte
			{
				get
				{
					try
					{
						return Conversions.ToInteger(this[tableCalcul_surfaces_caisses_à_porte.Hauteur_de_la_porteColumn]);
					}
					catch (InvalidCastException innerException)
					{
						throw new StrongTypingException("Cannot get value because it is DBNull.", innerException);
					}
				}
				set
				{
					this[tableCalcul_surfaces_caisses_à_porte.Hauteur_de_la_porteColumn] = value;
				}
			}

			public int Longueur
			{
				get
				{
					try
					{
						return Conversions.ToInteger(this[tableCalcul_surfaces_caisses_à_porte.LongueurColumn]);
					}
					catch (InvalidCastException innerException)
					{
						throw new StrongTypingException("Cannot get value because it is DBNull.", innerException);
					}
				}
				set
				{
					this[tableCalcul_surfaces_caisses_à_porte.LongueurColumn] = value;
				}
			}

			public int Longueur_de_la_porte
			{
				get
				{
					try
					{
						return Conversions.ToInteger(this[tableCalcul_surfaces_caisses_à_porte.Longueur_de_la_porteColumn]);
					}
					catch (InvalidCastException innerException)
					{
						throw new StrongTypingException("Cannot get value because it is DBNull.", innerException);
					}
				}
				set
				{
					this[tableCalcul_surfaces_caisses_à_porte.Longueur_de_la_porteColumn] = value;
				}
			}

			public int Longueur_des_tablettes
			{
				get
				{
					try
					{
						return Conversions.ToInteger(this[tableCalcul_surfaces_caisses_à_porte.Longueur_des_tablettesColumn]);
					}
					catch (InvalidCastException innerException)
					{
						throw new StrongTypingException("Cannot get value because it is DBNull.", innerException);
					}
				}
				set
				{
					this[tableCalcul_surfaces_caisses_à_porte.Longueur_des_tablettesColumn] = value;
				}
			}

			public short Nombre_de_surfaces_finies
			{
				get
				{
					try
					{
						return Conversions.ToShort(this[tableCalcul_surfaces_caisses_à_porte.Nombre_de_surfaces_finiesColumn]);
					}
					catch (InvalidCastException innerException)
					{
						throw new StrongTypingException("Cannot get value because it is DBNull.", innerException);
					}
				}
				set
				{
					this[tableCalcul_surfaces_caisses_à_porte.Nombre_de_surfaces_finiesColumn] = value;
				}
			}

			public string Numéro_du_meuble
			{
				get
				{
					return Conversions.ToString(this[tableCalcul_surfaces_caisses_à_porte.Numéro_du_meubleColumn]);
				}
				set
				{
					this[tableCalcul_surfaces_caisses_à_porte.Numéro_du_meubleColumn] = value;
				}
			}

			public int Profondeur
			{
				get
				{
					try
					{
						return Conversions.ToInteger(this[tableCalcul_surfaces_caisses_à_porte.ProfondeurColumn]);
					}
					catch (InvalidCastException innerException)
					{
						throw new StrongTypingException("Cannot get value because it is DBNull.", innerException);
					}
				}
				set
				{
					this[tableCalcul_surfaces_caisses_à_porte.ProfondeurColumn] = value;
				}
			}

			public int Profondeur_des_tablettes
			{
				get
				{
					try
					{
						return Conversions.ToInteger(this[tableCalcul_surfaces_caisses_à_porte.Profondeur_des_tablettesColumn]);
					}
					catch (InvalidCastException innerException)
					{
						throw new StrongTypingException("Cannot get value because it is DBNull.", innerException);
					}
				}
				set
				{
					this[tableCalcul_surfaces_caisses_à_porte.Profondeur_des_tablettesColumn] = value;
				}
			}

			public decimal _SurfaceExt__m2_
			{
				get
				{
					try
					{
						return Conversions.ToDecimal(this[tableCalcul_surfaces_caisses_à_porte._SurfaceExt__m2_Column]);
					}
					catch (InvalidCastException innerException)
					{
						throw new StrongTypingException("Cannot get value because it is DBNull.", innerException);
					}
				}
				set
				{
					this[tableCalcul_surfaces_caisses_à_porte._SurfaceExt__m2_Column] = value;
				}
			}

			public double _SurfaceInt__m2_
			{
				get
				{
					try
					{
						return Conversions.ToDouble(this[tableCalcul_surfaces_caisses_à_porte._SurfaceInt__m2_Column]);
					}
					catch (InvalidCastException innerException)
					{
						throw new StrongTypingException("Cannot get value because it is DBNull.", innerException);
					}
				}
				set
				{
					this[tableCalcul_surfaces_caisses_à_porte._SurfaceInt__m2_Column] = value;
				}
			}

			internal Calcul_surfaces_caisses_à_porteRow(DataRowBuilder rb)
				: base(rb)
			{
				tableCalcul_surfaces_caisses_à_porte = (Calcul_surfaces_caisses_à_porteDataTable)base.Table;
			}

			public bool IsFacteur_de_correctionNull()
			{
				return IsNull(tableCalcul_surfaces_caisses_à_porte.Facteur_de_correctionColumn);
			}

			public void SetFacteur_de_correctionNull()
			{
				this[tableCalcul_surfaces_caisses_à_porte.Facteur_de_correctionColumn] = Convert.DBNull;
			}

			public bool IsHauteurNull()
			{
				return IsNull(tableCalcul_surfaces_caisses_à_porte.HauteurColumn);
			}

			public void SetHauteurNull()
			{
				this[tableCalcul_surfaces_caisses_à_porte.HauteurColumn] = Convert.DBNull;
			}

			public bool IsHauteur_de_la_porteNull()
			{
				return IsNull(tableCalcul_surfaces_caisses_à_porte.Hauteur_de_la_porteColumn);
			}

			public void SetHauteur_de_la_porteNull()
			{
				this[tableCalcul_surfaces_caisses_à_porte.Hauteur_de_la_porteColumn] = Convert.DBNull;
			}

			public bool IsLongueurNull()
			{
				return IsNull(tableCalcul_surfaces_caisses_à_porte.LongueurColumn);
			}

			public void SetLongueurNull()
			{
				this[tableCalcul_surfaces_caisses_à_porte.LongueurColumn] = Convert.DBNull;
			}

			public bool IsLongueur_de_la_porteNull()
			{
				return IsNull(tableCalcul_surfaces_caisses_à_porte.Longueur_de_la_porteColumn);
			}

			public void SetLongueur_de_la_porteNull()
			{
				this[tableCalcul_surfaces_caisses_à_porte.Longueur_de_la_porteColumn] = Convert.DBNull;
			}

			public bool IsLongueur_des_tablettesNull()
			{
				return IsNull(tableCalcul_surfaces_caisses_à_porte.Longueur_des_tablettesColumn);
			}

			public void SetLongueur_des_tablettesNull()
			{
				this[tableCalcul_surfaces_caisses_à_porte.Longueur_des_tablettesColumn] = Convert.DBNull;
			}

			public bool IsNombre_de_surfaces_finiesNull()
			{
				return IsNull(tableCalcul_surfaces_caisses_à_porte.Nombre_de_surfaces_finiesColumn);
			}

			public void SetNombre_de_surfaces_finiesNull()
			{
				this[tableCalcul_surfaces_caisses_à_porte.Nombre_de_surfaces_finiesColumn] = Convert.DBNull;
			}

			public bool IsProfondeurNull()
			{
				return IsNull(tableCalcul_surfaces_caisses_à_porte.ProfondeurColumn);
			}

			public void SetProfondeurNull()
			{
				this[tableCalcul_surfaces_caisses_à_porte.ProfondeurColumn] = Convert.DBNull;
			}

			public bool IsProfondeur_des_tablettesNull()
			{
				return IsNull(tableCalcul_surfaces_caisses_à_porte.Profondeur_des_tablettesColumn);
			}

			public void SetProfondeur_des_tablettesNull()
			{
				this[tableCalcul_surfaces_caisses_à_porte.Profondeur_des_tablettesColumn] = Convert.DBNull;
			}

			public bool Is_SurfaceExt__m2_Null()
			{
				return IsNull(tableCalcul_surfaces_caisses_à_porte._SurfaceExt__m2_Column);
			}

			public void Set_SurfaceExt__m2_Null()
			{
				this[tableCalcul_surfaces_caisses_à_porte._SurfaceExt__m2_Column] = Convert.DBNull;
			}

			public bool Is_SurfaceInt__m2_Null()
			{
				return IsNull(tableCalcul_surfaces_caisses_à_porte._SurfaceInt__m2_Column);
			}

			public void Set_SurfaceInt__m2_Null()
			{
				this[tableCalcul_surfaces_caisses_à_porte._SurfaceInt__m2_Column] = Convert.DBNull;
			}
		}

		[DebuggerStepThrough]
		public class Calcul_surfaces_caisses_à_porteRowChangeEvent : EventArgs
		{
			private Calcul_surfaces_caisses_à_porteRow eventRow;

			private DataRowAction eventAction;

			public Calcul_surfaces_caisses_à_porteRow Row => eventRow;

			public DataRowAction Action => eventAction;

			public Calcul_surfaces_caisses_à_porteRowChangeEvent(Calcul_surfaces_caisses_à_porteRow row, DataRowAction action)
			{
				eventRow = row;
				eventAction = action;
			}
		}

		private Calcul_surfaces_caisses_à_porteDataTable tableCalcul_surfaces_caisses_à_porte;

		[Browsable(false)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public Calcul_surfaces_caisses_à_porteDataTable Calcul_surfaces_caisses_à_porte => tableCalcul_surfaces_caisses_à_porte;

		public DataSet10()
		{
			InitClass();
            System.ComponentModel.CollectionChangeEventHandler schemaChangedHandler = new System.ComponentModel.CollectionChangeEventHandler(SchemaChanged);
            Tables.CollectionChanged += schemaChangedHandler;
            Relations.CollectionChanged += schemaChangedHandler;
		}

		protected DataSet10(SerializationInfo info, StreamingContext context)
		{
			string schema = (string)info.GetValue("XmlSchema", typeof(string));
			if (schema != null)
			{
				DataSet dataSet = new DataSet();
				dataSet.ReadXmlSchema(new XmlTextReader(new StringReader(schema)) { XmlResolver = null });
				if (dataSet.Tables["Calcul surfaces caisses à porte"] != null)
				{
					base.Tables.Add(new Calcul_surfaces_caisses_à_porteDataTable(dataSet.Tables["Calcul surfaces caisses à porte"]));
				}
				base.DataSetName = dataSet.DataSetName;
				base.Prefix = dataSet.Prefix;
				base.Namespace = dataSet.Namespace;
				base.Locale = dataSet.Locale;
				base.CaseSensitive = dataSet.CaseSensitive;
				base.EnforceConstraints = dataSet.EnforceConstraints;
				Merge(dataSet, preserveChanges: false, MissingSchemaAction.Add);
				InitVars();
			}
			else
			{
				InitClass();
			}
			GetSerializationData(info, context);
            System.ComponentModel.CollectionChangeEventHandler schemaChangedHandler = new System.ComponentModel.CollectionChangeEventHandler(SchemaChanged);
            Tables.CollectionChanged += schemaChangedHandler;
            Relations.CollectionChanged += schemaChangedHandler;
		}

		public override DataSet Clone()
		{
			DataSet10 cln = (DataSet10)base.Clone();
			cln.InitVars();
			return cln;
		}

		protected override bool ShouldSerializeTables()
		{
			return false;
		}

		protected override bool ShouldSerializeRelations()
		{
			return false;
		}

		protected override void ReadXmlSerializable(XmlReader reader)
		{
			Reset();
			DataSet dataSet = new DataSet();
			dataSet.ReadXml(reader);
			if (dataSet.Tables["Calcul surfaces caisses à porte"] != null)
			{
				base.Tables.Add(new Calcul_surfaces_caisses_à_porteDataTable(dataSet.Tables["Calcul surfaces caisses à porte"]));
			}
			base.DataSetName = dataSet.DataSetName;
			base.Prefix = dataSet.Prefix;
			base.Namespace = dataSet.Namespace;
			base.Locale = dataSet.Locale;
			base.CaseSensitive = dataSet.CaseSensitive;
			base.EnforceConstraints = dataSet.EnforceConstraints;
			Merge(dataSet, preserveChanges: false, MissingSchemaAction.Add);
			InitVars();
		}

		protected override XmlSchema GetSchemaSerializable()
		{
			MemoryStream memoryStream = new MemoryStream();
			WriteXmlSchema(new XmlTextWriter(memoryStream, null));
			memoryStream.Position = 0L;
			return XmlSchema.Read(new XmlTextReader(memoryStream), null);
		}

		internal void InitVars()
		{
			tableCalcul_surfaces_caisses_à_porte = (Calcul_surfaces_caisses_à_porteDataTable)base.Tables["Calcul surfaces caisses à porte"];
			if (tableCalcul_surfaces_caisses_à_porte != null)
			{
				tableCalcul_surfaces_caisses_à_porte.InitVars();
			}
		}

		private void InitClass()
		{
			base.DataSetName = "DataSet10";
			base.Prefix = "";
			base.Namespace = "http://www.tempuri.org/DataSet10.xsd";
			base.Locale = new CultureInfo("fr-CA");
			base.CaseSensitive = false;
			base.EnforceConstraints = true;
			tableCalcul_surfaces_caisses_à_porte = new Calcul_surfaces_caisses_à_porteDataTable();
			base.Tables.Add(tableCalcul_surfaces_caisses_à_porte);
		}

		private bool ShouldSerializeCalcul_surfaces_caisses_à_porte()
		{
			return false;
		}

		private void SchemaChanged(object sender, CollectionChangeEventArgs e)
		{
			if (e.Action == CollectionChangeAction.Remove)
			{
				InitVars();
			}
		}
	}
}

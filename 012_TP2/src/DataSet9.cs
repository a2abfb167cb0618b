/*
 * Wraps a DataSet with one strongly typed table, Calcul surface caisses ordinaires, whose six
 * columns are created in a fixed order and keyed by the non-null, unique string column Numéro du
 * meuble. The set's InitClass builds the table, and the table's InitClass builds its columns.
 * Cloning, binary deserialization, XML reading and removing a table all end in InitVars, which
 * looks the table and columns up again by name so the cached fields point at the live objects.
 * NewRowFromBuilder makes every row the typed row class, whose properties read and write cells
 * through those cached columns. Each row change is passed from the DataTable overrides on to a
 * matching typed event.
 */
using System;
using System.ComponentModel;
using System.Data;
using System.Diagnostics;
using System.Globalization;
using System.IO;
using System.Runtime.Serialization;
using System.Xml;
using System.Xml.Schema;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic.CompilerServices;

namespace TP2
{
	/// <summary>
	/// Set-level settings made in InitClass (culture, case-insensitive comparison, enforced
	/// constraints) are inherited by the table. SchemaChanged keeps the cached table field in step
	/// with Tables.
	/// </summary>
	[Serializable]
	[DesignerCategory("code")]
	[ToolboxItem(true)]
	[DebuggerStepThrough]
	public class DataSet9 : DataSet
	{
		/// <summary>
		/// Signature shared by the four typed row events. The sender is the table, and the args
		/// carry the typed row and its DataRowAction.
		/// </summary>
		public delegate void Calcul_surface_caisses_ordinairesRowChangeEventHandler(object sender, Calcul_surface_caisses_ordinairesRowChangeEvent e);

		[DebuggerStepThrough]
		public class Calcul_surface_caisses_ordinairesDataTable : DataTable, System.Collections.IEnumerable
		{
			/// <summary>
			/// Backing delegates for the four typed events. Each stays null until a handler
			/// subscribes, and the On... overrides check for that before raising.
			/// </summary>
			private Calcul_surface_caisses_ordinairesRowChangeEventHandler Calcul_surface_caisses_ordinairesRowChangedEvent;

			private Calcul_surface_caisses_ordinairesRowChangeEventHandler Calcul_surface_caisses_ordinairesRowDeletingEvent;

			private Calcul_surface_caisses_ordinairesRowChangeEventHandler Calcul_surface_caisses_ordinairesRowChangingEvent;

			private Calcul_surface_caisses_ordinairesRowChangeEventHandler Calcul_surface_caisses_ordinairesRowDeletedEvent;

			/// <summary>
			/// Cached column references, set by InitClass on a new table and reset by InitVars
			/// after cloning or merging. The row properties index cells through them, so a stale
			/// field would name a column of another table.
			/// </summary>
			private DataColumn columnFacteur_de_correction;

			private DataColumn columnHauteur;

			private DataColumn columnLongueur;

			private DataColumn columnNuméro_du_meuble;

			private DataColumn columnProfondeur;

			private DataColumn column_SurfaceExt__m2_;

			public event Calcul_surface_caisses_ordinairesRowChangeEventHandler Calcul_surface_caisses_ordinairesRowChanged
			{
				// Synchronized locks the table instance around the Combine and Remove
				// read-modify-write, so two concurrent subscriptions cannot overwrite each other.
				[MethodImpl(MethodImplOptions.Synchronized)]
				add
				{
					Calcul_surface_caisses_ordinairesRowChangedEvent = (Calcul_surface_caisses_ordinairesRowChangeEventHandler)Delegate.Combine(Calcul_surface_caisses_ordinairesRowChangedEvent, value);
				}
				[MethodImpl(MethodImplOptions.Synchronized)]
				remove
				{
					Calcul_surface_caisses_ordinairesRowChangedEvent = (Calcul_surface_caisses_ordinairesRowChangeEventHandler)Delegate.Remove(Calcul_surface_caisses_ordinairesRowChangedEvent, value);
				}
			}

			public event Calcul_surface_caisses_ordinairesRowChangeEventHandler Calcul_surface_caisses_ordinairesRowChanging
			{
				[MethodImpl(MethodImplOptions.Synchronized)]
				add
				{
					Calcul_surface_caisses_ordinairesRowChangingEvent = (Calcul_surface_caisses_ordinairesRowChangeEventHandler)Delegate.Combine(Calcul_surface_caisses_ordinairesRowChangingEvent, value);
				}
				[MethodImpl(MethodImplOptions.Synchronized)]
				remove
				{
					Calcul_surface_caisses_ordinairesRowChangingEvent = (Calcul_surface_caisses_ordinairesRowChangeEventHandler)Delegate.Remove(Calcul_surface_caisses_ordinairesRowChangingEvent, value);
				}
			}

			public event Calcul_surface_caisses_ordinairesRowChangeEventHandler Calcul_surface_caisses_ordinairesRowDeleting
			{
				[MethodImpl(MethodImplOptions.Synchronized)]
				add
				{
					Calcul_surface_caisses_ordinairesRowDeletingEvent = (Calcul_surface_caisses_ordinairesRowChangeEventHandler)Delegate.Combine(Calcul_surface_caisses_ordinairesRowDeletingEvent, value);
				}
				[MethodImpl(MethodImplOptions.Synchronized)]
				remove
				{
					Calcul_surface_caisses_ordinairesRowDeletingEvent = (Calcul_surface_caisses_ordinairesRowChangeEventHandler)Delegate.Remove(Calcul_surface_caisses_ordinairesRowDeletingEvent, value);
				}
			}

			public event Calcul_surface_caisses_ordinairesRowChangeEventHandler Calcul_surface_caisses_ordinairesRowDeleted
			{
				[MethodImpl(MethodImplOptions.Synchronized)]
				add
				{
					Calcul_surface_caisses_ordinairesRowDeletedEvent = (Calcul_surface_caisses_ordinairesRowChangeEventHandler)Delegate.Combine(Calcul_surface_caisses_ordinairesRowDeletedEvent, value);
				}
				[MethodImpl(MethodImplOptions.Synchronized)]
				remove
				{
					Calcul_surface_caisses_ordinairesRowDeletedEvent = (Calcul_surface_caisses_ordinairesRowChangeEventHandler)Delegate.Remove(Calcul_surface_caisses_ordinairesRowDeletedEvent, value);
				}
			}

			/// <summary>
			/// The fixed table name is the key the set uses in Tables["Calcul surface caisses
			/// ordinaires"], so renaming it breaks InitVars and the deserialization paths.
			/// </summary>
			internal Calcul_surface_caisses_ordinairesDataTable()
				: base("Calcul surface caisses ordinaires")
			{
				InitClass();
			}

			/// <summary>
			/// Copies only table-level settings and creates no columns. The columns arrive later,
			/// when the owning set merges with MissingSchemaAction.Add and then calls InitVars. The
			/// source table must belong to a DataSet, because table.DataSet is read without a null
			/// check.
			/// </summary>
			internal Calcul_surface_caisses_ordinairesDataTable(DataTable table)
				: base(table.TableName)
			{
				// Case sensitivity, locale and namespace are copied only when they differ from the
				// source set. Otherwise the table keeps inheriting them from the set it joins.
				if (table.CaseSensitive != table.DataSet.CaseSensitive)
				{
					base.CaseSensitive = table.CaseSensitive;
				}
				// Locales are compared by name with a binary string comparison. For example, fr-CA
				// against fr-CA compares as 0, so Locale is left alone.
				if (Operators.CompareString(table.Locale.ToString(), table.DataSet.Locale.ToString(), false) != 0)
				{
					base.Locale = table.Locale;
				}
				if (Operators.CompareString(table.Namespace, table.DataSet.Namespace, false) != 0)
				{
					base.Namespace = table.Namespace;
				}
				base.Prefix = table.Prefix;
				base.MinimumCapacity = table.MinimumCapacity;
				base.DisplayExpression = table.DisplayExpression;
			}

			/// <summary>
			/// Equals Rows.Count, which still includes rows marked Deleted until changes are
			/// accepted.
			/// </summary>
			[BrowsableAttribute(false)]
			public int Count
			{
				get
				{
					return base.Rows.Count;
				}
			}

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

			internal DataColumn LongueurColumn
			{
				get
				{
					return columnLongueur;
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

			internal DataColumn _SurfaceExt__m2_Column
			{
				get
				{
					return column_SurfaceExt__m2_;
				}
			}

			/// <summary>
			/// An index outside 0 to Count-1 throws from Rows before the cast runs.
			/// </summary>
			public Calcul_surface_caisses_ordinairesRow this[int index]
			{
				get
				{
					return (Calcul_surface_caisses_ordinairesRow)base.Rows[index];
				}
			}

			/// <summary>
			/// The row must come from this table's NewRow. Adding it runs the key checks and raises
			/// RowChanging and RowChanged with DataRowAction.Add.
			/// </summary>
			public void AddCalcul_surface_caisses_ordinairesRow(Calcul_surface_caisses_ordinairesRow row)
			{
				base.Rows.Add(row);
			}

			/// <summary>
			/// ItemArray fills the cells in the column order set by InitClass, so the parameters
			/// must keep that order. For example, (1.2m, 80, 120, "A12", 60, 2.5m) puts 1.2 in
			/// Facteur de correction and 2.5 in SurfaceExt (m2). The row is still detached when
			/// ItemArray is set, which lets the read-only surface column take a value. A null or
			/// duplicate Numéro du meuble makes Rows.Add throw.
			/// </summary>
			public Calcul_surface_caisses_ordinairesRow AddCalcul_surface_caisses_ordinairesRow(decimal Facteur_de_correction, int Hauteur, int Longueur, string Numéro_du_meuble, int Profondeur, decimal _SurfaceExt__m2_)
			{
				Calcul_surface_caisses_ordinairesRow calcul_surface_caisses_ordinairesRow = (Calcul_surface_caisses_ordinairesRow)NewRow();
				calcul_surface_caisses_ordinairesRow.ItemArray = new object[6]
				{
					Facteur_de_correction,
					Hauteur,
					Longueur,
					Numéro_du_meuble,
					Profondeur,
					_SurfaceExt__m2_
				};
				base.Rows.Add(calcul_surface_caisses_ordinairesRow);
				return calcul_surface_caisses_ordinairesRow;
			}

			/// <summary>
			/// Rows.Find relies on the primary key set in InitClass and returns null when nothing
			/// matches. While the table is in this set, CaseSensitive is false, so "a12" finds the
			/// row keyed "A12".
			/// </summary>
			public Calcul_surface_caisses_ordinairesRow FindByNuméro_du_meuble(string Numéro_du_meuble)
			{
				return (Calcul_surface_caisses_ordinairesRow)base.Rows.Find(new object[1]
				{
					Numéro_du_meuble
				});
			}

			public System.Collections.IEnumerator GetEnumerator()
			{
				return base.Rows.GetEnumerator();
			}

			/// <summary>
			/// base.Clone creates the copy through CreateInstance. InitVars then rebinds the copy's
			/// column fields by name to the columns the copy actually holds.
			/// </summary>
			public override DataTable Clone()
			{
				Calcul_surface_caisses_ordinairesDataTable calcul_surface_caisses_ordinairesDataTable = (Calcul_surface_caisses_ordinairesDataTable)base.Clone();
				calcul_surface_caisses_ordinairesDataTable.InitVars();
				return calcul_surface_caisses_ordinairesDataTable;
			}

			protected override DataTable CreateInstance()
			{
				return new Calcul_surface_caisses_ordinairesDataTable();
			}

			/// <summary>
			/// The names must match InitClass exactly, spaces and accents included. A name the
			/// table lacks leaves its field null.
			/// </summary>
			internal void InitVars()
			{
				columnFacteur_de_correction = base.Columns["Facteur de correction"];
				columnHauteur = base.Columns["Hauteur"];
				columnLongueur = base.Columns["Longueur"];
				columnNuméro_du_meuble = base.Columns["Numéro du meuble"];
				columnProfondeur = base.Columns["Profondeur"];
				column_SurfaceExt__m2_ = base.Columns["SurfaceExt (m2)"];
			}

			/// <summary>
			/// The six columns are added in the order that the value-taking Add overload relies on.
			/// Numéro du meuble then becomes the primary key.
			/// </summary>
			private void InitClass()
			{
				columnFacteur_de_correction = new DataColumn("Facteur de correction", typeof(decimal), null, MappingType.Element);
				base.Columns.Add(columnFacteur_de_correction);
				columnHauteur = new DataColumn("Hauteur", typeof(int), null, MappingType.Element);
				base.Columns.Add(columnHauteur);
				columnLongueur = new DataColumn("Longueur", typeof(int), null, MappingType.Element);
				base.Columns.Add(columnLongueur);
				columnNuméro_du_meuble = new DataColumn("Numéro du meuble", typeof(string), null, MappingType.Element);
				base.Columns.Add(columnNuméro_du_meuble);
				columnProfondeur = new DataColumn("Profondeur", typeof(int), null, MappingType.Element);
				base.Columns.Add(columnProfondeur);
				column_SurfaceExt__m2_ = new DataColumn("SurfaceExt (m2)", typeof(decimal), null, MappingType.Element);
				base.Columns.Add(column_SurfaceExt__m2_);
				// FindByNuméro_du_meuble needs this primary key. With EnforceConstraints on, a
				// second row with the same number is rejected.
				base.Constraints.Add(new UniqueConstraint("Constraint1", new DataColumn[1]
				{
					columnNuméro_du_meuble
				}, isPrimaryKey: true));
				columnNuméro_du_meuble.AllowDBNull = false;
				columnNuméro_du_meuble.Unique = true;
				// Once a row is attached, assigning this column throws. Its value therefore has to
				// be given while the row is still detached.
				column_SurfaceExt__m2_.ReadOnly = true;
			}

			public Calcul_surface_caisses_ordinairesRow NewCalcul_surface_caisses_ordinairesRow()
			{
				return (Calcul_surface_caisses_ordinairesRow)NewRow();
			}

			/// <summary>
			/// NewRow calls this, so every row the table creates is the typed class. The casts in
			/// the indexer, NewCalcul_surface_caisses_ordinairesRow and the event overrides depend
			/// on that.
			/// </summary>
			protected override DataRow NewRowFromBuilder(DataRowBuilder builder)
			{
				return new Calcul_surface_caisses_ordinairesRow(builder);
			}

			protected override Type GetRowType()
			{
				return typeof(Calcul_surface_caisses_ordinairesRow);
			}

			/// <summary>
			/// The base handler runs first. The typed event then receives the same action, with the
			/// row cast to the typed class. The three overrides below follow the same order.
			/// </summary>
			protected override void OnRowChanged(DataRowChangeEventArgs e)
			{
				base.OnRowChanged(e);
				if (this.Calcul_surface_caisses_ordinairesRowChangedEvent != null)
				{
					this.Calcul_surface_caisses_ordinairesRowChangedEvent(this, new Calcul_surface_caisses_ordinairesRowChangeEvent((Calcul_surface_caisses_ordinairesRow)e.Row, e.Action));
				}
			}

			protected override void OnRowChanging(DataRowChangeEventArgs e)
			{
				base.OnRowChanging(e);
				if (this.Calcul_surface_caisses_ordinairesRowChangingEvent != null)
				{
					this.Calcul_surface_caisses_ordinairesRowChangingEvent(this, new Calcul_surface_caisses_ordinairesRowChangeEvent((Calcul_surface_caisses_ordinairesRow)e.Row, e.Action));
				}
			}

			protected override void OnRowDeleted(DataRowChangeEventArgs e)
			{
				base.OnRowDeleted(e);
				if (this.Calcul_surface_caisses_ordinairesRowDeletedEvent != null)
				{
					this.Calcul_surface_caisses_ordinairesRowDeletedEvent(this, new Calcul_surface_caisses_ordinairesRowChangeEvent((Calcul_surface_caisses_ordinairesRow)e.Row, e.Action));
				}
			}

			protected override void OnRowDeleting(DataRowChangeEventArgs e)
			{
				base.OnRowDeleting(e);
				if (this.Calcul_surface_caisses_ordinairesRowDeletingEvent != null)
				{
					this.Calcul_surface_caisses_ordinairesRowDeletingEvent(this, new Calcul_surface_caisses_ordinairesRowChangeEvent((Calcul_surface_caisses_ordinairesRow)e.Row, e.Action));
				}
			}

			/// <summary>
			/// Rows.Remove takes the row out of the collection instead of marking it Deleted.
			/// </summary>
			public void RemoveCalcul_surface_caisses_ordinairesRow(Calcul_surface_caisses_ordinairesRow row)
			{
				base.Rows.Remove(row);
			}
		}

		[DebuggerStepThrough]
		public class Calcul_surface_caisses_ordinairesRow : DataRow
		{
			/// <summary>
			/// Set once in the constructor, so each property works against the table that built the
			/// row.
			/// </summary>
			private Calcul_surface_caisses_ordinairesDataTable tableCalcul_surface_caisses_ordinaires;

			public decimal Facteur_de_correction
			{
				get
				{
					// A DBNull cell makes the conversion throw InvalidCastException, which is
					// rethrown as StrongTypingException with the original as its inner exception.
					// Hauteur, Longueur, Profondeur and SurfaceExt behave the same way. Check
					// IsFacteur_de_correctionNull first when the value may be absent.
					try
					{
						return Conversions.ToDecimal(this[tableCalcul_surface_caisses_ordinaires.Facteur_de_correctionColumn]);
					}
					catch (InvalidCastException innerException)
					{
						throw new StrongTypingException("Cannot get value because it is DBNull.", innerException);
					}
				}
				set
				{
					this[tableCalcul_surface_caisses_ordinaires.Facteur_de_correctionColumn] = value;
				}
			}

			public int Hauteur
			{
				get
				{
					try
					{
						return Conversions.ToInteger(this[tableCalcul_surface_caisses_ordinaires.HauteurColumn]);
					}
					catch (InvalidCastException innerException)
					{
						throw new StrongTypingException("Cannot get value because it is DBNull.", innerException);
					}
				}
				set
				{
					this[tableCalcul_surface_caisses_ordinaires.HauteurColumn] = value;
				}
			}

			public int Longueur
			{
				get
				{
					try
					{
						return Conversions.ToInteger(this[tableCalcul_surface_caisses_ordinaires.LongueurColumn]);
					}
					catch (InvalidCastException innerException)
					{
						throw new StrongTypingException("Cannot get value because it is DBNull.", innerException);
					}
				}
				set
				{
					this[tableCalcul_surface_caisses_ordinaires.LongueurColumn] = value;
				}
			}

			public string Numéro_du_meuble
			{
				get
				{
					// This column disallows DBNull, and this property has neither a try/catch nor
					// an Is/Set...Null pair.
					return Conversions.ToString(this[tableCalcul_surface_caisses_ordinaires.Numéro_du_meubleColumn]);
				}
				set
				{
					this[tableCalcul_surface_caisses_ordinaires.Numéro_du_meubleColumn] = value;
				}
			}

			public int Profondeur
			{
				get
				{
					try
					{
						return Conversions.ToInteger(this[tableCalcul_surface_caisses_ordinaires.ProfondeurColumn]);
					}
					catch (InvalidCastException innerException)
					{
						throw new StrongTypingException("Cannot get value because it is DBNull.", innerException);
					}
				}
				set
				{
					this[tableCalcul_surface_caisses_ordinaires.ProfondeurColumn] = value;
				}
			}

			public decimal _SurfaceExt__m2_
			{
				get
				{
					try
					{
						return Conversions.ToDecimal(this[tableCalcul_surface_caisses_ordinaires._SurfaceExt__m2_Column]);
					}
					catch (InvalidCastException innerException)
					{
						throw new StrongTypingException("Cannot get value because it is DBNull.", innerException);
					}
				}
				set
				{
					// The setter goes through the indexer on a read-only column, so it throws once
					// the row belongs to the table.
					this[tableCalcul_surface_caisses_ordinaires._SurfaceExt__m2_Column] = value;
				}
			}

			internal Calcul_surface_caisses_ordinairesRow(DataRowBuilder rb)
				: base(rb)
			{
				// The builder sets base.Table, so the cast holds for rows created by
				// NewRowFromBuilder.
				tableCalcul_surface_caisses_ordinaires = (Calcul_surface_caisses_ordinairesDataTable)base.Table;
			}

			public bool IsFacteur_de_correctionNull()
			{
				return IsNull(tableCalcul_surface_caisses_ordinaires.Facteur_de_correctionColumn);
			}

			public void SetFacteur_de_correctionNull()
			{
				this[tableCalcul_surface_caisses_ordinaires.Facteur_de_correctionColumn] = Convert.DBNull;
			}

			public bool IsHauteurNull()
			{
				return IsNull(tableCalcul_surface_caisses_ordinaires.HauteurColumn);
			}

			public void SetHauteurNull()
			{
				this[tableCalcul_surface_caisses_ordinaires.HauteurColumn] = Convert.DBNull;
			}

			public bool IsLongueurNull()
			{
				return IsNull(tableCalcul_surface_caisses_ordinaires.LongueurColumn);
			}

			public void SetLongueurNull()
			{
				this[tableCalcul_surface_caisses_ordinaires.LongueurColumn] = Convert.DBNull;
			}

			public bool IsProfondeurNull()
			{
				return IsNull(tableCalcul_surface_caisses_ordinaires.ProfondeurColumn);
			}

			public void SetProfondeurNull()
			{
				this[tableCalcul_surface_caisses_ordinaires.ProfondeurColumn] = Convert.DBNull;
			}

			public bool Is_SurfaceExt__m2_Null()
			{
				return IsNull(tableCalcul_surface_caisses_ordinaires._SurfaceExt__m2_Column);
			}

			public void Set_SurfaceExt__m2_Null()
			{
				this[tableCalcul_surface_caisses_ordinaires._SurfaceExt__m2_Column] = Convert.DBNull;
			}
		}

		[DebuggerStepThrough]
		public class Calcul_surface_caisses_ordinairesRowChangeEvent : EventArgs
		{
			private Calcul_surface_caisses_ordinairesRow eventRow;

			/// <summary>
			/// Row and action are fixed at construction and exposed only through getters.
			/// </summary>
			private DataRowAction eventAction;

			public Calcul_surface_caisses_ordinairesRow Row
			{
				get
				{
					return eventRow;
				}
			}

			public DataRowAction Action
			{
				get
				{
					return eventAction;
				}
			}

			public Calcul_surface_caisses_ordinairesRowChangeEvent(Calcul_surface_caisses_ordinairesRow row, DataRowAction action)
			{
				eventRow = row;
				eventAction = action;
			}
		}

		/// <summary>
		/// Cached reference to the typed table. InitVars refreshes it, and it becomes null after
		/// the table is removed from Tables.
		/// </summary>
		private Calcul_surface_caisses_ordinairesDataTable tableCalcul_surface_caisses_ordinaires;

		[BrowsableAttribute(false)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public Calcul_surface_caisses_ordinairesDataTable Calcul_surface_caisses_ordinaires
		{
			get
			{
				return tableCalcul_surface_caisses_ordinaires;
			}
		}

		public DataSet9()
		{
			InitClass();
			// One handler watches both Tables and Relations, but SchemaChanged acts only on
			// removals.
			CollectionChangeEventHandler schemaChangedHandler = SchemaChanged;
			base.Tables.CollectionChanged += schemaChangedHandler;
			base.Relations.CollectionChanged += schemaChangedHandler;
		}

		/// <summary>
		/// Binary deserialization. When a schema string is stored, it is read into a scratch
		/// DataSet, the typed table is added, set-level settings are copied and the schema is
		/// merged in. Without one, InitClass builds the default layout. GetSerializationData then
		/// loads the serialized data into whichever schema resulted.
		/// </summary>
		protected DataSet9(SerializationInfo info, StreamingContext context)
		{
			string xmlSchema = Conversions.ToString(info.GetValue("XmlSchema", typeof(string)));
			if (xmlSchema != null)
			{
				DataSet dataSet = new DataSet();
				// With XmlResolver set to null, the reader resolves no external references while
				// parsing the schema.
				dataSet.ReadXmlSchema(new XmlTextReader(new StringReader(xmlSchema)) { XmlResolver = null });
				if (dataSet.Tables["Calcul surface caisses ordinaires"] != null)
				{
					// The typed table is added before Merge, so Merge adds the missing columns to
					// this typed instance instead of creating a plain DataTable.
					base.Tables.Add(new Calcul_surface_caisses_ordinairesDataTable(dataSet.Tables["Calcul surface caisses ordinaires"]));
				}
				base.DataSetName = dataSet.DataSetName;
				base.Prefix = dataSet.Prefix;
				base.Namespace = dataSet.Namespace;
				base.Locale = dataSet.Locale;
				base.CaseSensitive = dataSet.CaseSensitive;
				base.EnforceConstraints = dataSet.EnforceConstraints;
				// Merge with MissingSchemaAction.Add copies the columns and constraints here.
				// InitVars must follow so the cached fields point at the merged columns.
				Merge(dataSet, preserveChanges: false, MissingSchemaAction.Add);
				InitVars();
			}
			else
			{
				InitClass();
			}
			GetSerializationData(info, context);
			CollectionChangeEventHandler schemaChangedHandler = SchemaChanged;
			base.Tables.CollectionChanged += schemaChangedHandler;
			base.Relations.CollectionChanged += schemaChangedHandler;
		}

		public override DataSet Clone()
		{
			// The clone's table field must point at the clone's own table, so InitVars re-reads it
			// from the clone's Tables.
			DataSet9 dataSet = (DataSet9)base.Clone();
			dataSet.InitVars();
			return dataSet;
		}

		/// <summary>
		/// Returning false from both tells the base class that Tables and Relations are not to be
		/// persisted.
		/// </summary>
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
			// Reset empties this set first. The XML is then read into a scratch DataSet, and the
			// same add, copy, Merge and InitVars sequence as the deserialization constructor
			// rebuilds the typed view.
			Reset();
			DataSet dataSet = new DataSet();
			dataSet.ReadXml(reader);
			if (dataSet.Tables["Calcul surface caisses ordinaires"] != null)
			{
				base.Tables.Add(new Calcul_surface_caisses_ordinairesDataTable(dataSet.Tables["Calcul surface caisses ordinaires"]));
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
			// The stream is rewound to 0 before parsing. Otherwise the reader would start at the
			// end of what was just written and find nothing.
			memoryStream.Position = 0L;
			return XmlSchema.Read(new XmlTextReader(memoryStream), null);
		}

		internal void InitVars()
		{
			// Rebinds top-down: first the set's table field, then the table's column fields. A
			// missing table leaves the field null and skips the columns.
			tableCalcul_surface_caisses_ordinaires = (Calcul_surface_caisses_ordinairesDataTable)base.Tables["Calcul surface caisses ordinaires"];
			if (tableCalcul_surface_caisses_ordinaires != null)
			{
				tableCalcul_surface_caisses_ordinaires.InitVars();
			}
		}

		private void InitClass()
		{
			base.DataSetName = "DataSet9";
			base.Prefix = "";
			base.Namespace = "http://www.tempuri.org/DataSet9.xsd";
			// The table inherits these settings once it is added: French (Canada) culture,
			// case-insensitive string comparison, and constraint checking during edits.
			base.Locale = new CultureInfo("fr-CA");
			base.CaseSensitive = false;
			base.EnforceConstraints = true;
			tableCalcul_surface_caisses_ordinaires = new Calcul_surface_caisses_ordinairesDataTable();
			base.Tables.Add(tableCalcul_surface_caisses_ordinaires);
		}

		private bool ShouldSerializeCalcul_surface_caisses_ordinaires()
		{
			// Follows the ShouldSerialize<Property> pattern that the component model looks up by
			// name. Returning false keeps the table property's value from being persisted.
			return false;
		}

		private void SchemaChanged(object sender, CollectionChangeEventArgs e)
		{
			// Removing the table from Tables would leave the field pointing at it, so InitVars
			// resets the field to null. Additions are ignored.
			if (e.Action == CollectionChangeAction.Remove)
			{
				InitVars();
			}
		}
	}
}

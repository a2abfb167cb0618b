/*
 * Defines a typed DataSet with one table, "Calcul temps lot ordinaire", which has an int column
 * "Numéro de lot" and a double column "SommeDeTemps total". The schema is built in InitClass for a
 * new instance, or rebuilt from serialized or read XML through a temporary untyped DataSet that is
 * merged in. InitVars then rebinds the cached table and column fields by name, so it must run
 * after any step that replaces tables, such as clone, deserialization, ReadXml or table removal.
 * The nested table class adds typed row access, add and remove helpers, and typed row events. The
 * nested row class reads its cells through the table's cached columns.
 */
using System;
using System.ComponentModel;
using System.Data;
using System.Diagnostics;
using System.IO;
using System.Xml;
using System.Xml.Schema;
using Microsoft.VisualBasic.CompilerServices;

namespace TP2
{
    [Serializable]
    [DebuggerStepThrough]
    [DesignerCategory("code")]
    [ToolboxItem(true)]
    public class DataSet13 : DataSet
    {
        /// <summary>
        /// Cached typed reference to the single table; it is null whenever Tables holds no table of
        /// that name, for example after reading XML that lacks it.
        /// </summary>
        private Calcul_temps_lot_ordinaireDataTable tableCalcul_temps_lot_ordinaire;

        public DataSet13()
        {
            // Builds the full schema first, then attaches the handler, so removing a table or
            // relation later rebinds the cached fields.
            InitClass();
            var schemaChangedHandler = new CollectionChangeEventHandler(SchemaChanged);
            Tables.CollectionChanged += schemaChangedHandler;
            Relations.CollectionChanged += schemaChangedHandler;
        }

        protected DataSet13(System.Runtime.Serialization.SerializationInfo info, System.Runtime.Serialization.StreamingContext context)
        {
            // The serialized schema is stored as an XSD string under "XmlSchema"; when it is
            // absent, the default schema from InitClass is used.
            string schemaText = (string)info.GetValue("XmlSchema", typeof(string));
            if (schemaText != null)
            {
                var schemaDataSet = new DataSet();
                // Parsing into an untyped DataSet with XmlResolver set to null keeps the schema
                // from pulling in external resources while it is read.
                schemaDataSet.ReadXmlSchema(new XmlTextReader(new StringReader(schemaText)) { XmlResolver = null });
                if (schemaDataSet.Tables["Calcul temps lot ordinaire"] != null)
                {
                    // The typed table copies only table-level settings from the parsed table, with
                    // no columns; its columns arrive through the Merge below.
                    Tables.Add(new Calcul_temps_lot_ordinaireDataTable(schemaDataSet.Tables["Calcul temps lot ordinaire"]));
                }
                DataSetName = schemaDataSet.DataSetName;
                Prefix = schemaDataSet.Prefix;
                Namespace = schemaDataSet.Namespace;
                Locale = schemaDataSet.Locale;
                CaseSensitive = schemaDataSet.CaseSensitive;
                EnforceConstraints = schemaDataSet.EnforceConstraints;
                // Merge with MissingSchemaAction.Add brings the parsed columns and constraints
                // into the typed table already added under the same name, and adds any other
                // tables as plain DataTables.
                Merge(schemaDataSet, false, MissingSchemaAction.Add);
                // Runs after Merge so the column fields bind to the merged columns; binding
                // earlier would leave them null.
                InitVars();
            }
            else
            {
                InitClass();
            }
            // Loads the serialized row data into the schema that is now in place, so it must
            // follow the schema setup.
            GetSerializationData(info, context);
            var schemaChangedHandler = new CollectionChangeEventHandler(SchemaChanged);
            Tables.CollectionChanged += schemaChangedHandler;
            Relations.CollectionChanged += schemaChangedHandler;
        }

        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public Calcul_temps_lot_ordinaireDataTable Calcul_temps_lot_ordinaire
        {
            // Returns null if the table has been removed or was missing from loaded XML; callers
            // must check before use.
            get { return tableCalcul_temps_lot_ordinaire; }
        }

        public override DataSet Clone()
        {
            var clone = (DataSet13)base.Clone();
            // Rebinds the cached table field to the clone's own table, so the clone's typed
            // property does not point at the source's table.
            clone.InitVars();
            return clone;
        }

        protected override bool ShouldSerializeTables()
        {
            // Returning false keeps designer serialization from writing the Tables collection; the
            // schema is recreated by InitClass instead.
            return false;
        }

        protected override bool ShouldSerializeRelations()
        {
            return false;
        }

        protected override void ReadXmlSerializable(XmlReader reader)
        {
            // Reset clears existing tables first, so the typed table is re-added from the XML
            // rather than duplicated.
            Reset();
            var readDataSet = new DataSet();
            readDataSet.ReadXml(reader);
            // If the XML has no table of this name, no typed table is added and InitVars leaves
            // the cached field null.
            if (readDataSet.Tables["Calcul temps lot ordinaire"] != null)
            {
                Tables.Add(new Calcul_temps_lot_ordinaireDataTable(readDataSet.Tables["Calcul temps lot ordinaire"]));
            }
            DataSetName = readDataSet.DataSetName;
            Prefix = readDataSet.Prefix;
            Namespace = readDataSet.Namespace;
            Locale = readDataSet.Locale;
            CaseSensitive = readDataSet.CaseSensitive;
            EnforceConstraints = readDataSet.EnforceConstraints;
            // Same sequence as the serialization constructor: wrap the table, copy dataset
            // settings, merge the schema and data, then rebind.
            Merge(readDataSet, false, MissingSchemaAction.Add);
            InitVars();
        }

        protected override XmlSchema GetSchemaSerializable()
        {
            MemoryStream stream = new MemoryStream();
            // Writes the current schema as XSD into memory so it can be parsed back as an
            // XmlSchema object.
            WriteXmlSchema(new XmlTextWriter(stream, null));
            // Rewinds to the start; without this the reader would start at the end of the stream
            // and read nothing.
            stream.Position = 0L;
            return XmlSchema.Read(new XmlTextReader(stream), null);
        }

        internal void InitVars()
        {
            // Lookup is by table name; a missing table yields null, and the column fields are then
            // left unchanged.
            tableCalcul_temps_lot_ordinaire = (Calcul_temps_lot_ordinaireDataTable)Tables["Calcul temps lot ordinaire"];
            if ((tableCalcul_temps_lot_ordinaire != null))
            {
                tableCalcul_temps_lot_ordinaire.InitVars();
            }
        }

        private void InitClass()
        {
            DataSetName = "DataSet13";
            Prefix = "";
            Namespace = "http://www.tempuri.org/DataSet13.xsd";
            // A fixed fr-CA culture governs culture-sensitive operations such as sorting and
            // string comparison in this dataset.
            Locale = new System.Globalization.CultureInfo("fr-CA");
            // Case-insensitive string comparisons apply to this dataset's tables unless a table
            // overrides it.
            CaseSensitive = false;
            EnforceConstraints = true;
            tableCalcul_temps_lot_ordinaire = new Calcul_temps_lot_ordinaireDataTable();
            Tables.Add(tableCalcul_temps_lot_ordinaire);
        }

        private bool ShouldSerializeCalcul_temps_lot_ordinaire()
        {
            return false;
        }

        private void SchemaChanged(object sender, CollectionChangeEventArgs e)
        {
            // Only removals trigger a rebind, since a removed table would leave the cached field
            // pointing at a detached table; additions are ignored.
            if ((e.Action == CollectionChangeAction.Remove))
            {
                InitVars();
            }
        }

        [DebuggerStepThrough]
        public class Calcul_temps_lot_ordinaireDataTable : DataTable, System.Collections.IEnumerable
        {
            /// <summary>
            /// Backing delegate for the typed RowChanged event; each of the four events has its own
            /// field, and null means no subscribers.
            /// </summary>
            private Calcul_temps_lot_ordinaireRowChangeEventHandler Calcul_temps_lot_ordinaireRowChangedEvent;

            private Calcul_temps_lot_ordinaireRowChangeEventHandler Calcul_temps_lot_ordinaireRowDeletingEvent;

            private Calcul_temps_lot_ordinaireRowChangeEventHandler Calcul_temps_lot_ordinaireRowChangingEvent;

            private Calcul_temps_lot_ordinaireRowChangeEventHandler Calcul_temps_lot_ordinaireRowDeletedEvent;

            private DataColumn columnNuméro_de_lot;

            private DataColumn columnSommeDeTemps_total;

            public event Calcul_temps_lot_ordinaireRowChangeEventHandler Calcul_temps_lot_ordinaireRowDeleting
            {
                add
                {
                    // Subscriptions lock on the table instance so that concurrent add and remove
                    // calls do not lose a combined delegate.
                    lock (this)
                    {
                        Calcul_temps_lot_ordinaireRowDeletingEvent = (Calcul_temps_lot_ordinaireRowChangeEventHandler)System.Delegate.Combine(Calcul_temps_lot_ordinaireRowDeletingEvent, value);
                    }
                }
                remove
                {
                    lock (this)
                    {
                        Calcul_temps_lot_ordinaireRowDeletingEvent = (Calcul_temps_lot_ordinaireRowChangeEventHandler)System.Delegate.Remove(Calcul_temps_lot_ordinaireRowDeletingEvent, value);
                    }
                }
            }

            public event Calcul_temps_lot_ordinaireRowChangeEventHandler Calcul_temps_lot_ordinaireRowDeleted
            {
                add
                {
                    lock (this)
                    {
                        Calcul_temps_lot_ordinaireRowDeletedEvent = (Calcul_temps_lot_ordinaireRowChangeEventHandler)System.Delegate.Combine(Calcul_temps_lot_ordinaireRowDeletedEvent, value);
                    }
                }
                remove
                {
                    lock (this)
                    {
                        Calcul_temps_lot_ordinaireRowDeletedEvent = (Calcul_temps_lot_ordinaireRowChangeEventHandler)System.Delegate.Remove(Calcul_temps_lot_ordinaireRowDeletedEvent, value);
                    }
                }
            }

            public event Calcul_temps_lot_ordinaireRowChangeEventHandler Calcul_temps_lot_ordinaireRowChanging
            {
                add
                {
                    lock (this)
                    {
                        Calcul_temps_lot_ordinaireRowChangingEvent = (Calcul_temps_lot_ordinaireRowChangeEventHandler)System.Delegate.Combine(Calcul_temps_lot_ordinaireRowChangingEvent, value);
                    }
                }
                remove
                {
                    lock (this)
                    {
                        Calcul_temps_lot_ordinaireRowChangingEvent = (Calcul_temps_lot_ordinaireRowChangeEventHandler)System.Delegate.Remove(Calcul_temps_lot_ordinaireRowChangingEvent, value);
                    }
                }
            }

            public event Calcul_temps_lot_ordinaireRowChangeEventHandler Calcul_temps_lot_ordinaireRowChanged
            {
                add
                {
                    lock (this)
                    {
                        Calcul_temps_lot_ordinaireRowChangedEvent = (Calcul_temps_lot_ordinaireRowChangeEventHandler)System.Delegate.Combine(Calcul_temps_lot_ordinaireRowChangedEvent, value);
                    }
                }
                remove
                {
                    lock (this)
                    {
                        Calcul_temps_lot_ordinaireRowChangedEvent = (Calcul_temps_lot_ordinaireRowChangeEventHandler)System.Delegate.Remove(Calcul_temps_lot_ordinaireRowChangedEvent, value);
                    }
                }
            }

            /// <summary>
            /// Creates a table with the fixed name and both typed columns; InitVars is not needed
            /// here because InitClass sets the column fields directly.
            /// </summary>
            internal Calcul_temps_lot_ordinaireDataTable() : base("Calcul temps lot ordinaire")
            {
                InitClass();
            }

            internal Calcul_temps_lot_ordinaireDataTable(DataTable table) : base(table.TableName)
            {
                // CaseSensitive, Locale and Namespace are copied only when they differ from the
                // source's DataSet, so values inherited from the containing DataSet stay
                // inherited. This needs table.DataSet to be non-null.
                if ((table.CaseSensitive != table.DataSet.CaseSensitive))
                {
                    CaseSensitive = table.CaseSensitive;
                }
                if ((string.CompareOrdinal(table.Locale.ToString(), table.DataSet.Locale.ToString()) != 0))
                {
                    Locale = table.Locale;
                }
                if ((string.CompareOrdinal(table.Namespace, table.DataSet.Namespace) != 0))
                {
                    Namespace = table.Namespace;
                }
                Prefix = table.Prefix;
                MinimumCapacity = table.MinimumCapacity;
                DisplayExpression = table.DisplayExpression;
            }

            [Browsable(false)]
            public int Count
            {
                get
                {
                    // Rows.Count includes rows marked Deleted until AcceptChanges removes them.
                    return Rows.Count;
                }
            }

            internal DataColumn Numéro_de_lotColumn
            {
                get { return columnNuméro_de_lot; }
            }

            internal DataColumn SommeDeTemps_totalColumn
            {
                get { return columnSommeDeTemps_total; }
            }

            public Calcul_temps_lot_ordinaireRow this[int index]
            {
                // The cast relies on NewRowFromBuilder producing typed rows; an out-of-range index
                // throws from the Rows collection.
                get { return (Calcul_temps_lot_ordinaireRow)Rows[index]; }
            }

            public void AddCalcul_temps_lot_ordinaireRow(Calcul_temps_lot_ordinaireRow row)
            {
                Rows.Add(row);
            }

            public Calcul_temps_lot_ordinaireRow AddCalcul_temps_lot_ordinaireRow(int Numéro_de_lot, double SommeDeTemps_total)
            {
                Calcul_temps_lot_ordinaireRow row = (Calcul_temps_lot_ordinaireRow)this.NewRow();
                // Values follow column order from InitClass: (7, 12.5) gives Numéro de lot 7 and
                // SommeDeTemps total 12.5.
                row.ItemArray = new object[] { Numéro_de_lot, SommeDeTemps_total };
                // Adding raises the Changing and Changed events with action Add, and constraint
                // checks apply.
                Rows.Add(row);
                return row;
            }

            public System.Collections.IEnumerator GetEnumerator()
            {
                // Enumerates the Rows collection, so items come back as object and must be cast to
                // Calcul_temps_lot_ordinaireRow.
                return Rows.GetEnumerator();
            }

            public override DataTable Clone()
            {
                Calcul_temps_lot_ordinaireDataTable clone = (Calcul_temps_lot_ordinaireDataTable)base.Clone();
                // Rebinds the column fields to the clone's own columns so its typed accessors do
                // not use the source table's columns.
                clone.InitVars();
                return clone;
            }

            protected override DataTable CreateInstance()
            {
                // The base Clone uses this factory, so clones are instances of the typed table
                // class.
                return new Calcul_temps_lot_ordinaireDataTable();
            }

            internal void InitVars()
            {
                // Columns are looked up by exact name; a missing column leaves its field null, and
                // the row accessors then fail.
                columnNuméro_de_lot = Columns["Numéro de lot"];
                columnSommeDeTemps_total = Columns["SommeDeTemps total"];
            }

            private void InitClass()
            {
                // MappingType.Element writes each value as a child element in XML; a null default
                // expression leaves the column as a plain value column.
                columnNuméro_de_lot = new DataColumn("Numéro de lot", typeof(int), null, MappingType.Element);
                Columns.Add(columnNuméro_de_lot);
                columnSommeDeTemps_total = new DataColumn("SommeDeTemps total", typeof(double), null, MappingType.Element);
                Columns.Add(columnSommeDeTemps_total);
            }

            public Calcul_temps_lot_ordinaireRow NewCalcul_temps_lot_ordinaireRow()
            {
                return (Calcul_temps_lot_ordinaireRow)NewRow();
            }

            protected override DataRow NewRowFromBuilder(DataRowBuilder builder)
            {
                // Makes NewRow and row loading create the typed row class, which the casts
                // throughout this file depend on.
                return new Calcul_temps_lot_ordinaireRow(builder);
            }

            protected override System.Type GetRowType()
            {
                return typeof(Calcul_temps_lot_ordinaireRow);
            }

            protected override void OnRowChanged(DataRowChangeEventArgs e)
            {
                // The base event runs first, then the typed event receives the same row, cast to
                // the typed class, together with its action.
                base.OnRowChanged(e);
                if ((Calcul_temps_lot_ordinaireRowChangedEvent != null))
                {
                    Calcul_temps_lot_ordinaireRowChangedEvent(this, new Calcul_temps_lot_ordinaireRowChangeEvent((Calcul_temps_lot_ordinaireRow)e.Row, e.Action));
                }
            }

            protected override void OnRowChanging(DataRowChangeEventArgs e)
            {
                // Raised before a change is committed; a typed handler that throws stops the
                // change, just as a base handler would.
                base.OnRowChanging(e);
                if ((Calcul_temps_lot_ordinaireRowChangingEvent != null))
                {
                    Calcul_temps_lot_ordinaireRowChangingEvent(this, new Calcul_temps_lot_ordinaireRowChangeEvent((Calcul_temps_lot_ordinaireRow)e.Row, e.Action));
                }
            }

            protected override void OnRowDeleted(DataRowChangeEventArgs e)
            {
                base.OnRowDeleted(e);
                if ((Calcul_temps_lot_ordinaireRowDeletedEvent != null))
                {
                    Calcul_temps_lot_ordinaireRowDeletedEvent(this, new Calcul_temps_lot_ordinaireRowChangeEvent((Calcul_temps_lot_ordinaireRow)e.Row, e.Action));
                }
            }

            protected override void OnRowDeleting(DataRowChangeEventArgs e)
            {
                base.OnRowDeleting(e);
                if ((Calcul_temps_lot_ordinaireRowDeletingEvent != null))
                {
                    Calcul_temps_lot_ordinaireRowDeletingEvent(this, new Calcul_temps_lot_ordinaireRowChangeEvent((Calcul_temps_lot_ordinaireRow)e.Row, e.Action));
                }
            }

            public void RemoveCalcul_temps_lot_ordinaireRow(Calcul_temps_lot_ordinaireRow row)
            {
                // Rows.Remove takes the row out of the collection immediately, instead of only
                // marking it Deleted as DataRow.Delete would.
                Rows.Remove(row);
            }
        }

        [DebuggerStepThrough]
        public class Calcul_temps_lot_ordinaireRow : DataRow
        {
            private Calcul_temps_lot_ordinaireDataTable tableCalcul_temps_lot_ordinaire;

            internal Calcul_temps_lot_ordinaireRow(DataRowBuilder rb) : base(rb)
            {
                // Caches the owning table so each accessor can reach the cached column objects
                // without looking up columns by name.
                tableCalcul_temps_lot_ordinaire = (Calcul_temps_lot_ordinaireDataTable)Table;
            }

            public int Numéro_de_lot
            {
                get
                {
                    try
                    {
                        // A DBNull cell makes the conversion throw InvalidCastException, which is
                        // rethrown as StrongTypingException; call IsNuméro_de_lotNull first to
                        // avoid it.
                        return Conversions.ToInteger(this[tableCalcul_temps_lot_ordinaire.Numéro_de_lotColumn]);
                    }
                    catch (InvalidCastException ex)
                    {
                        throw new StrongTypingException("Cannot get value because it is DBNull.", ex);
                    }
                }
                set
                {
                    // Assigning a value raises the table's Changing and Changed events for a row
                    // that is already attached.
                    this[tableCalcul_temps_lot_ordinaire.Numéro_de_lotColumn] = value;
                }
            }

            public double SommeDeTemps_total
            {
                get
                {
                    try
                    {
                        // Like Numéro_de_lot, a DBNull cell surfaces as StrongTypingException, so
                        // check IsSommeDeTemps_totalNull before reading.
                        return Conversions.ToDouble(this[tableCalcul_temps_lot_ordinaire.SommeDeTemps_totalColumn]);
                    }
                    catch (InvalidCastException ex)
                    {
                        throw new StrongTypingException("Cannot get value because it is DBNull.", ex);
                    }
                }
                set
                {
                    this[tableCalcul_temps_lot_ordinaire.SommeDeTemps_totalColumn] = value;
                }
            }

            public bool IsNuméro_de_lotNull()
            {
                return this.IsNull(tableCalcul_temps_lot_ordinaire.Numéro_de_lotColumn);
            }

            public void SetNuméro_de_lotNull()
            {
                // The only way to store null in this column, since the typed setter accepts only
                // an int value.
                this[tableCalcul_temps_lot_ordinaire.Numéro_de_lotColumn] = Convert.DBNull;
            }

            public bool IsSommeDeTemps_totalNull()
            {
                return this.IsNull(tableCalcul_temps_lot_ordinaire.SommeDeTemps_totalColumn);
            }

            public void SetSommeDeTemps_totalNull()
            {
                // Stores DBNull, after which the SommeDeTemps_total getter throws until a number
                // is assigned again.
                this[tableCalcul_temps_lot_ordinaire.SommeDeTemps_totalColumn] = Convert.DBNull;
            }
        }

        [DebuggerStepThrough]
        public class Calcul_temps_lot_ordinaireRowChangeEvent : System.EventArgs
        {
            /// <summary>
            /// The row and action are fixed at construction and exposed only through read-only
            /// properties.
            /// </summary>
            private Calcul_temps_lot_ordinaireRow eventRow;

            private DataRowAction eventAction;

            public Calcul_temps_lot_ordinaireRowChangeEvent(Calcul_temps_lot_ordinaireRow row, DataRowAction action)
            {
                eventRow = row;
                eventAction = action;
            }

            public Calcul_temps_lot_ordinaireRow Row
            {
                get { return eventRow; }
            }

            public DataRowAction Action
            {
                get { return eventAction; }
            }
        }

        /// <summary>
        /// Signature shared by all four typed row events; the sender is the table that raised the
        /// event.
        /// </summary>
        public delegate void Calcul_temps_lot_ordinaireRowChangeEventHandler(object sender, Calcul_temps_lot_ordinaireRowChangeEvent e);
    }
}

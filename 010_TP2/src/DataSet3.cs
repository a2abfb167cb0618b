/*
 * Defines a typed DataSet with one table, "Numéro lot caisses ordi", holding a DateTime column
 * "Date désirée" and an auto-incremented int key "Numéro de lot". The outer class builds that
 * table in one of two ways: from scratch in InitClass, or from an XML schema or document during
 * deserialization and ReadXmlSerializable. InitVars then caches the table and its columns in
 * fields that every typed accessor reads. The nested table class adds typed add, find and remove
 * helpers and re-raises row events with typed arguments. The row class exposes each column as a
 * typed property through those cached column fields, so any step that replaces the table or its
 * columns must be followed by InitVars.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Diagnostics;
using System.IO;
using System.Runtime.CompilerServices;
using System.Runtime.Serialization;
using System.Windows.Forms;
using System.Xml;
using System.Xml.Schema;

namespace TP2
{
    [Serializable, DesignerCategory("code"), ToolboxItem(true), DebuggerStepThrough]
    public class DataSet3 : DataSet
    {

        /// <summary>
        /// Cached reference to the single table, read by the public property; set by InitClass or
        /// InitVars and set to null by InitVars once the table is no longer in Tables.
        /// </summary>
        private Numéro_lot_caisses_ordiDataTable tableNuméro_lot_caisses_ordi;
        public DataSet3()
        {
            InitClass();
            // One handler serves both collections so that removing a table or a relation re-runs
            // InitVars and the cached table field never points at a detached table.
            CollectionChangeEventHandler handler = new CollectionChangeEventHandler(SchemaChanged);
            Tables.CollectionChanged += handler;
            Relations.CollectionChanged += handler;
        }

        /// <summary>
        /// Rebuilds the DataSet from serialized state: the embedded schema supplies the table, and
        /// GetSerializationData then loads the row data.
        /// </summary>
        protected DataSet3(SerializationInfo info, StreamingContext context)
        {
            string schema = StringType.FromObject(info.GetValue("XmlSchema", typeof(string)));
            if (schema is not null)
            {
                DataSet dataSet = new DataSet();
                dataSet.ReadXmlSchema(new XmlTextReader(new StringReader(schema)));
                // A typed shell is added first, with no columns. Merge with
                // MissingSchemaAction.Add then copies the columns, constraints and rows into it,
                // and only after that can InitVars find the columns by name.
                if (dataSet.Tables["Numéro lot caisses ordi"] != null)
                    Tables.Add(new Numéro_lot_caisses_ordiDataTable(dataSet.Tables["Numéro lot caisses ordi"]));
                DataSetName = dataSet.DataSetName;
                Prefix = dataSet.Prefix;
                Namespace = dataSet.Namespace;
                Locale = dataSet.Locale;
                CaseSensitive = dataSet.CaseSensitive;
                EnforceConstraints = dataSet.EnforceConstraints;
                Merge(dataSet, false, MissingSchemaAction.Add);
                InitVars();
            }
            else
            {
                // With no schema in the stream, the default table and columns are created so that
                // GetSerializationData has a target.
                InitClass();
            }
            GetSerializationData(info, context);
            CollectionChangeEventHandler handler = new CollectionChangeEventHandler(SchemaChanged);
            Tables.CollectionChanged += handler;
            Relations.CollectionChanged += handler;
        }

        [Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public Numéro_lot_caisses_ordiDataTable Numéro_lot_caisses_ordi
        {
            get
            {
                return tableNuméro_lot_caisses_ordi;
            }
        }

        /// <summary>
        /// The base clone does not set this class's private fields on the copy, so InitVars binds
        /// the copy's cached table to its own Tables entry.
        /// </summary>
        public override DataSet Clone()
        {
            DataSet3 cln = (DataSet3)base.Clone();
            cln.InitVars();
            return cln;
        }

        /// <summary>
        /// Returning false keeps designer serialization from writing the Tables and Relations
        /// collections; the schema carries them instead.
        /// </summary>
        protected override bool ShouldSerializeTables()
        {
            return false;
        }

        protected override bool ShouldSerializeRelations()
        {
            return false;
        }

        /// <summary>
        /// Replaces all content with what the reader yields. It follows the same shell, Merge,
        /// InitVars order as the serialization constructor, and Reset first clears any existing
        /// tables so the typed shell can be added under the same name.
        /// </summary>
        protected override void ReadXmlSerializable(XmlReader reader)
        {
            Reset();
            DataSet dataSet = new DataSet();
            dataSet.ReadXml(reader);
            if (dataSet.Tables["Numéro lot caisses ordi"] != null)
                Tables.Add(new Numéro_lot_caisses_ordiDataTable(dataSet.Tables["Numéro lot caisses ordi"]));
            DataSetName = dataSet.DataSetName;
            Prefix = dataSet.Prefix;
            Namespace = dataSet.Namespace;
            Locale = dataSet.Locale;
            CaseSensitive = dataSet.CaseSensitive;
            EnforceConstraints = dataSet.EnforceConstraints;
            Merge(dataSet, false, MissingSchemaAction.Add);
            InitVars();
        }

        protected override XmlSchema GetSchemaSerializable()
        {
            // The schema is written into memory and read back as an XmlSchema object.
            MemoryStream stream = new MemoryStream();
            WriteXmlSchema(new XmlTextWriter(stream, null));
            // Rewinding to 0 is required: after the write the stream sits at its end, and the
            // reader would find no content.
            stream.Position = 0L;
            return XmlSchema.Read(new XmlTextReader(stream), null);
        }

        internal void InitVars()
        {
            // Looks the table up by its display name, spaces included, so renaming the table in
            // InitClass without changing this string leaves the field null.
            tableNuméro_lot_caisses_ordi = (Numéro_lot_caisses_ordiDataTable)Tables["Numéro lot caisses ordi"];
            if (tableNuméro_lot_caisses_ordi is not null)
                tableNuméro_lot_caisses_ordi.InitVars();
        }

        /// <summary>
        /// Default schema: culture fr-CA, case-insensitive string comparison and constraint
        /// enforcement on, with the single typed table added last.
        /// </summary>
        private void InitClass()
        {
            DataSetName = "DataSet3";
            Prefix = "";
            Namespace = "http://www.tempuri.org/DataSet3.xsd";
            Locale = new System.Globalization.CultureInfo("fr-CA");
            CaseSensitive = false;
            EnforceConstraints = true;
            tableNuméro_lot_caisses_ordi = new Numéro_lot_caisses_ordiDataTable();
            Tables.Add(tableNuméro_lot_caisses_ordi);
        }

        private bool ShouldSerializeNuméro_lot_caisses_ordi()
        {
            return false;
        }

        /// <summary>
        /// Only removals matter: an added table or relation cannot invalidate the cached field, but
        /// a removed table would leave it dangling.
        /// </summary>
        private void SchemaChanged(object sender, CollectionChangeEventArgs e)
        {
            if (e.Action == CollectionChangeAction.Remove)
                InitVars();
        }

        [DebuggerStepThrough]
        public class Numéro_lot_caisses_ordiDataTable : DataTable, IEnumerable
        {
            /// <summary>
            /// Private delegate fields behind the four typed events below; each stays null until a
            /// handler is added.
            /// </summary>
            private Numéro_lot_caisses_ordiRowChangeEventHandler Numéro_lot_caisses_ordiRowChangedEvent;
            private Numéro_lot_caisses_ordiRowChangeEventHandler Numéro_lot_caisses_ordiRowDeletingEvent;
            private Numéro_lot_caisses_ordiRowChangeEventHandler Numéro_lot_caisses_ordiRowChangingEvent;
            private Numéro_lot_caisses_ordiRowChangeEventHandler Numéro_lot_caisses_ordiRowDeletedEvent;
            private DataColumn columnDate_désirée;
            private DataColumn columnNuméro_de_lot;

            public event Numéro_lot_caisses_ordiRowChangeEventHandler Numéro_lot_caisses_ordiRowDeleted
            {
                // Synchronized locks the table instance, so concurrent add and remove calls on
                // these events don't lose handlers when Combine and Remove rebuild the delegate.
                [MethodImpl(MethodImplOptions.Synchronized)]
                add
                {
                    Numéro_lot_caisses_ordiRowDeletedEvent = (Numéro_lot_caisses_ordiRowChangeEventHandler)Delegate.Combine(Numéro_lot_caisses_ordiRowDeletedEvent, value);
                }
                [MethodImpl(MethodImplOptions.Synchronized)]
                remove
                {
                    Numéro_lot_caisses_ordiRowDeletedEvent = (Numéro_lot_caisses_ordiRowChangeEventHandler)Delegate.Remove(Numéro_lot_caisses_ordiRowDeletedEvent, value);
                }
            }
            public event Numéro_lot_caisses_ordiRowChangeEventHandler Numéro_lot_caisses_ordiRowChanging
            {
                [MethodImpl(MethodImplOptions.Synchronized)]
                add
                {
                    Numéro_lot_caisses_ordiRowChangingEvent = (Numéro_lot_caisses_ordiRowChangeEventHandler)Delegate.Combine(Numéro_lot_caisses_ordiRowChangingEvent, value);
                }
                [MethodImpl(MethodImplOptions.Synchronized)]
                remove
                {
                    Numéro_lot_caisses_ordiRowChangingEvent = (Numéro_lot_caisses_ordiRowChangeEventHandler)Delegate.Remove(Numéro_lot_caisses_ordiRowChangingEvent, value);
                }
            }
            public event Numéro_lot_caisses_ordiRowChangeEventHandler Numéro_lot_caisses_ordiRowChanged
            {
                [MethodImpl(MethodImplOptions.Synchronized)]
                add
                {
                    Numéro_lot_caisses_ordiRowChangedEvent = (Numéro_lot_caisses_ordiRowChangeEventHandler)Delegate.Combine(Numéro_lot_caisses_ordiRowChangedEvent, value);
                }
                [MethodImpl(MethodImplOptions.Synchronized)]
                remove
                {
                    Numéro_lot_caisses_ordiRowChangedEvent = (Numéro_lot_caisses_ordiRowChangeEventHandler)Delegate.Remove(Numéro_lot_caisses_ordiRowChangedEvent, value);
                }
            }
            public event Numéro_lot_caisses_ordiRowChangeEventHandler Numéro_lot_caisses_ordiRowDeleting
            {
                [MethodImpl(MethodImplOptions.Synchronized)]
                add
                {
                    Numéro_lot_caisses_ordiRowDeletingEvent = (Numéro_lot_caisses_ordiRowChangeEventHandler)Delegate.Combine(Numéro_lot_caisses_ordiRowDeletingEvent, value);
                }
                [MethodImpl(MethodImplOptions.Synchronized)]
                remove
                {
                    Numéro_lot_caisses_ordiRowDeletingEvent = (Numéro_lot_caisses_ordiRowChangeEventHandler)Delegate.Remove(Numéro_lot_caisses_ordiRowDeletingEvent, value);
                }
            }

            internal Numéro_lot_caisses_ordiDataTable() : base("Numéro lot caisses ordi")
            {
                InitClass();
            }

            /// <summary>
            /// Copies table-level settings from a schema-only table. Case sensitivity, locale and
            /// namespace are set only where the source differs from its own DataSet, so otherwise
            /// they keep following the parent. Columns are not copied here; Merge adds them
            /// afterwards.
            /// </summary>
            internal Numéro_lot_caisses_ordiDataTable(DataTable table) : base(table.TableName)
            {
                if (table.CaseSensitive != table.DataSet.CaseSensitive)
                    CaseSensitive = table.CaseSensitive;
                if (StringType.StrCmp(table.Locale.ToString(), table.DataSet.Locale.ToString(), false) != 0)
                    Locale = table.Locale;
                if (StringType.StrCmp(table.Namespace, table.DataSet.Namespace, false) != 0)
                    Namespace = table.Namespace;
                Prefix = table.Prefix;
                MinimumCapacity = table.MinimumCapacity;
                DisplayExpression = table.DisplayExpression;
            }

            [Browsable(false)]
            public int Count
            {
                get
                {
                    // Counts every row in Rows, including rows marked Deleted but not yet
                    // accepted.
                    return Rows.Count;
                }
            }

            internal DataColumn Date_désiréeColumn
            {
                get
                {
                    return columnDate_désirée;
                }
            }

            internal DataColumn Numéro_de_lotColumn
            {
                get
                {
                    return columnNuméro_de_lot;
                }
            }

            public Numéro_lot_caisses_ordiRow this[int index]
            {
                get
                {
                    // Casts the base row; an out-of-range index throws from Rows as with any
                    // DataRowCollection.
                    return (Numéro_lot_caisses_ordiRow)Rows[index];
                }
            }

            public void AddNuméro_lot_caisses_ordiRow(Numéro_lot_caisses_ordiRow row)
            {
                Rows.Add(row);
            }

            public Numéro_lot_caisses_ordiRow AddNuméro_lot_caisses_ordiRow(DateTime Date_désirée)
            {
                // ItemArray order must match column order: Date désirée, then Numéro de lot. The
                // null in the second slot leaves the key to auto-increment, so with an empty table
                // and the default seed the first row gets 0, the next 1, and so on.
                Numéro_lot_caisses_ordiRow row = (Numéro_lot_caisses_ordiRow)NewRow();
                row.ItemArray = new object[]
                {
                    Date_désirée,
                    null
                };
                Rows.Add(row);
                return row;
            }

            public Numéro_lot_caisses_ordiRow FindByNuméro_de_lot(int Numéro_de_lot)
            {
                // Rows.Find works because Constraint1 marks Numéro de lot as the primary key; it
                // returns null when no row has that number.
                return (Numéro_lot_caisses_ordiRow)Rows.Find(new object[]
                {
                    Numéro_de_lot
                });
            }

            public IEnumerator GetEnumerator()
            {
                return Rows.GetEnumerator();
            }

            public override DataTable Clone()
            {
                Numéro_lot_caisses_ordiDataTable cln = (Numéro_lot_caisses_ordiDataTable)base.Clone();
                cln.InitVars();
                return cln;
            }

            /// <summary>
            /// Used by the base class when it needs a new empty instance, such as during Clone, so
            /// the copy stays typed.
            /// </summary>
            protected override DataTable CreateInstance()
            {
                return new Numéro_lot_caisses_ordiDataTable();
            }

            /// <summary>
            /// Rebinds the cached columns by name after a clone or merge; a missing column leaves
            /// its field null and the row properties that use it fail.
            /// </summary>
            internal void InitVars()
            {
                columnDate_désirée = Columns["Date désirée"];
                columnNuméro_de_lot = Columns["Numéro de lot"];
            }

            private void InitClass()
            {
                columnDate_désirée = new DataColumn("Date désirée", typeof(DateTime), null, MappingType.Element);
                Columns.Add(columnDate_désirée);
                columnNuméro_de_lot = new DataColumn("Numéro de lot", typeof(int), null, MappingType.Element);
                Columns.Add(columnNuméro_de_lot);
                // The true argument makes Constraint1 the primary key, which FindByNuméro_de_lot
                // depends on. The following lines repeat the uniqueness and non-null rules on the
                // column itself.
                Constraints.Add(new UniqueConstraint("Constraint1", new DataColumn[] { columnNuméro_de_lot }, true));
                // AutoIncrement assigns each new row the next key value, so callers normally leave
                // Numéro de lot unset.
                columnNuméro_de_lot.AutoIncrement = true;
                columnNuméro_de_lot.AllowDBNull = false;
                columnNuméro_de_lot.Unique = true;
            }

            public Numéro_lot_caisses_ordiRow NewNuméro_lot_caisses_ordiRow()
            {
                return (Numéro_lot_caisses_ordiRow)NewRow();
            }

            /// <summary>
            /// Makes NewRow and every loader build Numéro_lot_caisses_ordiRow instances, which the
            /// casts in this class rely on.
            /// </summary>
            protected override DataRow NewRowFromBuilder(DataRowBuilder builder)
            {
                return new Numéro_lot_caisses_ordiRow(builder);
            }

            protected override Type GetRowType()
            {
                return typeof(Numéro_lot_caisses_ordiRow);
            }

            /// <summary>
            /// The base handler runs first, so the untyped RowChanged event fires before the typed
            /// one, with the same row and action.
            /// </summary>
            protected override void OnRowChanged(DataRowChangeEventArgs e)
            {
                base.OnRowChanged(e);
                if (Numéro_lot_caisses_ordiRowChangedEvent is not null)
                    Numéro_lot_caisses_ordiRowChangedEvent(this, new Numéro_lot_caisses_ordiRowChangeEvent((Numéro_lot_caisses_ordiRow)e.Row, e.Action));
            }

            protected override void OnRowChanging(DataRowChangeEventArgs e)
            {
                base.OnRowChanging(e);
                if (Numéro_lot_caisses_ordiRowChangingEvent is not null)
                    Numéro_lot_caisses_ordiRowChangingEvent(this, new Numéro_lot_caisses_ordiRowChangeEvent((Numéro_lot_caisses_ordiRow)e.Row, e.Action));
            }

            protected override void OnRowDeleted(DataRowChangeEventArgs e)
            {
                base.OnRowDeleted(e);
                if (Numéro_lot_caisses_ordiRowDeletedEvent is not null)
                    Numéro_lot_caisses_ordiRowDeletedEvent(this, new Numéro_lot_caisses_ordiRowChangeEvent((Numéro_lot_caisses_ordiRow)e.Row, e.Action));
            }

            /// <summary>
            /// Raised before the deletion completes, so handlers can still read the row's current
            /// values.
            /// </summary>
            protected override void OnRowDeleting(DataRowChangeEventArgs e)
            {
                base.OnRowDeleting(e);
                if (Numéro_lot_caisses_ordiRowDeletingEvent is not null)
                    Numéro_lot_caisses_ordiRowDeletingEvent(this, new Numéro_lot_caisses_ordiRowChangeEvent((Numéro_lot_caisses_ordiRow)e.Row, e.Action));
            }

            /// <summary>
            /// Rows.Remove deletes the row from the collection at once rather than marking it
            /// Deleted, so no Deleted row remains to be sent back as a delete later.
            /// </summary>
            public void RemoveNuméro_lot_caisses_ordiRow(Numéro_lot_caisses_ordiRow row)
            {
                Rows.Remove(row);
            }
        }

        [DebuggerStepThrough]
        public class Numéro_lot_caisses_ordiRow : DataRow
        {
            /// <summary>
            /// Parent table cached at construction; every property reads the column objects through
            /// it.
            /// </summary>
            private Numéro_lot_caisses_ordiDataTable tableNuméro_lot_caisses_ordi;

            internal Numéro_lot_caisses_ordiRow(DataRowBuilder rb) : base(rb)
            {
                tableNuméro_lot_caisses_ordi = (Numéro_lot_caisses_ordiDataTable)Table;
            }

            public DateTime Date_désirée
            {
                get
                {
                    try
                    {
                        // A DBNull value fails the conversion, and the InvalidCastException is
                        // rethrown as StrongTypingException. Callers should test
                        // IsDate_désiréeNull before reading.
                        return DateType.FromObject(this[tableNuméro_lot_caisses_ordi.Date_désiréeColumn]);
                    }
                    catch (InvalidCastException e)
                    {
                        throw new StrongTypingException("Cannot get value because it is DBNull.", e);
                    }
                }
                set
                {
                    this[tableNuméro_lot_caisses_ordi.Date_désiréeColumn] = value;
                }
            }

            public int Numéro_de_lot
            {
                get
                {
                    // There is no DBNull handling here because the column disallows nulls once a
                    // row is in the table.
                    return IntegerType.FromObject(this[tableNuméro_lot_caisses_ordi.Numéro_de_lotColumn]);
                }
                set
                {
                    // Writing a value already used by another row violates the unique key and
                    // throws.
                    this[tableNuméro_lot_caisses_ordi.Numéro_de_lotColumn] = value;
                }
            }

            public bool IsDate_désiréeNull()
            {
                return IsNull(tableNuméro_lot_caisses_ordi.Date_désiréeColumn);
            }

            public void SetDate_désiréeNull()
            {
                // This is the only way to clear the date, since the typed setter takes a
                // non-nullable DateTime.
                this[tableNuméro_lot_caisses_ordi.Date_désiréeColumn] = Convert.DBNull;
            }
        }

        [DebuggerStepThrough]
        public class Numéro_lot_caisses_ordiRowChangeEvent : EventArgs
        {
            private Numéro_lot_caisses_ordiRow eventRow;
            private DataRowAction eventAction;
            public Numéro_lot_caisses_ordiRowChangeEvent(Numéro_lot_caisses_ordiRow row, DataRowAction action)
            {
                eventRow = row;
                eventAction = action;
            }

            public Numéro_lot_caisses_ordiRow Row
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
        }

        /// <summary>
        /// Signature shared by all four typed row events of the table class; the sender is the
        /// table raising the event.
        /// </summary>
        public delegate void Numéro_lot_caisses_ordiRowChangeEventHandler(object sender, Numéro_lot_caisses_ordiRowChangeEvent e);
    }
}

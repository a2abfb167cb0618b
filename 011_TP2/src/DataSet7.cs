/*
 * Holds one typed table, "Description des lots ordinaires", with an int column "Numéro de lot", a
 * string column "Numéro de meuble" and four nullable short columns "Quantité groupe 1" to
 * "Quantité groupe 4", keyed on the first two. A new DataSet7 builds this schema in InitClass,
 * while deserialization (the serialization constructor and ReadXmlSerializable) loads the schema
 * and data into a plain DataSet, wraps the table in the typed table class and merges the result
 * in. The dataset and the typed table both cache object references (the table, its columns), and
 * InitVars must re-bind them whenever those objects change, as after Clone, a merge or a removal.
 * The row class reads and writes its values through the cached columns, and the typed table
 * re-raises the base row events as typed events carrying a Description_des_lots_ordinairesRow.
 */
namespace TP2 {
    using System.Diagnostics;
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;

    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    [global::System.Serializable()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.ComponentModel.ToolboxItem(true)]
    [DebuggerStepThrough()]
    public class DataSet7 : global::System.Data.DataSet {
        /// <summary>
        /// Cached reference to the typed table, re-read by InitVars from Tables by name, so it
        /// becomes null when the schema has no table of that name or the table was removed.
        /// </summary>
        private Description_des_lots_ordinairesDataTable tableDescription_des_lots_ordinaires;

        /// <summary>
        ///Initializes a new instance of the DataSet7 class.
        ///</summary>
        public DataSet7() {
            // The schema is built before the handler is attached. The handler only reacts to
            // removals, so it keeps the cached table field in step with the Tables and Relations
            // collections.
            this.InitClass();
            global::System.ComponentModel.CollectionChangeEventHandler schemaChangedHandler1 = new global::System.ComponentModel.CollectionChangeEventHandler(this.SchemaChanged);
            base.Tables.CollectionChanged += schemaChangedHandler1;
            base.Relations.CollectionChanged += schemaChangedHandler1;
        }

        /// <summary>
        ///Initializes a new instance of the DataSet7 class.
        ///</summary>
        protected DataSet7(global::System.Runtime.Serialization.SerializationInfo info, global::System.Runtime.Serialization.StreamingContext context) {
            // Reads the schema string stored under the "XmlSchema" entry; when it is present, the
            // dataset is rebuilt from it rather than from the default schema in InitClass.
            string strSchema = Conversions.ToString(info.GetValue("XmlSchema", typeof(string)));
            if ((strSchema != null)) {
                global::System.Data.DataSet ds = new global::System.Data.DataSet();
                // Clearing XmlResolver means any external references in the schema text are not
                // fetched while it is parsed.
                ds.ReadXmlSchema(new global::System.Xml.XmlTextReader(new global::System.IO.StringReader(strSchema)) { XmlResolver = null });
                // The table is only wrapped when the schema contains it under this exact name. The
                // typed constructor copies table-level settings only, and the columns arrive later
                // through Merge.
                if ((ds.Tables["Description des lots ordinaires"] != null)) {
                    base.Tables.Add(new Description_des_lots_ordinairesDataTable(ds.Tables["Description des lots ordinaires"]));
                }
                // Dataset-level settings are copied before the merge so that the merged tables and
                // constraints are set up under the stored locale, case rule and constraint
                // setting.
                this.DataSetName = ds.DataSetName;
                this.Prefix = ds.Prefix;
                this.Namespace = ds.Namespace;
                this.Locale = ds.Locale;
                this.CaseSensitive = ds.CaseSensitive;
                this.EnforceConstraints = ds.EnforceConstraints;
                // With preserveChanges false and MissingSchemaAction.Add, any column or table in
                // ds that this dataset lacks is added, which is how the wrapped table gets its
                // columns.
                this.Merge(ds, false, global::System.Data.MissingSchemaAction.Add);
                // Must follow the merge: until the columns exist, the typed table's cached column
                // references would resolve to null.
                this.InitVars();
            }
            else {
                // With no stored schema, the dataset falls back to the default schema, with its
                // fixed name, namespace, fr-CA locale and table.
                this.InitClass();
            }
            // Loads the serialized data into the schema set up above, so the schema must already
            // be in place when this runs.
            this.GetSerializationData(info, context);
            global::System.ComponentModel.CollectionChangeEventHandler schemaChangedHandler = new global::System.ComponentModel.CollectionChangeEventHandler(this.SchemaChanged);
            base.Tables.CollectionChanged += schemaChangedHandler;
            base.Relations.CollectionChanged += schemaChangedHandler;
        }

        /// <summary>
        /// Returns the cached field, which can be null after deserialization from a schema without
        /// this table or after the table is removed.
        /// </summary>
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public Description_des_lots_ordinairesDataTable Description_des_lots_ordinaires {
            get {
                return this.tableDescription_des_lots_ordinaires;
            }
        }

        /// <summary>
        /// The clone's tables are distinct objects, so its cached table and column references are
        /// re-bound before it is handed back.
        /// </summary>
        public override global::System.Data.DataSet Clone() {
            DataSet7 cln = ((DataSet7)(base.Clone()));
            cln.InitVars();
            return cln;
        }

        /// <summary>
        /// Reports that Tables need not be serialized as a separate property; the schema is exposed
        /// through GetSchemaSerializable.
        /// </summary>
        protected override bool ShouldSerializeTables() {
            return false;
        }

        /// <summary>
        /// Reports that Relations need not be serialized as a separate property.
        /// </summary>
        protected override bool ShouldSerializeRelations() {
            return false;
        }

        /// <summary>
        /// Reset clears the current tables first, so reading replaces the content rather than
        /// adding to it. The rest mirrors the schema branch of the serialization constructor,
        /// except that ReadXml takes both schema and data from the reader.
        /// </summary>
        protected override void ReadXmlSerializable(global::System.Xml.XmlReader reader) {
            this.Reset();
            global::System.Data.DataSet ds = new global::System.Data.DataSet();
            ds.ReadXml(reader);
            if ((ds.Tables["Description des lots ordinaires"] != null)) {
                base.Tables.Add(new Description_des_lots_ordinairesDataTable(ds.Tables["Description des lots ordinaires"]));
            }
            this.DataSetName = ds.DataSetName;
            this.Prefix = ds.Prefix;
            this.Namespace = ds.Namespace;
            this.Locale = ds.Locale;
            this.CaseSensitive = ds.CaseSensitive;
            this.EnforceConstraints = ds.EnforceConstraints;
            this.Merge(ds, false, global::System.Data.MissingSchemaAction.Add);
            this.InitVars();
        }

        /// <summary>
        /// Produces the schema as an XmlSchema object by writing this dataset's schema to memory
        /// and parsing it back.
        /// </summary>
        protected override global::System.Xml.Schema.XmlSchema GetSchemaSerializable() {
            global::System.IO.MemoryStream stream = new global::System.IO.MemoryStream();
            // A null encoding makes XmlTextWriter write UTF-8.
            this.WriteXmlSchema(new global::System.Xml.XmlTextWriter(stream, null));
            // The stream must be rewound after writing; otherwise the reader would start at the
            // end and find no schema.
            stream.Position = 0;
            return global::System.Xml.Schema.XmlSchema.Read(new global::System.Xml.XmlTextReader(stream), null);
        }

        /// <summary>
        /// Re-binds the cached table by name, then lets the table re-bind its own columns. If the
        /// table is absent, the field is left null and the column step is skipped.
        /// </summary>
        internal void InitVars() {
            this.tableDescription_des_lots_ordinaires = ((Description_des_lots_ordinairesDataTable)(base.Tables["Description des lots ordinaires"]));
            if ((this.tableDescription_des_lots_ordinaires != null)) {
                this.tableDescription_des_lots_ordinaires.InitVars();
            }
        }

        /// <summary>
        /// Builds the default schema. CaseSensitive false makes string comparisons in the table
        /// case-insensitive, including key lookups on "Numéro de meuble", and the fr-CA locale
        /// governs comparison and sorting.
        /// </summary>
        private void InitClass() {
            this.DataSetName = "DataSet7";
            this.Prefix = "";
            this.Namespace = "http://www.tempuri.org/DataSet7.xsd";
            this.Locale = new System.Globalization.CultureInfo("fr-CA");
            this.CaseSensitive = false;
            this.EnforceConstraints = true;
            this.tableDescription_des_lots_ordinaires = new Description_des_lots_ordinairesDataTable();
            base.Tables.Add(this.tableDescription_des_lots_ordinaires);
        }

        /// <summary>
        /// Tells designer serialization to skip the table property, matching ShouldSerializeTables.
        /// </summary>
        private bool ShouldSerializeDescription_des_lots_ordinaires() {
            return false;
        }

        /// <summary>
        /// Only removals trigger a re-bind, so that a removed table no longer stays cached. Adds
        /// and other changes leave the cached references as they are.
        /// </summary>
        private void SchemaChanged(object sender, global::System.ComponentModel.CollectionChangeEventArgs e) {
            if ((e.Action == global::System.ComponentModel.CollectionChangeAction.Remove)) {
                this.InitVars();
            }
        }

        /// <summary>
        /// Handler type for the four typed row events raised by the table.
        /// </summary>
        public delegate void Description_des_lots_ordinairesRowChangeEventHandler(object sender, Description_des_lots_ordinairesRowChangeEvent e);
        
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        [DebuggerStepThrough()]
        public class Description_des_lots_ordinairesDataTable : global::System.Data.DataTable, global::System.Collections.IEnumerable {
            /// <summary>
            /// Column references read by the row class accessors. They are set by InitClass on
            /// construction and by InitVars after Clone or a merge, and are null if a column of
            /// that name is missing.
            /// </summary>
            private global::System.Data.DataColumn columnNuméro_de_lot;
            private global::System.Data.DataColumn columnNuméro_de_meuble;
            private global::System.Data.DataColumn columnQuantité_groupe_1;
            private global::System.Data.DataColumn columnQuantité_groupe_2;
            private global::System.Data.DataColumn columnQuantité_groupe_3;
            private global::System.Data.DataColumn columnQuantité_groupe_4;
            /// <summary>
            /// Backing delegates for the four typed events; each is null when it has no
            /// subscribers, which is checked before raising.
            /// </summary>
            private Description_des_lots_ordinairesRowChangeEventHandler Description_des_lots_ordinairesRowChangedEvent;
            private Description_des_lots_ordinairesRowChangeEventHandler Description_des_lots_ordinairesRowChangingEvent;
            private Description_des_lots_ordinairesRowChangeEventHandler Description_des_lots_ordinairesRowDeletedEvent;
            private Description_des_lots_ordinairesRowChangeEventHandler Description_des_lots_ordinairesRowDeletingEvent;

            /// <summary>
            ///Initializes a new instance of the Description_des_lots_ordinairesDataTable class.
            ///</summary>
            internal Description_des_lots_ordinairesDataTable() : 
                    base("Description des lots ordinaires") {
                // Builds the columns, the key constraint and the null rules.
                this.InitClass();
            }

            /// <summary>
            ///Initializes a new instance of the Description_des_lots_ordinairesDataTable class based on the 
            ///specified table.
            ///</summary>
            internal Description_des_lots_ordinairesDataTable(global::System.Data.DataTable table) : 
                    base(table.TableName) {
                // Copies the case rule, locale and namespace only where the source table differs
                // from its dataset, so matching values stay inherited from the dataset this table
                // joins.
                if ((table.CaseSensitive != table.DataSet.CaseSensitive)) {
                    this.CaseSensitive = table.CaseSensitive;
                }
                if ((Strings.StrComp(table.Locale.ToString(), table.DataSet.Locale.ToString(), CompareMethod.Binary) != 0)) {
                    this.Locale = table.Locale;
                }
                if ((Strings.StrComp(table.Namespace, table.DataSet.Namespace, CompareMethod.Binary) != 0)) {
                    this.Namespace = table.Namespace;
                }
                // Prefix, MinimumCapacity and DisplayExpression are copied unconditionally, but no
                // columns or rows are copied here.
                this.Prefix = table.Prefix;
                this.MinimumCapacity = table.MinimumCapacity;
                this.DisplayExpression = table.DisplayExpression;
            }

            /// <summary>
            /// Number of rows in the collection, including rows marked deleted but not yet
            /// accepted.
            /// </summary>
            [global::System.ComponentModel.Browsable(false)]
            public int Count {
                get {
                    return this.Rows.Count;
                }
            }

            /// <summary>
            /// Internal column accessors that give the row class its column references without a
            /// name lookup on each access.
            /// </summary>
            internal global::System.Data.DataColumn Numéro_de_lotColumn {
                get {
                    return this.columnNuméro_de_lot;
                }
            }

            internal global::System.Data.DataColumn Numéro_de_meubleColumn {
                get {
                    return this.columnNuméro_de_meuble;
                }
            }

            internal global::System.Data.DataColumn Quantité_groupe_1Column {
                get {
                    return this.columnQuantité_groupe_1;
                }
            }

            internal global::System.Data.DataColumn Quantité_groupe_2Column {
                get {
                    return this.columnQuantité_groupe_2;
                }
            }

            internal global::System.Data.DataColumn Quantité_groupe_3Column {
                get {
                    return this.columnQuantité_groupe_3;
                }
            }

            internal global::System.Data.DataColumn Quantité_groupe_4Column {
                get {
                    return this.columnQuantité_groupe_4;
                }
            }

            /// <summary>
            /// Casts the row at the position to the typed row; an index outside 0 to Rows.Count - 1
            /// throws from the underlying collection.
            /// </summary>
            public Description_des_lots_ordinairesRow this[int index] {
                get {
                    return ((Description_des_lots_ordinairesRow)(this.Rows[index]));
                }
            }

            /// <summary>
            /// The add and remove accessors for this event and the three that follow are marked
            /// Synchronized, so subscribing and unsubscribing lock on the table instance.
            /// </summary>
            public event Description_des_lots_ordinairesRowChangeEventHandler Description_des_lots_ordinairesRowChanging {
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.Description_des_lots_ordinairesRowChangingEvent += value;
                }
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.Description_des_lots_ordinairesRowChangingEvent -= value;
                }
            }

            public event Description_des_lots_ordinairesRowChangeEventHandler Description_des_lots_ordinairesRowChanged {
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.Description_des_lots_ordinairesRowChangedEvent += value;
                }
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.Description_des_lots_ordinairesRowChangedEvent -= value;
                }
            }

            public event Description_des_lots_ordinairesRowChangeEventHandler Description_des_lots_ordinairesRowDeleting {
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.Description_des_lots_ordinairesRowDeletingEvent += value;
                }
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.Description_des_lots_ordinairesRowDeletingEvent -= value;
                }
            }

            public event Description_des_lots_ordinairesRowChangeEventHandler Description_des_lots_ordinairesRowDeleted {
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.Description_des_lots_ordinairesRowDeletedEvent += value;
                }
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.Description_des_lots_ordinairesRowDeletedEvent -= value;
                }
            }

            /// <summary>
            /// The row must come from this table's NewDescription_des_lots_ordinairesRow, since a
            /// row created by another table is rejected by Rows.Add.
            /// </summary>
            public void AddDescription_des_lots_ordinairesRow(Description_des_lots_ordinairesRow row) {
                this.Rows.Add(row);
            }

            /// <summary>
            /// Builds the row from the values in column order, which must match the order in
            /// InitClass. Because the key is unique and compares strings without case, adding (5,
            /// "A") and then (5, "a") throws a ConstraintException on the second call.
            /// </summary>
            public Description_des_lots_ordinairesRow AddDescription_des_lots_ordinairesRow(int Numéro_de_lot, string Numéro_de_meuble, short Quantité_groupe_1, short Quantité_groupe_2, short Quantité_groupe_3, short Quantité_groupe_4) {
                Description_des_lots_ordinairesRow rowDescription_des_lots_ordinairesRow = ((Description_des_lots_ordinairesRow)(this.NewRow()));
                object[] columnValuesArray = new object[] {
                        Numéro_de_lot,
                        Numéro_de_meuble,
                        Quantité_groupe_1,
                        Quantité_groupe_2,
                        Quantité_groupe_3,
                        Quantité_groupe_4};
                // Setting ItemArray assigns every column at once, in the order the columns were
                // added.
                rowDescription_des_lots_ordinairesRow.ItemArray = columnValuesArray;
                this.Rows.Add(rowDescription_des_lots_ordinairesRow);
                return rowDescription_des_lots_ordinairesRow;
            }

            /// <summary>
            /// Uses Rows.Find on the primary key set by Constraint1. The values must be in key
            /// order, lot then meuble, and the method returns null when no row matches.
            /// </summary>
            public Description_des_lots_ordinairesRow FindByNuméro_de_lotNuméro_de_meuble(int Numéro_de_lot, string Numéro_de_meuble) {
                return ((Description_des_lots_ordinairesRow)(this.Rows.Find(new object[] {
                            Numéro_de_lot,
                            Numéro_de_meuble})));
            }

            /// <summary>
            /// Lets foreach run over the rows, yielding the DataRow objects of Rows.
            /// </summary>
            public global::System.Collections.IEnumerator GetEnumerator() {
                return this.Rows.GetEnumerator();
            }

            /// <summary>
            /// The cloned table has its own columns, so its cached column references are re-bound.
            /// </summary>
            public override global::System.Data.DataTable Clone() {
                Description_des_lots_ordinairesDataTable cln = ((Description_des_lots_ordinairesDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            /// <summary>
            /// Base methods that make new tables of this type, such as Clone, call this so they get
            /// the typed class with its columns and constraint.
            /// </summary>
            protected override global::System.Data.DataTable CreateInstance() {
                return new Description_des_lots_ordinairesDataTable();
            }

            /// <summary>
            /// Re-binds each column reference by its display name, leaving null for any name not
            /// found.
            /// </summary>
            internal void InitVars() {
                this.columnNuméro_de_lot = base.Columns["Numéro de lot"];
                this.columnNuméro_de_meuble = base.Columns["Numéro de meuble"];
                this.columnQuantité_groupe_1 = base.Columns["Quantité groupe 1"];
                this.columnQuantité_groupe_2 = base.Columns["Quantité groupe 2"];
                this.columnQuantité_groupe_3 = base.Columns["Quantité groupe 3"];
                this.columnQuantité_groupe_4 = base.Columns["Quantité groupe 4"];
            }

            /// <summary>
            /// The column order here fixes the ItemArray order used by
            /// AddDescription_des_lots_ordinairesRow.
            /// </summary>
            private void InitClass() {
                this.columnNuméro_de_lot = new global::System.Data.DataColumn("Numéro de lot", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnNuméro_de_lot);
                this.columnNuméro_de_meuble = new global::System.Data.DataColumn("Numéro de meuble", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnNuméro_de_meuble);
                this.columnQuantité_groupe_1 = new global::System.Data.DataColumn("Quantité groupe 1", typeof(short), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnQuantité_groupe_1);
                this.columnQuantité_groupe_2 = new global::System.Data.DataColumn("Quantité groupe 2", typeof(short), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnQuantité_groupe_2);
                this.columnQuantité_groupe_3 = new global::System.Data.DataColumn("Quantité groupe 3", typeof(short), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnQuantité_groupe_3);
                this.columnQuantité_groupe_4 = new global::System.Data.DataColumn("Quantité groupe 4", typeof(short), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnQuantité_groupe_4);
                // The true argument makes lot and meuble together the primary key, which Rows.Find
                // relies on. A row is then rejected if it repeats an existing pair.
                this.Constraints.Add(new global::System.Data.UniqueConstraint("Constraint1", new global::System.Data.DataColumn[] {
                                this.columnNuméro_de_lot,
                                this.columnNuméro_de_meuble}, true));
                // Key columns reject DBNull, while the four quantity columns accept it, which is
                // why those columns have the Is...Null and Set...Null helpers.
                this.columnNuméro_de_lot.AllowDBNull = false;
                this.columnNuméro_de_meuble.AllowDBNull = false;
            }

            /// <summary>
            /// Returns a detached typed row with the schema defaults; it only joins the table once
            /// it is passed to AddDescription_des_lots_ordinairesRow.
            /// </summary>
            public Description_des_lots_ordinairesRow NewDescription_des_lots_ordinairesRow() {
                return ((Description_des_lots_ordinairesRow)(this.NewRow()));
            }

            /// <summary>
            /// The base table calls this for each row it creates, which is what makes every row in
            /// Rows a Description_des_lots_ordinairesRow.
            /// </summary>
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new Description_des_lots_ordinairesRow(builder);
            }

            protected override global::System.Type GetRowType() {
                return typeof(Description_des_lots_ordinairesRow);
            }

            /// <summary>
            /// The base handlers run first, then the typed event fires with the row cast to the
            /// typed class. The three overrides that follow do the same for changing, deleted and
            /// deleting.
            /// </summary>
            protected override void OnRowChanged(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowChanged(e);
                if ((this.Description_des_lots_ordinairesRowChangedEvent != null)) {
                    this.Description_des_lots_ordinairesRowChangedEvent(this, new Description_des_lots_ordinairesRowChangeEvent(((Description_des_lots_ordinairesRow)(e.Row)), e.Action));
                }
            }

            protected override void OnRowChanging(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowChanging(e);
                if ((this.Description_des_lots_ordinairesRowChangingEvent != null)) {
                    this.Description_des_lots_ordinairesRowChangingEvent(this, new Description_des_lots_ordinairesRowChangeEvent(((Description_des_lots_ordinairesRow)(e.Row)), e.Action));
                }
            }

            protected override void OnRowDeleted(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowDeleted(e);
                if ((this.Description_des_lots_ordinairesRowDeletedEvent != null)) {
                    this.Description_des_lots_ordinairesRowDeletedEvent(this, new Description_des_lots_ordinairesRowChangeEvent(((Description_des_lots_ordinairesRow)(e.Row)), e.Action));
                }
            }

            protected override void OnRowDeleting(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowDeleting(e);
                if ((this.Description_des_lots_ordinairesRowDeletingEvent != null)) {
                    this.Description_des_lots_ordinairesRowDeletingEvent(this, new Description_des_lots_ordinairesRowChangeEvent(((Description_des_lots_ordinairesRow)(e.Row)), e.Action));
                }
            }

            /// <summary>
            ///Removes a Description_des_lots_ordinairesRow from this table.
            ///</summary>
            public void RemoveDescription_des_lots_ordinairesRow(Description_des_lots_ordinairesRow row) {
                // Rows.Remove takes the row out of the collection at once, rather than leaving it
                // marked deleted until changes are accepted.
                this.Rows.Remove(row);
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [DebuggerStepThrough()]
        public class Description_des_lots_ordinairesRow : global::System.Data.DataRow {
            /// <summary>
            /// The owning table is captured at construction so every accessor can reach its cached
            /// column references.
            /// </summary>
            private Description_des_lots_ordinairesDataTable tableDescription_des_lots_ordinaires;

            internal Description_des_lots_ordinairesRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableDescription_des_lots_ordinaires = ((Description_des_lots_ordinairesDataTable)(this.Table));
            }

            /// <summary>
            /// No DBNull handling here, since the key columns reject DBNull once the row holds a
            /// value.
            /// </summary>
            public int Numéro_de_lot {
                get {
                    return Conversions.ToInteger(this[this.tableDescription_des_lots_ordinaires.Numéro_de_lotColumn]);
                }
                set {
                    this[this.tableDescription_des_lots_ordinaires.Numéro_de_lotColumn] = value;
                }
            }

            public string Numéro_de_meuble {
                get {
                    return Conversions.ToString(this[this.tableDescription_des_lots_ordinaires.Numéro_de_meubleColumn]);
                }
                set {
                    this[this.tableDescription_des_lots_ordinaires.Numéro_de_meubleColumn] = value;
                }
            }

            /// <summary>
            /// Conversions.ToShort throws InvalidCastException on DBNull, and that is reported as a
            /// StrongTypingException. Callers should test IsQuantité_groupe_1Null first; the other
            /// three quantities behave the same way.
            /// </summary>
            public short Quantité_groupe_1 {
                get {
                    try {
                        return Conversions.ToShort(this[this.tableDescription_des_lots_ordinaires.Quantité_groupe_1Column]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Cannot get value because it is DBNull.", e);
                    }
                }
                set {
                    this[this.tableDescription_des_lots_ordinaires.Quantité_groupe_1Column] = value;
                }
            }

            public short Quantité_groupe_2 {
                get {
                    try {
                        return Conversions.ToShort(this[this.tableDescription_des_lots_ordinaires.Quantité_groupe_2Column]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Cannot get value because it is DBNull.", e);
                    }
                }
                set {
                    this[this.tableDescription_des_lots_ordinaires.Quantité_groupe_2Column] = value;
                }
            }

            public short Quantité_groupe_3 {
                get {
                    try {
                        return Conversions.ToShort(this[this.tableDescription_des_lots_ordinaires.Quantité_groupe_3Column]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Cannot get value because it is DBNull.", e);
                    }
                }
                set {
                    this[this.tableDescription_des_lots_ordinaires.Quantité_groupe_3Column] = value;
                }
            }

            public short Quantité_groupe_4 {
                get {
                    try {
                        return Conversions.ToShort(this[this.tableDescription_des_lots_ordinaires.Quantité_groupe_4Column]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Cannot get value because it is DBNull.", e);
                    }
                }
                set {
                    this[this.tableDescription_des_lots_ordinaires.Quantité_groupe_4Column] = value;
                }
            }

            /// <summary>
            /// True when the column holds DBNull, which is the only case where the getter above
            /// throws for this reason.
            /// </summary>
            public bool IsQuantité_groupe_1Null() {
                return this.IsNull(this.tableDescription_des_lots_ordinaires.Quantité_groupe_1Column);
            }

            /// <summary>
            /// Stores DBNull, after which Quantité_groupe_1 throws until a short is assigned again.
            /// </summary>
            public void SetQuantité_groupe_1Null() {
                this[this.tableDescription_des_lots_ordinaires.Quantité_groupe_1Column] = global::System.Convert.DBNull;
            }

            public bool IsQuantité_groupe_2Null() {
                return this.IsNull(this.tableDescription_des_lots_ordinaires.Quantité_groupe_2Column);
            }

            public void SetQuantité_groupe_2Null() {
                this[this.tableDescription_des_lots_ordinaires.Quantité_groupe_2Column] = global::System.Convert.DBNull;
            }

            public bool IsQuantité_groupe_3Null() {
                return this.IsNull(this.tableDescription_des_lots_ordinaires.Quantité_groupe_3Column);
            }

            public void SetQuantité_groupe_3Null() {
                this[this.tableDescription_des_lots_ordinaires.Quantité_groupe_3Column] = global::System.Convert.DBNull;
            }

            public bool IsQuantité_groupe_4Null() {
                return this.IsNull(this.tableDescription_des_lots_ordinaires.Quantité_groupe_4Column);
            }

            public void SetQuantité_groupe_4Null() {
                this[this.tableDescription_des_lots_ordinaires.Quantité_groupe_4Column] = global::System.Convert.DBNull;
            }
        }
        
        /// <summary>
        ///Row event argument class
        ///</summary>
        [DebuggerStepThrough()]
        public class Description_des_lots_ordinairesRowChangeEvent : global::System.EventArgs {
            /// <summary>
            /// Row and action are fixed at construction and exposed read-only, so handlers all see
            /// the same values.
            /// </summary>
            private Description_des_lots_ordinairesRow eventRow;
            private global::System.Data.DataRowAction eventAction;
            public Description_des_lots_ordinairesRowChangeEvent(Description_des_lots_ordinairesRow row, global::System.Data.DataRowAction action) {
                this.eventRow = row;
                this.eventAction = action;
            }

            public Description_des_lots_ordinairesRow Row {
                get {
                    return this.eventRow;
                }
            }

            public global::System.Data.DataRowAction Action {
                get {
                    return this.eventAction;
                }
            }
        }
    }
}

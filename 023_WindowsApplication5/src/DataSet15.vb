' Defines a strongly typed DataSet with one table, "stock", whose rows hold an integer inventory
' value, a required and unique sub-product key string, and three double columns. DataSet15 builds
' that schema when constructed. When it is deserialized or read from XML, it rebuilds the schema
' from the incoming data and then calls InitVars, so its cached table field and the table's cached
' column fields point at the live objects. stockDataTable adds typed row creation, lookup by key
' and typed change events. stockRow reads and writes cells through the cached column fields, and
' stockRowChangeEvent carries a row and its action to stockRowChangeEventHandler subscribers.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class DataSet15
    Inherits DataSet

    ''' <summary>
    ''' Cached typed reference to the "stock" table. InitVars refreshes it after any rebuild or
    ''' removal, and it becomes Nothing when no table of that name exists.
    ''' </summary>
    Private tablestock As stockDataTable

    ''' <summary>
    ''' The schema is built before SchemaChanged is subscribed, so adding the stock table here does
    ''' not call back into InitVars.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Deserialization constructor. If the info holds an "XmlSchema" string, the schema is rebuilt
    ''' from it; otherwise the default schema from InitClass is used. GetSerializationData then
    ''' loads the data into whichever schema was built.
    ''' </summary>
    Protected Sub New( _
                ByVal info As SerializationInfo, _
                ByVal context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed wrapper copies only table-level settings, not columns. It receives its
            ' columns from the Merge below, and any other tables in the schema arrive there as
            ' plain DataTables.
            If Not (ds.Tables("stock") Is Nothing) Then
                MyBase.Tables.Add(New stockDataTable(ds.Tables("stock")))
            End If

            MyBase.DataSetName = ds.DataSetName
            MyBase.Prefix = ds.Prefix
            MyBase.Namespace = ds.Namespace
            MyBase.Locale = ds.Locale
            MyBase.CaseSensitive = ds.CaseSensitive
            MyBase.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, Merge adds the columns, constraints and tables that
            ' this set lacks.
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the merge, because the column objects that InitVars looks up by name
            ' exist only after it.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        MyBase.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler

    End Sub

    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
     Public ReadOnly Property stock() As stockDataTable
        Get
            Return Me.tablestock
        End Get
    End Property

    ''' <summary>
    ''' The copy's cached fields are rebound to its own table and columns, so its typed properties
    ''' do not point back at this set's objects.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As DataSet15 = CType(MyBase.Clone, DataSet15)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False keeps Tables and Relations out of property serialization, because the class
    ''' rebuilds them itself from the schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Reset empties the set first, so the incoming XML supplies both the schema and the data. The
    ''' remaining steps mirror the deserialization constructor, including calling InitVars after the
    ''' merge.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        Me.Reset()
        Dim ds As DataSet = New DataSet()
        ds.ReadXml(reader)
        If Not (ds.Tables("stock") Is Nothing) Then
            MyBase.Tables.Add(New stockDataTable(ds.Tables("stock")))
        End If

        MyBase.DataSetName = ds.DataSetName
        MyBase.Prefix = ds.Prefix
        MyBase.Namespace = ds.Namespace
        MyBase.Locale = ds.Locale
        MyBase.CaseSensitive = ds.CaseSensitive
        MyBase.EnforceConstraints = ds.EnforceConstraints
        MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        Me.InitVars()
    End Sub

    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' Rewinds the stream after writing. Without this, the reader would start at the end and
        ' find no schema.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read( _
            New XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Rebinds cached references after tables were replaced, cloned or removed. If "stock" is gone,
    ''' the field becomes Nothing and the table-level refresh is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.tablestock = CType(MyBase.Tables("stock"), stockDataTable)
        If Not (Me.tablestock Is Nothing) Then
            Me.tablestock.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Default schema: name, namespace, culture, case-insensitive comparisons with constraints
    ''' enforced, and a new stock table with its columns.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "DataSet15"
        MyBase.Prefix = ""
        MyBase.Namespace = "http://www.tempuri.org/DataSet15.xsd"
        MyBase.Locale = New System.Globalization.CultureInfo("fr-CA")
        MyBase.CaseSensitive = False
        MyBase.EnforceConstraints = True
        Me.tablestock = New stockDataTable()
        MyBase.Tables.Add(Me.tablestock)
    End Sub

    ''' <summary>
    ''' False keeps the stock property out of designer serialization, since the table is created in
    ''' code.
    ''' </summary>
    Private Function ShouldSerializestock() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only removals trigger a refresh. The code paths that add tables already call InitVars
    ''' themselves.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class stockDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references set by InitClass or InitVars. The stockRow properties index
        ''' cells through them, so they must be set before any row property is used.
        ''' </summary>
        Private columnInventaire As DataColumn
        Private column_No_sous_produit As DataColumn
        Private columnQuantité_en_stock As DataColumn
        Private column_SommeDeNombre_d_unité_vendue As DataColumn
        Private column_SommeDeNombre_d_unités_achetées As DataColumn

        ''' <summary>
        ''' Builds the table with its own five columns and key constraint.
        ''' </summary>
        Friend Sub New()
            MyBase.New("stock")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from a schema table. CaseSensitive, Locale and
        ''' Namespace are copied only when they differ from the source DataSet's values; otherwise
        ''' the table takes them from the set it joins.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Number of rows in the Rows collection, including rows marked deleted but not yet
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property InventaireColumn() As DataColumn
            Get
                Return Me.columnInventaire
            End Get
        End Property

        Friend ReadOnly Property _No_sous_produitColumn() As DataColumn
            Get
                Return Me.column_No_sous_produit
            End Get
        End Property

        Friend ReadOnly Property Quantité_en_stockColumn() As DataColumn
            Get
                Return Me.columnQuantité_en_stock
            End Get
        End Property

        Friend ReadOnly Property _SommeDeNombre_d_unité_vendueColumn() As DataColumn
            Get
                Return Me.column_SommeDeNombre_d_unité_vendue
            End Get
        End Property

        Friend ReadOnly Property _SommeDeNombre_d_unités_achetéesColumn() As DataColumn
            Get
                Return Me.column_SommeDeNombre_d_unités_achetées
            End Get
        End Property

        ''' <summary>
        ''' Typed row by position. An index outside 0 to Count-1 throws from the Rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As stockRow
            Get
                Return CType(Me.Rows(index), stockRow)
            End Get
        End Property

        Public Event stockRowChanging As stockRowChangeEventHandler

        Public Event stockRowChanged As stockRowChangeEventHandler

        Public Event stockRowDeleted As stockRowChangeEventHandler

        Public Event stockRowDeleting As stockRowChangeEventHandler

        Public Overloads Sub AddstockRow(ByVal row As stockRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' ItemArray values are positional and must follow the column order of InitClass:
        ''' Inventaire, key, stock quantity, units sold, units bought. Because of the unique
        ''' constraint, a key already in the table makes Rows.Add throw.
        ''' </summary>
        Public Overloads Function AddstockRow(ByVal Inventaire As Integer, ByVal _No_sous_produit As String, ByVal Quantité_en_stock As Double, ByVal _SommeDeNombre_d_unité_vendue As Double, ByVal _SommeDeNombre_d_unités_achetées As Double) As stockRow
            Dim rowstockRow As stockRow = CType(Me.NewRow, stockRow)
            rowstockRow.ItemArray = New Object() {Inventaire, _No_sous_produit, Quantité_en_stock, _SommeDeNombre_d_unité_vendue, _SommeDeNombre_d_unités_achetées}
            Me.Rows.Add(rowstockRow)
            Return rowstockRow
        End Function

        ''' <summary>
        ''' Looks up a row through the primary key created in InitClass, and returns Nothing when no
        ''' row matches. For example, FindBy_No_sous_produit("A1") returns the single row whose key
        ''' is "A1".
        ''' </summary>
        Public Function FindBy_No_sous_produit(ByVal _No_sous_produit As String) As stockRow
            Return CType(Me.Rows.Find(New Object() {_No_sous_produit}), stockRow)
        End Function

        ''' <summary>
        ''' Lets For Each walk the rows, which come back typed as Object and can be cast to
        ''' stockRow.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As stockDataTable = CType(MyBase.Clone, stockDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone create a typed table instead of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New stockDataTable()
        End Function

        ''' <summary>
        ''' Looks columns up by their stored names. A name missing from the schema leaves that field
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnInventaire = MyBase.Columns("Inventaire")
            Me.column_No_sous_produit = MyBase.Columns("No sous-produit")
            Me.columnQuantité_en_stock = MyBase.Columns("Quantité en stock")
            Me.column_SommeDeNombre_d_unité_vendue = MyBase.Columns("SommeDeNombre d'unité vendue")
            Me.column_SommeDeNombre_d_unités_achetées = MyBase.Columns("SommeDeNombre d'unités achetées")
        End Sub

        Private Sub InitClass()
            Me.columnInventaire = New DataColumn("Inventaire", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInventaire)
            Me.column_No_sous_produit = New DataColumn("No sous-produit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_No_sous_produit)
            Me.columnQuantité_en_stock = New DataColumn("Quantité en stock", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantité_en_stock)
            Me.column_SommeDeNombre_d_unité_vendue = New DataColumn("SommeDeNombre d'unité vendue", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_SommeDeNombre_d_unité_vendue)
            Me.column_SommeDeNombre_d_unités_achetées = New DataColumn("SommeDeNombre d'unités achetées", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_SommeDeNombre_d_unités_achetées)
            ' Passing True makes No sous-produit the table's primary key, which
            ' FindBy_No_sous_produit depends on. The next two lines state the same not-null and
            ' unique rules on the column itself.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.column_No_sous_produit}, True))
            Me.column_No_sous_produit.AllowDBNull = False
            Me.column_No_sous_produit.Unique = True
            ' A value can be supplied while a row is being built. Once the row is in the table,
            ' changing this column throws.
            Me.columnQuantité_en_stock.ReadOnly = True
        End Sub

        Public Function NewstockRow() As stockRow
            Return CType(Me.NewRow, stockRow)
        End Function

        ''' <summary>
        ''' Makes NewRow produce stockRow instances, so the casts in NewstockRow and AddstockRow
        ''' succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New stockRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(stockRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call raises the untyped RowChanged event first, and the typed event follows
            ' with the same row and action. The three handlers below use the same order.
            MyBase.OnRowChanged(e)
            RaiseEvent stockRowChanged(Me, New stockRowChangeEvent(CType(e.Row, stockRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent stockRowChanging(Me, New stockRowChangeEvent(CType(e.Row, stockRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent stockRowDeleted(Me, New stockRowChangeEvent(CType(e.Row, stockRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent stockRowDeleting(Me, New stockRowChangeEvent(CType(e.Row, stockRow), e.Action))
        End Sub

        Public Sub RemovestockRow(ByVal row As stockRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class stockRow
        Inherits DataRow

        Private tablestock As stockDataTable

        ''' <summary>
        ''' Caches the owning typed table once, so each property can reach the column fields without
        ''' casting again.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablestock = CType(Me.Table, stockDataTable)
        End Sub

        Public Property Inventaire() As Integer
            Get
                Try
                    ' A DBNull cell fails the cast to Integer, and that failure is rethrown as
                    ' StrongTypingException. Callers should check IsInventaireNull first.
                    Return CType(Me(Me.tablestock.InventaireColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tablestock.InventaireColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Has no DBNull guard like the other properties, because the key column does not allow
        ''' null.
        ''' </summary>
        Public Property _No_sous_produit() As String
            Get
                Return CType(Me(Me.tablestock._No_sous_produitColumn), String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tablestock._No_sous_produitColumn) = Value
            End Set
        End Property

        Public Property Quantité_en_stock() As Double
            Get
                Try
                    Return CType(Me(Me.tablestock.Quantité_en_stockColumn), Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                ' Subject to the ReadOnly rule set in InitClass, so this fails on a row already
                ' added to the table.
                Me(Me.tablestock.Quantité_en_stockColumn) = Value
            End Set
        End Property

        Public Property _SommeDeNombre_d_unité_vendue() As Double
            Get
                Try
                    Return CType(Me(Me.tablestock._SommeDeNombre_d_unité_vendueColumn), Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tablestock._SommeDeNombre_d_unité_vendueColumn) = Value
            End Set
        End Property

        Public Property _SommeDeNombre_d_unités_achetées() As Double
            Get
                Try
                    Return CType(Me(Me.tablestock._SommeDeNombre_d_unités_achetéesColumn), Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tablestock._SommeDeNombre_d_unités_achetéesColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Null test and null setter pairs exist for every column except the key, which cannot hold
        ''' null.
        ''' </summary>
        Public Function IsInventaireNull() As Boolean
            Return Me.IsNull(Me.tablestock.InventaireColumn)
        End Function

        Public Sub SetInventaireNull()
            Me(Me.tablestock.InventaireColumn) = System.Convert.DBNull
        End Sub

        Public Function IsQuantité_en_stockNull() As Boolean
            Return Me.IsNull(Me.tablestock.Quantité_en_stockColumn)
        End Function

        Public Sub SetQuantité_en_stockNull()
            Me(Me.tablestock.Quantité_en_stockColumn) = System.Convert.DBNull
        End Sub

        Public Function Is_SommeDeNombre_d_unité_vendueNull() As Boolean
            Return Me.IsNull(Me.tablestock._SommeDeNombre_d_unité_vendueColumn)
        End Function

        Public Sub Set_SommeDeNombre_d_unité_vendueNull()
            Me(Me.tablestock._SommeDeNombre_d_unité_vendueColumn) = System.Convert.DBNull
        End Sub

        Public Function Is_SommeDeNombre_d_unités_achetéesNull() As Boolean
            Return Me.IsNull(Me.tablestock._SommeDeNombre_d_unités_achetéesColumn)
        End Function

        Public Sub Set_SommeDeNombre_d_unités_achetéesNull()
            Me(Me.tablestock._SommeDeNombre_d_unités_achetéesColumn) = System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the typed row events. It holds the affected row and the DataRowAction passed
    ''' by the table, and neither can be changed after construction.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class stockRowChangeEvent
        Inherits EventArgs

        Private eventRow As stockRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As stockRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As stockRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Signature shared by the four typed row events of stockDataTable.
    ''' </summary>
    Public Delegate Sub stockRowChangeEventHandler(ByVal sender As Object, ByVal e As stockRowChangeEvent)
End Class

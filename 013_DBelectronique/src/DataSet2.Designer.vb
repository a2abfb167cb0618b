'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Diagnostics.DebuggerStepThrough(),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Private tableINVENTAIRES As INVENTAIRESDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (schema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(schema)))
            If (Not (ds.Tables("INVENTAIRES")) Is Nothing) Then
                Me.Tables.Add(New INVENTAIRESDataTable(ds.Tables("INVENTAIRES")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property INVENTAIRES() As INVENTAIRESDataTable
        Get
            Return Me.tableINVENTAIRES
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet2 = CType(MyBase.Clone,DataSet2)
        cln.InitVars
        Return cln
    End Function
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        Me.Reset
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
        ds.ReadXml(reader)
        If (Not (ds.Tables("INVENTAIRES")) Is Nothing) Then
            Me.Tables.Add(New INVENTAIRESDataTable(ds.Tables("INVENTAIRES")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
        Me.InitVars
    End Sub
    
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    Friend Sub InitVars()
        Me.tableINVENTAIRES = CType(Me.Tables("INVENTAIRES"),INVENTAIRESDataTable)
        If (Not (Me.tableINVENTAIRES) Is Nothing) Then
            Me.tableINVENTAIRES.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "DataSet2"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DataSet2.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("fr-CA")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableINVENTAIRES = New INVENTAIRESDataTable()
        Me.Tables.Add(Me.tableINVENTAIRES)
    End Sub
    
    Private Function ShouldSerializeINVENTAIRES() As Boolean
        Return false
    End Function
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Public Delegate Sub INVENTAIRESRowChangeEventHandler(ByVal sender As Object, ByVal e As INVENTAIRESRowChangeEvent)
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class INVENTAIRESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column_N__PRODUIT As Global.System.Data.DataColumn
        
        Private columnDESCRIPTION As Global.System.Data.DataColumn
        
        Private columnQTS_STOCK As Global.System.Data.DataColumn
        
        Private columnNo_FOURNISSEUR As Global.System.Data.DataColumn
        
        Private columnPRIX_UNITAIRE As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("INVENTAIRES")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (Not (table.CaseSensitive = table.DataSet.CaseSensitive)) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (Not (table.Locale.ToString = table.DataSet.Locale.ToString)) Then
                Me.Locale = table.Locale
            End If
            If (Not (table.Namespace = table.DataSet.Namespace)) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property _N__PRODUITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_N__PRODUIT
            End Get
        End Property
        
        Friend ReadOnly Property DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPTION
            End Get
        End Property
        
        Friend ReadOnly Property QTS_STOCKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTS_STOCK
            End Get
        End Property
        
        Friend ReadOnly Property No_FOURNISSEURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_FOURNISSEUR
            End Get
        End Property
        
        Friend ReadOnly Property PRIX_UNITAIREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIX_UNITAIRE
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As INVENTAIRESRow
            Get
                Return CType(Me.Rows(index),INVENTAIRESRow)
            End Get
        End Property
        
        Public Event INVENTAIRESRowChanged As INVENTAIRESRowChangeEventHandler
        
        Public Event INVENTAIRESRowChanging As INVENTAIRESRowChangeEventHandler
        
        Public Event INVENTAIRESRowDeleted As INVENTAIRESRowChangeEventHandler
        
        Public Event INVENTAIRESRowDeleting As INVENTAIRESRowChangeEventHandler
        
        Public Overloads Sub AddINVENTAIRESRow(ByVal row As INVENTAIRESRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddINVENTAIRESRow(ByVal _N__PRODUIT As Integer, ByVal DESCRIPTION As String, ByVal QTS_STOCK As Short, ByVal No_FOURNISSEUR As Integer, ByVal PRIX_UNITAIRE As Decimal) As INVENTAIRESRow
            Dim rowINVENTAIRESRow As INVENTAIRESRow = CType(Me.NewRow,INVENTAIRESRow)
            Dim columnValuesArray() As Object = New Object() {_N__PRODUIT, DESCRIPTION, QTS_STOCK, No_FOURNISSEUR, PRIX_UNITAIRE}
            rowINVENTAIRESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowINVENTAIRESRow)
            Return rowINVENTAIRESRow
        End Function
        
        Public Function FindBy_N__PRODUIT(ByVal _N__PRODUIT As Integer) As INVENTAIRESRow
            Return CType(Me.Rows.Find(New Object() {_N__PRODUIT}),INVENTAIRESRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As INVENTAIRESDataTable = CType(MyBase.Clone,INVENTAIRESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New INVENTAIRESDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.column_N__PRODUIT = MyBase.Columns("N° PRODUIT")
            Me.columnDESCRIPTION = MyBase.Columns("DESCRIPTION")
            Me.columnQTS_STOCK = MyBase.Columns("QTS STOCK")
            Me.columnNo_FOURNISSEUR = MyBase.Columns("No FOURNISSEUR")
            Me.columnPRIX_UNITAIRE = MyBase.Columns("PRIX UNITAIRE")
        End Sub
        
        Private Sub InitClass()
            Me.column_N__PRODUIT = New Global.System.Data.DataColumn("N° PRODUIT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_N__PRODUIT)
            Me.columnDESCRIPTION = New Global.System.Data.DataColumn("DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPTION)
            Me.columnQTS_STOCK = New Global.System.Data.DataColumn("QTS STOCK", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTS_STOCK)
            Me.columnNo_FOURNISSEUR = New Global.System.Data.DataColumn("No FOURNISSEUR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo_FOURNISSEUR)
            Me.columnPRIX_UNITAIRE = New Global.System.Data.DataColumn("PRIX UNITAIRE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIX_UNITAIRE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column_N__PRODUIT}, true))
            Me.column_N__PRODUIT.AllowDBNull = false
            Me.column_N__PRODUIT.Unique = true
        End Sub
        
        Public Function NewINVENTAIRESRow() As INVENTAIRESRow
            Return CType(Me.NewRow,INVENTAIRESRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New INVENTAIRESRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(INVENTAIRESRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent INVENTAIRESRowChanged(Me, New INVENTAIRESRowChangeEvent(CType(e.Row,INVENTAIRESRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent INVENTAIRESRowChanging(Me, New INVENTAIRESRowChangeEvent(CType(e.Row,INVENTAIRESRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent INVENTAIRESRowDeleted(Me, New INVENTAIRESRowChangeEvent(CType(e.Row,INVENTAIRESRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent INVENTAIRESRowDeleting(Me, New INVENTAIRESRowChangeEvent(CType(e.Row,INVENTAIRESRow), e.Action))
        End Sub
        
        Public Sub RemoveINVENTAIRESRow(ByVal row As INVENTAIRESRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class INVENTAIRESRow
        Inherits Global.System.Data.DataRow
        
        Private tableINVENTAIRES As INVENTAIRESDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableINVENTAIRES = CType(Me.Table,INVENTAIRESDataTable)
        End Sub
        
        Public Property _N__PRODUIT() As Integer
            Get
                Return CType(Me(Me.tableINVENTAIRES._N__PRODUITColumn),Integer)
            End Get
            Set
                Me(Me.tableINVENTAIRES._N__PRODUITColumn) = value
            End Set
        End Property
        
        Public Property DESCRIPTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableINVENTAIRES.DESCRIPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVENTAIRES.DESCRIPTIONColumn) = value
            End Set
        End Property
        
        Public Property QTS_STOCK() As Short
            Get
                Try 
                    Return CType(Me(Me.tableINVENTAIRES.QTS_STOCKColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVENTAIRES.QTS_STOCKColumn) = value
            End Set
        End Property
        
        Public Property No_FOURNISSEUR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableINVENTAIRES.No_FOURNISSEURColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVENTAIRES.No_FOURNISSEURColumn) = value
            End Set
        End Property
        
        Public Property PRIX_UNITAIRE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableINVENTAIRES.PRIX_UNITAIREColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINVENTAIRES.PRIX_UNITAIREColumn) = value
            End Set
        End Property
        
        Public Function IsDESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tableINVENTAIRES.DESCRIPTIONColumn)
        End Function
        
        Public Sub SetDESCRIPTIONNull()
            Me(Me.tableINVENTAIRES.DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsQTS_STOCKNull() As Boolean
            Return Me.IsNull(Me.tableINVENTAIRES.QTS_STOCKColumn)
        End Function
        
        Public Sub SetQTS_STOCKNull()
            Me(Me.tableINVENTAIRES.QTS_STOCKColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNo_FOURNISSEURNull() As Boolean
            Return Me.IsNull(Me.tableINVENTAIRES.No_FOURNISSEURColumn)
        End Function
        
        Public Sub SetNo_FOURNISSEURNull()
            Me(Me.tableINVENTAIRES.No_FOURNISSEURColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPRIX_UNITAIRENull() As Boolean
            Return Me.IsNull(Me.tableINVENTAIRES.PRIX_UNITAIREColumn)
        End Function
        
        Public Sub SetPRIX_UNITAIRENull()
            Me(Me.tableINVENTAIRES.PRIX_UNITAIREColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class INVENTAIRESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As INVENTAIRESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As INVENTAIRESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As INVENTAIRESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("fcmDataSet"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class fcmDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the typed FirearmInfo table. InitClass sets it on construction, and
    ''' InitVars re-reads it by name after deserialization, cloning or a table removal. It is
    ''' Nothing whenever Tables holds no table named FirearmInfo.
    ''' </summary>
    Private tableFirearmInfo As FirearmInfoDataTable
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. It starts as IncludeSchema, so by
    ''' default a serialized copy carries its own schema along with the data.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Default constructor: InitClass builds the fixed schema inside BeginInit/EndInit, and then
    ''' SchemaChanged is hooked to both the Tables and Relations collections. That hook keeps
    ''' tableFirearmInfo in step when a table is removed later. SchemaChanged acts only on Remove,
    ''' so the Add done inside InitClass would not trigger it even if the handlers were attached
    ''' first.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. It passes False to the base, so the base does not build the
    ''' schema itself and this constructor sets it up by one of two paths. In the binary path the
    ''' tables are already restored. In the XML path the schema comes from the "XmlSchema" string
    ''' and is rebuilt before the row data is loaded.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' In the binary path, the FirearmInfo table was rebuilt by its own deserialization
        ' constructor, which already bound the column fields. InitVars(False) therefore only
        ' rebinds the dataset's table field and leaves the columns alone.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Return early so the XML schema path below never runs on top of an already restored
            ' binary set.
            Return
        End If
        ' The schema travels as one XML string under the key "XmlSchema". Both branches below
        ' parse it through a StringReader.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is loaded into a plain DataSet first. The FirearmInfo
        ' table found there is then wrapped in a typed FirearmInfoDataTable, which copies only
        ' table-level settings. The Merge below adds the columns and constraints to that typed
        ' table.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table is created only when the incoming schema has a FirearmInfo table. If
            ' it has none, InitVars later leaves tableFirearmInfo as Nothing and the FirearmInfo
            ' property returns Nothing.
            If (Not (ds.Tables("FirearmInfo")) Is Nothing) Then
                MyBase.Tables.Add(New FirearmInfoDataTable(ds.Tables("FirearmInfo")))
            End If
            ' Dataset-level settings are copied from the parsed schema, so names, namespace,
            ' locale and case rules match what was serialized rather than what InitClass would
            ' set.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The Merge uses preserveChanges False and MissingSchemaAction.Add. The typed table
            ' starts with no columns, so every column and constraint in the parsed schema is added
            ' to it here.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars with no argument rebinds the table field and every column field. It must
            ' run after the Merge, because the columns did not exist before it.
            Me.InitVars
        Else
            ' With ExcludeSchema, the schema string is read straight into this set instead of
            ' being rebuilt through a plain DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded only now, after the schema is in place, so each value lands in an
        ' existing, typed column.
        Me.GetSerializationData(info, context)
        ' As in the default constructor, these handlers keep tableFirearmInfo current when a table
        ' is later removed from the set.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the single table. It returns the cached field, not a fresh lookup, so it
    ''' relies on InitVars having run after any schema change.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FirearmInfo() As FirearmInfoDataTable
        Get
            Return Me.tableFirearmInfo
        End Get
    End Property
    
    ''' <summary>
    ''' Override that stores the mode in this class's own field. Clone copies it over explicitly,
    ''' and InitClass resets it to IncludeSchema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base Tables collection only to hide it from designer serialization. It returns
    ''' the same collection object.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Shadows Relations for the same designer reason as Tables. This set defines no relations of
    ''' its own.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Called by the base DataSet when it needs this type's structure built. It repeats the schema
    ''' setup of the default constructor but does not attach the SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone gives a copy of the schema without rows. InitVars then points the clone's
    ''' cached table and column fields at the clone's own objects instead of this instance's.
    ''' Without that step, the clone's typed accessors would read and write this set's columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As fcmDataSet = CType(MyBase.Clone,fcmDataSet)
        cln.InitVars
        ' The serialization mode lives in a private field of this class, so it is copied across
        ' explicitly to make the clone serialize the same way.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designers from writing out the Tables collection. The schema is
    ''' rebuilt by InitClass on every construction.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same as ShouldSerializeTables, but for the Relations collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' XML read used during XML serialization. With IncludeSchema, the schema and data are parsed
    ''' into a plain DataSet and rebuilt as the typed table, as in the deserialization constructor.
    ''' Otherwise the XML is read directly into the existing schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the FirearmInfo table built by the constructor. Without it, adding the
            ' rebuilt typed table of the same name would fail as a duplicate table name.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("FirearmInfo")) Is Nothing) Then
                MyBase.Tables.Add(New FirearmInfoDataTable(ds.Tables("FirearmInfo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The Merge brings over both the columns and the rows read from the XML, because ds
            ' was filled with ReadXml and not just a schema read.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' The ExcludeSchema path relies on the schema InitClass already built, then rebinds
            ' the cached fields in case reading changed the tables.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Writes this set's schema into a memory stream and parses it back as an XmlSchema object.
    ''' GetTypedDataSetSchema and GetTypedTableSchema both add this result to the schema set they
    ''' are given.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required because writing leaves the position at the end, where the reader
        ' would find no content to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shortcut that rebinds the table field and every column field of the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks up FirearmInfo by name and casts it to the typed table. If a table of that name exists
    ''' but is a plain DataTable, the CType throws InvalidCastException; if no table exists, the
    ''' field becomes Nothing. When initTable is False, the column fields are not touched.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableFirearmInfo = CType(MyBase.Tables("FirearmInfo"),FirearmInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFirearmInfo) Is Nothing) Then
                Me.tableFirearmInfo.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the fixed schema: dataset name, namespace, constraint enforcement and the single
    ''' FirearmInfo table. Both callers run it between BeginInit and EndInit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "fcmDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/fcmDataSet.xsd"
        ' With EnforceConstraints on, the primary key and non-null rules defined in the table's
        ' InitClass are checked as rows are added or changed.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFirearmInfo = New FirearmInfoDataTable()
        MyBase.Tables.Add(Me.tableFirearmInfo)
    End Sub
    
    ''' <summary>
    ''' Keeps designers from persisting the FirearmInfo property, since the table is always
    ''' recreated by InitClass.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFirearmInfo() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handler for both Tables and Relations. Only Remove triggers a rebind, for example so
    ''' tableFirearmInfo becomes Nothing after Tables.Remove("FirearmInfo"). Add and Refresh are
    ''' ignored.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class's XmlSchemaProviderAttribute. It builds a throwaway
    ''' instance only to write its full schema into xs. It returns a complex type holding a single
    ''' any-element in this set's namespace, so the real element layout comes from the schema added
    ''' to xs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As fcmDataSet = New fcmDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events. The event argument carries the typed row and
    ''' the DataRowAction from the underlying DataTable event.
    ''' </summary>
    Public Delegate Sub FirearmInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As FirearmInfoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class FirearmInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column objects, one per column. InitClass creates them, and InitVars re-reads
        ''' them by name after cloning or deserialization. Every typed row accessor reads and writes
        ''' through these fields.
        ''' </summary>
        Private columnMfgImporter As Global.System.Data.DataColumn
        
        Private columnModel As Global.System.Data.DataColumn
        
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        Private columnTypeAction As Global.System.Data.DataColumn
        
        Private columnTypeFirearm As Global.System.Data.DataColumn
        
        Private columnTypeStock As Global.System.Data.DataColumn
        
        Private columnTypeFinish As Global.System.Data.DataColumn
        
        Private columnTypeSights As Global.System.Data.DataColumn
        
        Private columnYearMfg As Global.System.Data.DataColumn
        
        Private columnPurchasePrice As Global.System.Data.DataColumn
        
        Private columnEstimatedValue As Global.System.Data.DataColumn
        
        Private columnDistinguishingMarks As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnSoldTo As Global.System.Data.DataColumn
        
        Private columnDateSold As Global.System.Data.DataColumn
        
        Private columnDLNumber As Global.System.Data.DataColumn
        
        Private columnGaugeCaliber As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Public constructor for a standalone table. The name is set before InitClass so the
        ''' columns and primary key constraint are built on a table already called FirearmInfo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FirearmInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy constructor used when rebuilding from a parsed schema. It takes only table-level
        ''' settings and no columns or rows, so callers must Merge afterwards to bring in the
        ''' columns. The source table must belong to a DataSet, because its settings are compared
        ''' with that set's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are set only when the source table overrides
            ' its own dataset's value. Otherwise this table keeps inheriting them from whatever
            ' set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. For example, "en-US" against "en-US" is
            ' equal, so nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Binary deserialization constructor. The base restores the columns and rows, and InitVars
        ''' then binds the cached column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the bound column object; the same holds for each of the column properties that
        ''' follow. Each one is Nothing until InitClass or InitVars has run, so use them only on a
        ''' constructed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MfgImporterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMfgImporter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeActionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeAction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeFirearmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeFirearm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeFinishColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeFinish
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeSightsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeSights
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YearMfgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYearMfg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PurchasePriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchasePrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstimatedValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimatedValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DistinguishingMarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistinguishingMarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoldToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoldTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateSoldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateSold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DLNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GaugeCaliberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGaugeCaliber
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that remain there until
        ''' AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer over Rows by position. An index outside 0 to Count minus 1 throws from the
        ''' underlying collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FirearmInfoRow
            Get
                Return CType(Me.Rows(index),FirearmInfoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events below are raised by the OnRow overrides after the base DataTable
        ''' has raised its own event of the same kind.
        ''' </summary>
        Public Event FirearmInfoRowChanging As FirearmInfoRowChangeEventHandler
        
        Public Event FirearmInfoRowChanged As FirearmInfoRowChangeEventHandler
        
        Public Event FirearmInfoRowDeleting As FirearmInfoRowChangeEventHandler
        
        Public Event FirearmInfoRowDeleted As FirearmInfoRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by NewFirearmInfoRow. Adding checks the constraints: a null
        ''' MfgImporter, Model or SerialNumber is rejected, and a second row with the same three key
        ''' values violates Constraint1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFirearmInfoRow(ByVal row As FirearmInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call. Decimal and Date are value types here, so
        ''' nulls cannot be passed for the price, value or sale date columns. To leave those null,
        ''' use NewFirearmInfoRow, the Set…Null methods and the other overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFirearmInfoRow( _
                    ByVal MfgImporter As String,  _
                    ByVal Model As String,  _
                    ByVal SerialNumber As String,  _
                    ByVal TypeAction As String,  _
                    ByVal TypeFirearm As String,  _
                    ByVal TypeStock As String,  _
                    ByVal TypeFinish As String,  _
                    ByVal TypeSights As String,  _
                    ByVal YearMfg As String,  _
                    ByVal PurchasePrice As Decimal,  _
                    ByVal EstimatedValue As Decimal,  _
                    ByVal DistinguishingMarks As String,  _
                    ByVal Notes As String,  _
                    ByVal SoldTo As String,  _
                    ByVal DateSold As Date,  _
                    ByVal DLNumber As String,  _
                    ByVal GaugeCaliber As String) As FirearmInfoRow
            Dim rowFirearmInfoRow As FirearmInfoRow = CType(Me.NewRow,FirearmInfoRow)
            ' The array order must match the column order in InitClass exactly. For example,
            ' element 9 goes to PurchasePrice and element 14 to DateSold, so reordering columns
            ' there without reordering here would put values in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {MfgImporter, Model, SerialNumber, TypeAction, TypeFirearm, TypeStock, TypeFinish, TypeSights, YearMfg, PurchasePrice, EstimatedValue, DistinguishingMarks, Notes, SoldTo, DateSold, DLNumber, GaugeCaliber}
            rowFirearmInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFirearmInfoRow)
            Return rowFirearmInfoRow
        End Function
        
        ''' <summary>
        ''' Primary key lookup over the three key columns, which must be given in the order
        ''' MfgImporter, Model, SerialNumber. It returns Nothing when no row matches. Matching
        ''' follows the table's CaseSensitive setting, which is False by default, so
        ''' ("ab","cd","01") also finds a row stored as ("AB","CD","01").
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMfgImporterModelSerialNumber( _
                    ByVal MfgImporter As String,  _
                    ByVal Model As String,  _
                    ByVal SerialNumber As String) As FirearmInfoRow
            Return CType(Me.Rows.Find(New Object() {MfgImporter, Model, SerialNumber}),FirearmInfoRow)
        End Function
        
        ''' <summary>
        ''' Lets For Each walk the table directly. Items come back as Object and must be cast to
        ''' FirearmInfoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the columns. InitVars then rebinds this type's cached column
        ''' fields to the clone's columns, so the clone's rows do not use the source table's column
        ''' objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FirearmInfoDataTable = CType(MyBase.Clone,FirearmInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy use this factory, so they produce a FirearmInfoDataTable rather
        ''' than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FirearmInfoDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every cached column field by name. A column that is missing leaves its field as
        ''' Nothing, and the row accessors for that column then fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMfgImporter = MyBase.Columns("MfgImporter")
            Me.columnModel = MyBase.Columns("Model")
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
            Me.columnTypeAction = MyBase.Columns("TypeAction")
            Me.columnTypeFirearm = MyBase.Columns("TypeFirearm")
            Me.columnTypeStock = MyBase.Columns("TypeStock")
            Me.columnTypeFinish = MyBase.Columns("TypeFinish")
            Me.columnTypeSights = MyBase.Columns("TypeSights")
            Me.columnYearMfg = MyBase.Columns("YearMfg")
            Me.columnPurchasePrice = MyBase.Columns("PurchasePrice")
            Me.columnEstimatedValue = MyBase.Columns("EstimatedValue")
            Me.columnDistinguishingMarks = MyBase.Columns("DistinguishingMarks")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnSoldTo = MyBase.Columns("SoldTo")
            Me.columnDateSold = MyBase.Columns("DateSold")
            Me.columnDLNumber = MyBase.Columns("DLNumber")
            Me.columnGaugeCaliber = MyBase.Columns("GaugeCaliber")
        End Sub
        
        ''' <summary>
        ''' Defines the columns in a fixed order, which is also the ItemArray order used by
        ''' AddFirearmInfoRow. It then adds the three-column primary key and sets the length limits.
        ''' Only MaxLength is set on the Decimal and Date columns' neighbours; those two types get
        ''' no length limit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMfgImporter = New Global.System.Data.DataColumn("MfgImporter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMfgImporter)
            Me.columnModel = New Global.System.Data.DataColumn("Model", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModel)
            Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
            Me.columnTypeAction = New Global.System.Data.DataColumn("TypeAction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeAction)
            Me.columnTypeFirearm = New Global.System.Data.DataColumn("TypeFirearm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeFirearm)
            Me.columnTypeStock = New Global.System.Data.DataColumn("TypeStock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeStock)
            Me.columnTypeFinish = New Global.System.Data.DataColumn("TypeFinish", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeFinish)
            Me.columnTypeSights = New Global.System.Data.DataColumn("TypeSights", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeSights)
            Me.columnYearMfg = New Global.System.Data.DataColumn("YearMfg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYearMfg)
            Me.columnPurchasePrice = New Global.System.Data.DataColumn("PurchasePrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchasePrice)
            Me.columnEstimatedValue = New Global.System.Data.DataColumn("EstimatedValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimatedValue)
            Me.columnDistinguishingMarks = New Global.System.Data.DataColumn("DistinguishingMarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistinguishingMarks)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnSoldTo = New Global.System.Data.DataColumn("SoldTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoldTo)
            Me.columnDateSold = New Global.System.Data.DataColumn("DateSold", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateSold)
            Me.columnDLNumber = New Global.System.Data.DataColumn("DLNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLNumber)
            Me.columnGaugeCaliber = New Global.System.Data.DataColumn("GaugeCaliber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaugeCaliber)
            ' The True argument makes Constraint1 the table's primary key, which is what Rows.Find
            ' in FindByMfgImporterModelSerialNumber searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMfgImporter, Me.columnModel, Me.columnSerialNumber}, true))
            ' Only the three key columns are non-null. Every other column keeps the default that
            ' allows DBNull, which is why the rows offer Is…Null and Set…Null methods for them.
            Me.columnMfgImporter.AllowDBNull = false
            ' Assigning a longer string to a column with a MaxLength throws. For example, a
            ' 51-character Model is rejected.
            Me.columnMfgImporter.MaxLength = 50
            Me.columnModel.AllowDBNull = false
            Me.columnModel.MaxLength = 50
            Me.columnSerialNumber.AllowDBNull = false
            Me.columnSerialNumber.MaxLength = 50
            Me.columnTypeAction.MaxLength = 50
            Me.columnTypeFirearm.MaxLength = 50
            Me.columnTypeStock.MaxLength = 50
            Me.columnTypeFinish.MaxLength = 50
            Me.columnTypeSights.MaxLength = 50
            Me.columnYearMfg.MaxLength = 50
            ' Integer.MaxValue, so DistinguishingMarks and Notes have no practical length limit.
            Me.columnDistinguishingMarks.MaxLength = 2147483647
            Me.columnNotes.MaxLength = 2147483647
            Me.columnSoldTo.MaxLength = 50
            Me.columnDLNumber.MaxLength = 50
            Me.columnGaugeCaliber.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema and DBNull in every column. It is not
        ''' part of Rows until passed to AddFirearmInfoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFirearmInfoRow() As FirearmInfoRow
            Return CType(Me.NewRow,FirearmInfoRow)
        End Function
        
        ''' <summary>
        ''' This override makes NewRow and every row the base creates a FirearmInfoRow, which all
        ''' the CType casts in this class depend on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FirearmInfoRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FirearmInfoRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first so standard RowChanged subscribers run before the typed event. It
        ''' then wraps the row and action for typed subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FirearmInfoRowChanged(Me, New FirearmInfoRowChangeEvent(CType(e.Row,FirearmInfoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same pattern for RowChanging. It fires before the change is applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FirearmInfoRowChanging(Me, New FirearmInfoRowChangeEvent(CType(e.Row,FirearmInfoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same pattern for RowDeleted, which fires after a row's Delete has taken effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FirearmInfoRowDeleted(Me, New FirearmInfoRowChangeEvent(CType(e.Row,FirearmInfoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same pattern for RowDeleting, which fires before the delete takes effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FirearmInfoRowDeleting(Me, New FirearmInfoRowChangeEvent(CType(e.Row,FirearmInfoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection rather than leaving it in the Deleted
        ''' state. The table adapter's Update therefore has no deleted row to send for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFirearmInfoRow(ByVal row As FirearmInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider named in the class attribute. It describes the table's XML as any number
        ''' of schema elements followed by one diffgram element, both processed laxly. It adds fixed
        ''' attributes for the dataset namespace and the table type name, and puts the full dataset
        ''' schema into xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As fcmDataSet = New fcmDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FirearmInfoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FirearmInfoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owner table captured when the row is built. Every property below reaches its
        ''' column through this table's cached column fields.
        ''' </summary>
        Private tableFirearmInfo As FirearmInfoDataTable
        
        ''' <summary>
        ''' Reached only through NewRowFromBuilder, so Me.Table is always a FirearmInfoDataTable
        ''' when the cast runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFirearmInfo = CType(Me.Table,FirearmInfoDataTable)
        End Sub
        
        ''' <summary>
        ''' MfgImporter is a key column and cannot be null once the row is added. Its getter has no
        ''' DBNull handling, so reading it on a new row before it is set throws InvalidCastException
        ''' directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MfgImporter() As String
            Get
                Return CType(Me(Me.tableFirearmInfo.MfgImporterColumn),String)
            End Get
            Set
                Me(Me.tableFirearmInfo.MfgImporterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Model() As String
            Get
                Return CType(Me(Me.tableFirearmInfo.ModelColumn),String)
            End Get
            Set
                Me(Me.tableFirearmInfo.ModelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialNumber() As String
            Get
                Return CType(Me(Me.tableFirearmInfo.SerialNumberColumn),String)
            End Get
            Set
                Me(Me.tableFirearmInfo.SerialNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For this nullable column, and each one after it, the getter turns the
        ''' InvalidCastException raised by a DBNull value into a StrongTypingException that names
        ''' the column. For example, on a fresh row IsTypeActionNull returns True and reading
        ''' TypeAction throws, so check the Is…Null method first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeAction() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirearmInfo.TypeActionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeAction' in table 'FirearmInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirearmInfo.TypeActionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeFirearm() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirearmInfo.TypeFirearmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeFirearm' in table 'FirearmInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirearmInfo.TypeFirearmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeStock() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirearmInfo.TypeStockColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeStock' in table 'FirearmInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirearmInfo.TypeStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeFinish() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirearmInfo.TypeFinishColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeFinish' in table 'FirearmInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirearmInfo.TypeFinishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeSights() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirearmInfo.TypeSightsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeSights' in table 'FirearmInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirearmInfo.TypeSightsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YearMfg() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirearmInfo.YearMfgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YearMfg' in table 'FirearmInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirearmInfo.YearMfgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchasePrice is stored as a Decimal. Setting it always stores a value, so clearing it
        ''' requires SetPurchasePriceNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PurchasePrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFirearmInfo.PurchasePriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchasePrice' in table 'FirearmInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirearmInfo.PurchasePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstimatedValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFirearmInfo.EstimatedValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstimatedValue' in table 'FirearmInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirearmInfo.EstimatedValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DistinguishingMarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirearmInfo.DistinguishingMarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DistinguishingMarks' in table 'FirearmInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirearmInfo.DistinguishingMarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirearmInfo.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'FirearmInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirearmInfo.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoldTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirearmInfo.SoldToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoldTo' in table 'FirearmInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirearmInfo.SoldToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date cannot hold a null value, so DateSold reports a missing sale date only through
        ''' IsDateSoldNull, and SetDateSoldNull is the only way to clear it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateSold() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFirearmInfo.DateSoldColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateSold' in table 'FirearmInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirearmInfo.DateSoldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DLNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirearmInfo.DLNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLNumber' in table 'FirearmInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirearmInfo.DLNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GaugeCaliber() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirearmInfo.GaugeCaliberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GaugeCaliber' in table 'FirearmInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirearmInfo.GaugeCaliberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is…Null and Set…Null pair below works on one nullable column through the cached
        ''' column field. The key columns have no such pair because they do not allow DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeActionNull() As Boolean
            Return Me.IsNull(Me.tableFirearmInfo.TypeActionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeActionNull()
            ' Assigning DBNull goes through the normal row setter, so it raises the row changing
            ' and changed events and marks the row Modified.
            Me(Me.tableFirearmInfo.TypeActionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeFirearmNull() As Boolean
            Return Me.IsNull(Me.tableFirearmInfo.TypeFirearmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeFirearmNull()
            Me(Me.tableFirearmInfo.TypeFirearmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeStockNull() As Boolean
            Return Me.IsNull(Me.tableFirearmInfo.TypeStockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeStockNull()
            Me(Me.tableFirearmInfo.TypeStockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeFinishNull() As Boolean
            Return Me.IsNull(Me.tableFirearmInfo.TypeFinishColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeFinishNull()
            Me(Me.tableFirearmInfo.TypeFinishColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeSightsNull() As Boolean
            Return Me.IsNull(Me.tableFirearmInfo.TypeSightsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeSightsNull()
            Me(Me.tableFirearmInfo.TypeSightsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYearMfgNull() As Boolean
            Return Me.IsNull(Me.tableFirearmInfo.YearMfgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYearMfgNull()
            Me(Me.tableFirearmInfo.YearMfgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPurchasePriceNull() As Boolean
            Return Me.IsNull(Me.tableFirearmInfo.PurchasePriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPurchasePriceNull()
            Me(Me.tableFirearmInfo.PurchasePriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstimatedValueNull() As Boolean
            Return Me.IsNull(Me.tableFirearmInfo.EstimatedValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstimatedValueNull()
            Me(Me.tableFirearmInfo.EstimatedValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistinguishingMarksNull() As Boolean
            Return Me.IsNull(Me.tableFirearmInfo.DistinguishingMarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistinguishingMarksNull()
            Me(Me.tableFirearmInfo.DistinguishingMarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableFirearmInfo.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableFirearmInfo.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoldToNull() As Boolean
            Return Me.IsNull(Me.tableFirearmInfo.SoldToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoldToNull()
            Me(Me.tableFirearmInfo.SoldToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateSoldNull() As Boolean
            Return Me.IsNull(Me.tableFirearmInfo.DateSoldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateSoldNull()
            Me(Me.tableFirearmInfo.DateSoldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDLNumberNull() As Boolean
            Return Me.IsNull(Me.tableFirearmInfo.DLNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDLNumberNull()
            Me(Me.tableFirearmInfo.DLNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGaugeCaliberNull() As Boolean
            Return Me.IsNull(Me.tableFirearmInfo.GaugeCaliberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGaugeCaliberNull()
            Me(Me.tableFirearmInfo.GaugeCaliberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FirearmInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are captured once at construction and exposed read-only to event
        ''' subscribers.
        ''' </summary>
        Private eventRow As FirearmInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's OnRow overrides, with the row cast from the base event arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FirearmInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FirearmInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

Namespace fcmDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class FirearmInfoTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first use by the Adapter property. Fill and Update share it afterwards,
        ''' together with the commands generated for it.
        ''' </summary>
        Private _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter
        
        ''' <summary>
        ''' When True, Fill empties the target table before loading rows from the database.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Clearing is on by default, so a Fill without other settings replaces the table's
        ''' contents.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Lazy getter. The adapter, its SELECT over all seventeen columns and its command builder
        ''' are created once, and the same instance is returned on every later call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    ' The connection string is read when the adapter is first used, so a caller
                    ' may set the DataDirectory before that. The command builder writes the
                    ' INSERT, UPDATE and DELETE commands from the table's primary key.
                    Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter("SELECT MfgImporter, Model, SerialNumber, TypeAction, TypeFirearm, TypeStock, TypeFinish, TypeSights, YearMfg, PurchasePrice, EstimatedValue, DistinguishingMarks, Notes, SoldTo, DateSold, DLNumber, GaugeCaliber FROM FirearmInfo", Global.fcm.My.MySettings.Default.fcmConnectionString)
                    Dim builder As Global.Mono.Data.Sqlite.SqliteCommandBuilder = New Global.Mono.Data.Sqlite.SqliteCommandBuilder(Me._adapter)
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ''' <summary>
        ''' Loads every row of the FirearmInfo database table into dataTable and returns the
        ''' adapter's row count. With ClearBeforeFill on, a table holding 3 rows filled from a
        ''' database with 5 ends with 5. With it off, fetched rows whose key matches an existing row
        ''' refresh that row instead of duplicating it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Function Fill(ByVal dataTable As fcmDataSet.FirearmInfoDataTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        ''' <summary>
        ''' Sends each changed row back to the database according to its state: added rows as
        ''' INSERT, modified rows as UPDATE and deleted rows as DELETE, using the commands the
        ''' command builder derives. It returns the number of rows affected. Rows removed with
        ''' RemoveFirearmInfoRow are no longer in the table, so no DELETE is sent for them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function Update(ByVal dataTable As fcmDataSet.FirearmInfoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace

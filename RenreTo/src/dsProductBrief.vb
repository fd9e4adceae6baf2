' Holds two in-memory tables, GetProductBrief1 and GetProductBrief, inside one DataSet. Each table
' has an auto-increment integer key, a DESCRIPTION string and an IncVatPrice decimal, and the file
' also holds typed row classes and row-event argument classes for both. The constructors build the
' schema through InitClass. InitVars then re-reads the cached table and column fields by name
' after any step that replaces them: deserialization, Clone, XML reading or removal of a table.
' Typed rows read their values through the column fields their table caches, so those fields must
' be re-bound before rows are read.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsProductBrief"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsProductBrief
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed reference to the table named "GetProductBrief1" in Tables. InitClass sets it
    ''' when it builds the schema, and InitVars looks it up again by name. It is Nothing when no
    ''' table of that name is present, for example after it is removed or when a deserialized schema
    ''' lacks it.
    ''' </summary>
    Private tableGetProductBrief1 As GetProductBrief1DataTable
    
    ''' <summary>
    ''' Cached typed reference to the table named "GetProductBrief". It is kept the same way as
    ''' tableGetProductBrief1 and is Nothing when that table is absent.
    ''' </summary>
    Private tableGetProductBrief As GetProductBriefDataTable
    
    ''' <summary>
    ''' Backs the SchemaSerializationMode property. It starts at IncludeSchema, InitClass sets it
    ''' again, and Clone copies it to the new instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty dataset holding both tables. InitClass runs between BeginInit and EndInit.
    ''' The collection handlers are attached only after the tables are added, so the initial adds
    ''' never reach SchemaChanged; later removals of a table or relation make it re-run InitVars.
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
    ''' Serialization constructor. It passes false to the base so the base does not build the schema
    ''' itself; the schema is built below from the serialized data.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary path: the base has already restored the tables, and each typed table's own
        ' serialization constructor calls InitVars. So only the dataset fields are re-bound here,
        ' and InitVars(false) skips the per-table step.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' XML path: the schema travels as text under the "XmlSchema" entry and is needed before
        ' any row data can be loaded.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' The copy constructors transfer only table-level settings, not columns. The Merge with
        ' MissingSchemaAction.Add then brings in the columns, constraints and any other tables
        ' from the scratch DataSet, and only after that can InitVars find the columns by name. A
        ' table name missing from the schema is skipped, which leaves its field Nothing.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("GetProductBrief1")) Is Nothing) Then
                MyBase.Tables.Add(New GetProductBrief1DataTable(ds.Tables("GetProductBrief1")))
            End If
            If (Not (ds.Tables("GetProductBrief")) Is Nothing) Then
                MyBase.Tables.Add(New GetProductBriefDataTable(ds.Tables("GetProductBrief")))
            End If
            ' These dataset-level settings are copied before the Merge, so the merged tables
            ' compare case and culture the same way as the source.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' When the schema is excluded, it is read straight into this instance, and no typed
            ' wrapping happens.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists, because the rows need the columns to be
        ' in place.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last so the table adds made during rebuilding do not re-run
        ' InitVars.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field without any lookup, so it can be Nothing when the table is not in
    ''' Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetProductBrief1() As GetProductBrief1DataTable
        Get
            Return Me.tableGetProductBrief1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetProductBrief() As GetProductBriefDataTable
        Get
            Return Me.tableGetProductBrief
        End Get
    End Property
    
    ''' <summary>
    ''' When this is IncludeSchema, the serialization constructor and ReadXmlSerializable rebuild
    ''' typed tables from the embedded schema; with any other value they read the schema directly
    ''' into this instance.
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
    ''' Tables and Relations are hidden from designer serialization. They return the base
    ''' collections unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds both tables the same way the public constructor does, but without attaching the
    ''' SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base copy is cast back to this type, and then InitVars re-binds the table fields to the
    ''' tables inside the copy. Without that step the copy's fields would stay unbound. The schema
    ''' mode is carried over explicitly because it lives in a private field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsProductBrief = CType(MyBase.Clone,dsProductBrief)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Designer code serialization skips Tables and Relations, because InitClass recreates both
    ''' whenever an instance is constructed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads an XML stream into this instance. Reset clears the current tables first, so the typed
    ''' tables can be added again without a duplicate-name clash. The scratch DataSet then receives
    ''' both the schema and the data in one ReadXml call, and the typed tables are rebuilt the same
    ''' way as in the serialization constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("GetProductBrief1")) Is Nothing) Then
                MyBase.Tables.Add(New GetProductBrief1DataTable(ds.Tables("GetProductBrief1")))
            End If
            If (Not (ds.Tables("GetProductBrief")) Is Nothing) Then
                MyBase.Tables.Add(New GetProductBriefDataTable(ds.Tables("GetProductBrief")))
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
            ' With the schema excluded, the XML is read directly into this instance. InitVars must
            ' follow so the fields point at whatever tables the read left in place.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this dataset's XSD as an XmlSchema object by writing the schema to a memory stream
    ''' and parsing it back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream before reading; without this the reader would start at the end and
        ' find no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Re-binds the dataset fields and also each table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks up each table by name. An absent table yields Nothing, which is stored as is. A table
    ''' that exists under that name but is not of the typed class makes the CType throw
    ''' InvalidCastException. When initTable is False, the tables' own InitVars is skipped.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableGetProductBrief1 = CType(MyBase.Tables("GetProductBrief1"),GetProductBrief1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetProductBrief1) Is Nothing) Then
                Me.tableGetProductBrief1.InitVars
            End If
        End If
        Me.tableGetProductBrief = CType(MyBase.Tables("GetProductBrief"),GetProductBriefDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetProductBrief) Is Nothing) Then
                Me.tableGetProductBrief.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset's identity and culture, then creates the two typed tables and adds them in
    ''' a fixed order. Each field is assigned before its table is added, so the field and the
    ''' collection agree. EnforceConstraints True makes the unique keys declared by each table's
    ''' InitClass take effect as soon as rows are added.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsProductBrief"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/dsProductBrief.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("en-GB")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGetProductBrief1 = New GetProductBrief1DataTable()
        MyBase.Tables.Add(Me.tableGetProductBrief1)
        Me.tableGetProductBrief = New GetProductBriefDataTable()
        MyBase.Tables.Add(Me.tableGetProductBrief)
    End Sub
    
    ''' <summary>
    ''' Returning False keeps the designer from serializing the GetProductBrief1 property; the table
    ''' is rebuilt by InitClass instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetProductBrief1() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False keeps the designer from serializing the GetProductBrief property, for the
    ''' same reason.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetProductBrief() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Responds only to removals. Re-running InitVars sets the field of a removed table to Nothing,
    ''' so it no longer points at a table that has left the collection. Additions are ignored.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Supplies the XML type used when this dataset appears in an XmlSchemaSet. The type is a
    ''' sequence holding an xs:any in the dataset's namespace. A fresh instance is built only to
    ''' obtain its namespace and schema. The full dataset schema is added to the set unless a
    ''' byte-identical schema for the same target namespace is already there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsProductBrief = New dsProductBrief()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Each schema already in the set under this namespace is written to s2 and compared with
        ' s1. An equal length is checked first, so schemas of different sizes are skipped without
        ' a byte scan.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Example: if both streams are 120 bytes and all bytes match, the loop stops
                    ' with s1.Position at 120, which equals the length, so the type is returned
                    ' and nothing is added. If the 41st bytes differ, the loop stops at position
                    ' 41, and the next schema is tried.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed on every exit, including the early Return inside the
                ' loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' This is reached when the set has no schema for the namespace or none of them is
        ' identical, so the dataset schema is registered exactly once per distinct content.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature for the four typed row events of GetProductBrief1DataTable. It receives
    ''' the table as sender and a GetProductBrief1RowChangeEvent as the event argument.
    ''' </summary>
    Public Delegate Sub GetProductBrief1RowChangeEventHandler(ByVal sender As Object, ByVal e As GetProductBrief1RowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for the typed row events of GetProductBriefDataTable, shaped the same way.
    ''' </summary>
    Public Delegate Sub GetProductBriefRowChangeEventHandler(ByVal sender As Object, ByVal e As GetProductBriefRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class GetProductBrief1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column references cached by InitClass and re-bound by name in InitVars.
        ''' GetProductBrief1Row reads every value through these, so they must be set before rows are
        ''' accessed.
        ''' </summary>
        Private columnStockId As Global.System.Data.DataColumn
        
        Private columnDESCRIPTION As Global.System.Data.DataColumn
        
        Private columnIncVatPrice As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass so the columns and the constraint are created on a
        ''' table that already has its final name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetProductBrief1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps the schema of a table read into a scratch DataSet. It dereferences table.DataSet,
        ''' so the source must belong to a DataSet. Case sensitivity, locale and namespace are
        ''' copied only when they differ from the source's DataSet, so otherwise this table keeps
        ''' inheriting them from the dataset it joins. No columns are created here; the caller's
        ''' Merge supplies them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. For example, "en-GB" against "en-GB"
            ' counts as equal, and the table then inherits the dataset culture.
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
        ''' After the base restores columns and rows, InitVars binds the column fields so the typed
        ''' accessors work on the restored table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StockIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncVatPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncVatPrice
            End Get
        End Property
        
        ''' <summary>
        ''' Count is the number of rows in Rows, including rows marked deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given position. The index is checked by Rows and throws when it is
        ''' out of range.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetProductBrief1Row
            Get
                Return CType(Me.Rows(index),GetProductBrief1Row)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror the base DataTable events. They are raised only from the
        ''' OnRow overrides below, after the base handlers have run.
        ''' </summary>
        Public Event GetProductBrief1RowChanging As GetProductBrief1RowChangeEventHandler
        
        Public Event GetProductBrief1RowChanged As GetProductBrief1RowChangeEventHandler
        
        Public Event GetProductBrief1RowDeleting As GetProductBrief1RowChangeEventHandler
        
        Public Event GetProductBrief1RowDeleted As GetProductBrief1RowChangeEventHandler
        
        ''' <summary>
        ''' The row must be one created by this table, through NewGetProductBrief1Row, before it is
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetProductBrief1Row(ByVal row As GetProductBrief1Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row, fills it through ItemArray and adds it, so IncVatPrice is set while the
        ''' row is still detached. That order matters because the column is read-only once the row
        ''' is in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetProductBrief1Row(ByVal DESCRIPTION As String, ByVal IncVatPrice As Decimal) As GetProductBrief1Row
            Dim rowGetProductBrief1Row As GetProductBrief1Row = CType(Me.NewRow,GetProductBrief1Row)
            ' The Nothing in the first slot leaves StockId to the column's auto-increment value.
            ' For example, on an empty table the first row added gets -1.
            Dim columnValuesArray() As Object = New Object() {Nothing, DESCRIPTION, IncVatPrice}
            rowGetProductBrief1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetProductBrief1Row)
            Return rowGetProductBrief1Row
        End Function
        
        ''' <summary>
        ''' Works because InitClass declares StockId as the primary key through Constraint1. It
        ''' returns Nothing when no row has the given key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByStockId(ByVal StockId As Integer) As GetProductBrief1Row
            Return CType(Me.Rows.Find(New Object() {StockId}),GetProductBrief1Row)
        End Function
        
        ''' <summary>
        ''' Enumerates the underlying DataRow objects, so loop variables need a cast to
        ''' GetProductBrief1Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base copy is cast back, and InitVars binds its column fields to the copy's own
        ''' columns rather than this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetProductBrief1DataTable = CType(MyBase.Clone,GetProductBrief1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base Clone and Copy create instances of this typed class instead of a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetProductBrief1DataTable()
        End Function
        
        ''' <summary>
        ''' Each lookup is by column name and returns Nothing when that column is absent, for
        ''' example before a Merge has added it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnStockId = MyBase.Columns("StockId")
            Me.columnDESCRIPTION = MyBase.Columns("DESCRIPTION")
            Me.columnIncVatPrice = MyBase.Columns("IncVatPrice")
        End Sub
        
        ''' <summary>
        ''' Defines the three columns, then makes StockId the key and sets each column's rules.
        ''' IncVatPrice accepts values only until its row joins the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnStockId = New Global.System.Data.DataColumn("StockId", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockId)
            Me.columnDESCRIPTION = New Global.System.Data.DataColumn("DESCRIPTION", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPTION)
            Me.columnIncVatPrice = New Global.System.Data.DataColumn("IncVatPrice", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncVatPrice)
            ' The True argument marks StockId as the primary key, which Rows.Find in FindByStockId
            ' needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnStockId}, true))
            ' A seed and step of -1 give new rows the keys -1, -2, -3 and so on. These negative
            ' keys cannot collide with positive keys in rows loaded from elsewhere.
            Me.columnStockId.AutoIncrement = true
            Me.columnStockId.AutoIncrementSeed = -1
            Me.columnStockId.AutoIncrementStep = -1
            Me.columnStockId.AllowDBNull = false
            Me.columnStockId.ReadOnly = true
            Me.columnStockId.Unique = true
            ' DESCRIPTION values longer than 255 characters are rejected when assigned.
            Me.columnDESCRIPTION.MaxLength = 255
            ' IncVatPrice can be set on a detached row but not changed once the row belongs to the
            ' table.
            Me.columnIncVatPrice.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row already carrying its auto-increment StockId. It is not in the
        ''' table until AddGetProductBrief1Row or Rows.Add is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGetProductBrief1Row() As GetProductBrief1Row
            Return CType(Me.NewRow,GetProductBrief1Row)
        End Function
        
        ''' <summary>
        ''' Makes NewRow produce GetProductBrief1Row instances, so every cast to that type in this
        ''' class succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetProductBrief1Row(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class, so the base creates rows of that type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetProductBrief1Row)
        End Function
        
        ''' <summary>
        ''' The base event runs first, then the typed event. The hidden field that VB declares for
        ''' the event is checked, so no argument object is allocated when no handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GetProductBrief1RowChangedEvent) Is Nothing) Then
                RaiseEvent GetProductBrief1RowChanged(Me, New GetProductBrief1RowChangeEvent(CType(e.Row,GetProductBrief1Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The changing and deleting overrides raise their typed events before the base commits the
        ''' change, and the changed and deleted overrides raise theirs after it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GetProductBrief1RowChangingEvent) Is Nothing) Then
                RaiseEvent GetProductBrief1RowChanging(Me, New GetProductBrief1RowChangeEvent(CType(e.Row,GetProductBrief1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetProductBrief1RowDeletedEvent) Is Nothing) Then
                RaiseEvent GetProductBrief1RowDeleted(Me, New GetProductBrief1RowChangeEvent(CType(e.Row,GetProductBrief1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetProductBrief1RowDeletingEvent) Is Nothing) Then
                RaiseEvent GetProductBrief1RowDeleting(Me, New GetProductBrief1RowChangeEvent(CType(e.Row,GetProductBrief1Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection at once, rather than marking it deleted for a later
        ''' AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGetProductBrief1Row(ByVal row As GetProductBrief1Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Describes this table for XML schema export. The sequence allows any number of XSD
        ''' elements (MaxOccurs Decimal.MaxValue means unbounded) followed by a required diffgram
        ''' element. The fixed attributes carry the dataset namespace and the table's type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsProductBrief = New dsProductBrief()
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
            attribute2.FixedValue = "GetProductBrief1DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The dataset schema is added to the set unless a byte-identical copy for the same
            ' namespace is already present, using the same length-then-bytes comparison as
            ' GetTypedDataSetSchema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class GetProductBriefDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column references for GetProductBrief. They are set by InitClass, re-bound by InitVars
        ''' and read by GetProductBriefRow.
        ''' </summary>
        Private columnSTOCK_CODE As Global.System.Data.DataColumn
        
        Private columnDESCRIPTION As Global.System.Data.DataColumn
        
        Private columnIncVatPrice As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass, as in GetProductBrief1DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetProductBrief"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Same rules as the copy constructor of GetProductBrief1DataTable: the source must belong
        ''' to a DataSet, only differing settings are copied, and no columns are created.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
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
        ''' InitVars binds the column fields once the base has restored the table's contents.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STOCK_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTOCK_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncVatPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncVatPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given position; Rows throws for an index out of range.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetProductBriefRow
            Get
                Return CType(Me.Rows(index),GetProductBriefRow)
            End Get
        End Property
        
        Public Event GetProductBriefRowChanging As GetProductBriefRowChangeEventHandler
        
        Public Event GetProductBriefRowChanged As GetProductBriefRowChangeEventHandler
        
        Public Event GetProductBriefRowDeleting As GetProductBriefRowChangeEventHandler
        
        Public Event GetProductBriefRowDeleted As GetProductBriefRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from NewGetProductBriefRow of this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetProductBriefRow(ByVal row As GetProductBriefRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' IncVatPrice is filled while the row is detached, before the read-only rule applies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetProductBriefRow(ByVal DESCRIPTION As String, ByVal IncVatPrice As Decimal) As GetProductBriefRow
            Dim rowGetProductBriefRow As GetProductBriefRow = CType(Me.NewRow,GetProductBriefRow)
            ' The Nothing leaves STOCK_CODE to auto-increment. With the default seed 0 and step 1,
            ' the first rows get 0, 1, 2 and so on.
            Dim columnValuesArray() As Object = New Object() {Nothing, DESCRIPTION, IncVatPrice}
            rowGetProductBriefRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetProductBriefRow)
            Return rowGetProductBriefRow
        End Function
        
        ''' <summary>
        ''' Relies on STOCK_CODE being the primary key through Constraint1, and returns Nothing on a
        ''' miss.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySTOCK_CODE(ByVal STOCK_CODE As Integer) As GetProductBriefRow
            Return CType(Me.Rows.Find(New Object() {STOCK_CODE}),GetProductBriefRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The copy's column fields are re-bound to its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetProductBriefDataTable = CType(MyBase.Clone,GetProductBriefDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Ensures that base copies of this table keep its typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetProductBriefDataTable()
        End Function
        
        ''' <summary>
        ''' Each lookup is by column name and yields Nothing for an absent column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSTOCK_CODE = MyBase.Columns("STOCK_CODE")
            Me.columnDESCRIPTION = MyBase.Columns("DESCRIPTION")
            Me.columnIncVatPrice = MyBase.Columns("IncVatPrice")
        End Sub
        
        ''' <summary>
        ''' Mirrors GetProductBrief1DataTable.InitClass with two differences: STOCK_CODE keeps the
        ''' default auto-increment seed and step, and DESCRIPTION has no length limit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSTOCK_CODE = New Global.System.Data.DataColumn("STOCK_CODE", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTOCK_CODE)
            Me.columnDESCRIPTION = New Global.System.Data.DataColumn("DESCRIPTION", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPTION)
            Me.columnIncVatPrice = New Global.System.Data.DataColumn("IncVatPrice", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncVatPrice)
            ' The True argument makes STOCK_CODE the primary key that FindBySTOCK_CODE needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSTOCK_CODE}, true))
            Me.columnSTOCK_CODE.AutoIncrement = true
            Me.columnSTOCK_CODE.AllowDBNull = false
            Me.columnSTOCK_CODE.ReadOnly = true
            Me.columnSTOCK_CODE.Unique = true
            Me.columnIncVatPrice.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGetProductBriefRow() As GetProductBriefRow
            Return CType(Me.NewRow,GetProductBriefRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow return GetProductBriefRow instances, so the casts in this class hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetProductBriefRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetProductBriefRow)
        End Function
        
        ''' <summary>
        ''' Same pattern as the other table: base event first, then the typed event only when
        ''' handlers are attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GetProductBriefRowChangedEvent) Is Nothing) Then
                RaiseEvent GetProductBriefRowChanged(Me, New GetProductBriefRowChangeEvent(CType(e.Row,GetProductBriefRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GetProductBriefRowChangingEvent) Is Nothing) Then
                RaiseEvent GetProductBriefRowChanging(Me, New GetProductBriefRowChangeEvent(CType(e.Row,GetProductBriefRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetProductBriefRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetProductBriefRowDeleted(Me, New GetProductBriefRowChangeEvent(CType(e.Row,GetProductBriefRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetProductBriefRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetProductBriefRowDeleting(Me, New GetProductBriefRowChangeEvent(CType(e.Row,GetProductBriefRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright rather than marking it deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGetProductBriefRow(ByVal row As GetProductBriefRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the same schema shape as GetProductBrief1DataTable.GetTypedTableSchema, but with
        ''' this table's type name in the fixed tableTypeName attribute.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsProductBrief = New dsProductBrief()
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
            attribute2.FixedValue = "GetProductBriefDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Adds the dataset schema only when no byte-identical schema for its namespace is
            ' already in the set.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GetProductBrief1Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cast once in the constructor so each accessor can reach the typed
        ''' column fields.
        ''' </summary>
        Private tableGetProductBrief1 As GetProductBrief1DataTable
        
        ''' <summary>
        ''' The row is created only through NewRowFromBuilder, so Table is always a
        ''' GetProductBrief1DataTable and the cast succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetProductBrief1 = CType(Me.Table,GetProductBrief1DataTable)
        End Sub
        
        ''' <summary>
        ''' There is no DBNull guard because the column disallows nulls. Because the column is also
        ''' read-only, the setter is accepted only while the row is detached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockId() As Integer
            Get
                Return CType(Me(Me.tableGetProductBrief1.StockIdColumn),Integer)
            End Get
            Set
                Me(Me.tableGetProductBrief1.StockIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a DBNull value makes the cast fail, and that failure is rethrown as a
        ''' StrongTypingException. Call IsDESCRIPTIONNull first when the value may be missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProductBrief1.DESCRIPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRIPTION' in table 'GetProductBrief1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProductBrief1.DESCRIPTIONColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like DESCRIPTION, a DBNull value surfaces as a StrongTypingException. The setter is
        ''' rejected once the row is in the table, because the column is read-only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncVatPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetProductBrief1.IncVatPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncVatPrice' in table 'GetProductBrief1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProductBrief1.IncVatPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Checks the current value without casting, so it never throws for a null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tableGetProductBrief1.DESCRIPTIONColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, which the column allows. The DESCRIPTION getter then throws until a
        ''' string is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPTIONNull()
            Me(Me.tableGetProductBrief1.DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers check for a null before reading IncVatPrice, whose getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncVatPriceNull() As Boolean
            Return Me.IsNull(Me.tableGetProductBrief1.IncVatPriceColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to a read-only column, so it succeeds only while the row is detached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncVatPriceNull()
            Me(Me.tableGetProductBrief1.IncVatPriceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GetProductBriefRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cast once at construction so the accessors can reach its column
        ''' fields.
        ''' </summary>
        Private tableGetProductBrief As GetProductBriefDataTable
        
        ''' <summary>
        ''' Only NewRowFromBuilder creates these rows, so the table cast holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetProductBrief = CType(Me.Table,GetProductBriefDataTable)
        End Sub
        
        ''' <summary>
        ''' No DBNull guard is needed because nulls are disallowed. The read-only column accepts the
        ''' setter only on a detached row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STOCK_CODE() As Integer
            Get
                Return CType(Me(Me.tableGetProductBrief.STOCK_CODEColumn),Integer)
            End Get
            Set
                Me(Me.tableGetProductBrief.STOCK_CODEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull value becomes a StrongTypingException; check IsDESCRIPTIONNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProductBrief.DESCRIPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRIPTION' in table 'GetProductBrief' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProductBrief.DESCRIPTIONColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull is rethrown as a StrongTypingException, and the setter is refused once the row is
        ''' attached because the column is read-only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncVatPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetProductBrief.IncVatPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncVatPrice' in table 'GetProductBrief' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProductBrief.IncVatPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests for a null without casting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tableGetProductBrief.DESCRIPTIONColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, which the column allows; reading DESCRIPTION afterwards throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPTIONNull()
            Me(Me.tableGetProductBrief.DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests for a null before IncVatPrice is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncVatPriceNull() As Boolean
            Return Me.IsNull(Me.tableGetProductBrief.IncVatPriceColumn)
        End Function
        
        ''' <summary>
        ''' Succeeds only on a detached row, because IncVatPrice is read-only in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncVatPriceNull()
            Me(Me.tableGetProductBrief.IncVatPriceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GetProductBrief1RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and the action are captured at construction and only read afterwards.
        ''' </summary>
        Private eventRow As GetProductBrief1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the OnRow overrides of GetProductBrief1DataTable from the base event's row and
        ''' action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetProductBrief1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetProductBrief1Row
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GetProductBriefRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the row and the action passed in by the OnRow overrides of
        ''' GetProductBriefDataTable.
        ''' </summary>
        Private eventRow As GetProductBriefRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The row comes from a cast of the base event's row, so it is always a GetProductBriefRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetProductBriefRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetProductBriefRow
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

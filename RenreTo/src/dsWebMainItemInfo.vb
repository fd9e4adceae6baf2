'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsWebMainItemInfo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsWebMainItemInfo
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the typed table, kept in step with the Tables collection by InitVars; it
    ''' becomes Nothing if the table is removed, because SchemaChanged re-runs InitVars on removals.
    ''' </summary>
    Private tableMAIN_ITEM_INFO As MAIN_ITEM_INFODataTable
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override, starting at IncludeSchema; Clone
    ''' copies it onto the copy, since the base clone does not go through this field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit wrap InitClass so the table, its columns and its constraints are
        ' set up as one initialization batch.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass has added the table, so building the schema
        ' never triggers it; afterwards any removal of a table or relation re-links the cached
        ' field.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor with two paths: a binary payload already holds the full schema,
    ''' while an XML payload carries a schema string that must be rebuilt before the row data is
    ''' loaded.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false tells the base not to build the schema itself, because the branches below
        ' do that.
        MyBase.New(info, context, false)
        ' In binary form the base has already restored the typed table, and that table's own
        ' deserialization constructor re-links its columns, so only the data set field needs
        ' re-linking here, hence InitVars(false).
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema text is stored under the key "XmlSchema"; both branches below parse it with
        ' an XmlTextReader over a StringReader.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is parsed into a scratch DataSet first, so the typed table
        ' can be swapped in for the plain one before any columns exist.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table built here copies only table-level settings and has no columns; the
            ' Merge below adds the columns and any other tables (MissingSchemaAction.Add), and
            ' InitVars then links the column fields.
            If (Not (ds.Tables("MAIN_ITEM_INFO")) Is Nothing) Then
                MyBase.Tables.Add(New MAIN_ITEM_INFODataTable(ds.Tables("MAIN_ITEM_INFO")))
            End If
            ' The data set level settings are taken from the parsed schema rather than the values
            ' InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data can only be loaded once the tables and columns above exist.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the table held by InitVars or InitClass; callers must allow for Nothing once the
    ''' table has been removed from Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MAIN_ITEM_INFO() As MAIN_ITEM_INFODataTable
        Get
            Return Me.tableMAIN_ITEM_INFO
        End Get
    End Property
    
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
    ''' Shadows the base property only to hide it from designer serialization; it returns the same
    ''' collection.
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
    ''' Called by the base when it needs this type's schema built; it repeats the default
    ''' constructor's set-up but attaches no SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone produces a new instance of this type with copied schema, so its cached
        ' table field must be re-linked to its own new table objects through InitVars.
        Dim cln As dsWebMainItemInfo = CType(MyBase.Clone,dsWebMainItemInfo)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false here and in ShouldSerializeRelations keeps the designer from writing out
    ''' tables and relations, because InitClass recreates them.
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
    ''' XML serialization entry point; it follows the same two paths as the deserialization
    ''' constructor, but reads schema and data from one reader.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the tables built by the constructor first, so the incoming schema does
            ' not collide with the existing table of the same name.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("MAIN_ITEM_INFO")) Is Nothing) Then
                MyBase.Tables.Add(New MAIN_ITEM_INFODataTable(ds.Tables("MAIN_ITEM_INFO")))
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
            ' Without an inline schema the XML is read into the existing typed schema, and
            ' InitVars then refreshes the column fields.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Builds an XmlSchema object by writing this data set's schema into memory and parsing it
    ''' back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required; without it the reader would start at the end of the stream and
        ' parse nothing.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Re-links both the table field and, when the table exists, its column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType of a missing table yields Nothing; a table of that name that is not the typed
        ' class would throw InvalidCastException here.
        Me.tableMAIN_ITEM_INFO = CType(MyBase.Tables("MAIN_ITEM_INFO"),MAIN_ITEM_INFODataTable)
        ' The column refresh is skipped when initTable is false, which the binary deserialization
        ' path relies on.
        If (initTable = true) Then
            If (Not (Me.tableMAIN_ITEM_INFO) Is Nothing) Then
                Me.tableMAIN_ITEM_INFO.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the data set identity and creates the single typed table; the Namespace set here is the
    ''' one GetTypedDataSetSchema and GetTypedTableSchema publish.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsWebMainItemInfo"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/dsWebMainItemInfo.xsd"
        ' A fixed Locale governs culture-sensitive string comparison and sorting within the data
        ' set, whatever culture the thread is running under.
        Me.Locale = New Global.System.Globalization.CultureInfo("en-GB")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMAIN_ITEM_INFO = New MAIN_ITEM_INFODataTable
        MyBase.Tables.Add(Me.tableMAIN_ITEM_INFO)
    End Sub
    
    ''' <summary>
    ''' Returning false keeps the designer from persisting the MAIN_ITEM_INFO property's contents.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMAIN_ITEM_INFO() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only removals matter: re-running InitVars then sets the cached fields to Nothing, or to
    ''' whatever table now carries the name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Named by XmlSchemaProviderAttribute on the class; it returns a complex type holding one
    ''' wildcard element in this data set's namespace, and makes sure the data set's schema appears
    ''' in the set exactly once.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsWebMainItemInfo = New dsWebMainItemInfo
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A schema for the same target namespace may already be present; the code looks for one
        ' whose serialized bytes match exactly before adding a new one.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The candidate schema is written once into s1; each existing schema is written
                ' into s2 in turn for comparison.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is emptied and reused on each iteration.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Equal length is a quick first test; only schemas of equal length are
                    ' compared byte by byte.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reading stops at the first differing byte or at the end. For example,
                        ' with 100-byte streams differing at byte index 40, both positions stop at
                        ' 41, not 100, so the search moves on to the next schema.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end means every byte matched, so the identical schema is
                        ' already in the set and is not added again.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally closes both streams on the early return as well as on normal exit.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is absent or no existing schema matched byte for byte.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events of MAIN_ITEM_INFODataTable.
    ''' </summary>
    Public Delegate Sub MAIN_ITEM_INFORowChangeEventHandler(ByVal sender As Object, ByVal e As MAIN_ITEM_INFORowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MAIN_ITEM_INFODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are assigned by InitClass for tables made by the default constructor, and
        ''' by InitVars for tables built from a schema, a clone or a serialized stream.
        ''' </summary>
        Private columnDESCRIPTION As Global.System.Data.DataColumn
        
        Private columnINFO_ID As Global.System.Data.DataColumn
        
        Private columnSKU As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass, so the columns and constraint are added to a
            ' table that already has its final name.
            Me.TableName = "MAIN_ITEM_INFO"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value; otherwise the new table keeps inheriting from whichever data
            ' set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores columns from the stream, so InitVars only re-links the column
            ' fields.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INFO_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINFO_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SKUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSKU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MAIN_ITEM_INFORow
            Get
                ' The cast holds because NewRowFromBuilder makes every row a MAIN_ITEM_INFORow; an
                ' out-of-range index fails inside Rows.
                Return CType(Me.Rows(index),MAIN_ITEM_INFORow)
            End Get
        End Property
        
        ''' <summary>
        ''' This event and the three below are raised from the On... overrides, always after the
        ''' base handlers have run.
        ''' </summary>
        Public Event MAIN_ITEM_INFORowChanging As MAIN_ITEM_INFORowChangeEventHandler

        Public Event MAIN_ITEM_INFORowChanged As MAIN_ITEM_INFORowChangeEventHandler

        Public Event MAIN_ITEM_INFORowDeleting As MAIN_ITEM_INFORowChangeEventHandler

        Public Event MAIN_ITEM_INFORowDeleted As MAIN_ITEM_INFORowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMAIN_ITEM_INFORow(ByVal row As MAIN_ITEM_INFORow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call; the array order DESCRIPTION, INFO_ID, SKU must
        ''' match the column order in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMAIN_ITEM_INFORow(ByVal DESCRIPTION As String, ByVal SKU As Integer) As MAIN_ITEM_INFORow
            Dim rowMAIN_ITEM_INFORow As MAIN_ITEM_INFORow = CType(Me.NewRow,MAIN_ITEM_INFORow)
            ' Nothing in the INFO_ID slot keeps the auto-increment value. With the default seed 0
            ' and step 1, the first row added to an empty table gets INFO_ID 0 and the next gets
            ' 1.
            Dim columnValuesArray() As Object = New Object() {DESCRIPTION, Nothing, SKU}
            rowMAIN_ITEM_INFORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMAIN_ITEM_INFORow)
            Return rowMAIN_ITEM_INFORow
        End Function
        
        ''' <summary>
        ''' Rows.Find needs a primary key, which Constraint1 supplies on INFO_ID; it returns Nothing
        ''' when no row has the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByINFO_ID(ByVal INFO_ID As Integer) As MAIN_ITEM_INFORow
            Return CType(Me.Rows.Find(New Object() {INFO_ID}),MAIN_ITEM_INFORow)
        End Function
        
        ''' <summary>
        ''' Enumerates the untyped row collection, so each item comes out as Object and must be cast
        ''' to MAIN_ITEM_INFORow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cloned table holds new column objects, so InitVars re-points the column fields
            ' at them.
            Dim cln As MAIN_ITEM_INFODataTable = CType(MyBase.Clone,MAIN_ITEM_INFODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MAIN_ITEM_INFODataTable
        End Function
        
        ''' <summary>
        ''' Looks the columns up by name; a missing column leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDESCRIPTION = MyBase.Columns("DESCRIPTION")
            Me.columnINFO_ID = MyBase.Columns("INFO_ID")
            Me.columnSKU = MyBase.Columns("SKU")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Adding columns in this order fixes the ItemArray positions that AddMAIN_ITEM_INFORow
            ' relies on.
            Me.columnDESCRIPTION = New Global.System.Data.DataColumn("DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPTION)
            Me.columnINFO_ID = New Global.System.Data.DataColumn("INFO_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINFO_ID)
            Me.columnSKU = New Global.System.Data.DataColumn("SKU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSKU)
            ' The final argument true makes this unique constraint the primary key, which is what
            ' FindByINFO_ID searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnINFO_ID}, true))
            ' AutoIncrement lets rows be added without an INFO_ID, and AllowDBNull false makes
            ' null IDs fail on insert.
            Me.columnINFO_ID.AutoIncrement = true
            Me.columnINFO_ID.AllowDBNull = false
            Me.columnINFO_ID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMAIN_ITEM_INFORow() As MAIN_ITEM_INFORow
            Return CType(Me.NewRow,MAIN_ITEM_INFORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This override is what makes NewRow, and therefore every row in the table, a
            ' MAIN_ITEM_INFORow, so the casts in this class succeed.
            Return New MAIN_ITEM_INFORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MAIN_ITEM_INFORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first so untyped RowChanged listeners see the change before the
            ' typed event fires.
            MyBase.OnRowChanged(e)
            RaiseEvent MAIN_ITEM_INFORowChanged(Me, New MAIN_ITEM_INFORowChangeEvent(CType(e.Row,MAIN_ITEM_INFORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MAIN_ITEM_INFORowChanging(Me, New MAIN_ITEM_INFORowChangeEvent(CType(e.Row,MAIN_ITEM_INFORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MAIN_ITEM_INFORowDeleted(Me, New MAIN_ITEM_INFORowChangeEvent(CType(e.Row,MAIN_ITEM_INFORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MAIN_ITEM_INFORowDeleting(Me, New MAIN_ITEM_INFORowChangeEvent(CType(e.Row,MAIN_ITEM_INFORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMAIN_ITEM_INFORow(ByVal row As MAIN_ITEM_INFORow)
            ' Rows.Remove takes the row out of the collection entirely rather than marking it
            ' Deleted, so no deletion remains to be sent back to a data source.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table type: a complex type made of any number of optional XML
        ''' Schema elements followed by one required diffgram element, with fixed attributes naming
        ''' the data set namespace and the table type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsWebMainItemInfo = New dsWebMainItemInfo
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the inline schema part optional
            ' and unbounded; Lax processing validates content only where a definition is known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required after the schema part.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MAIN_ITEM_INFODataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The data set schema is placed in the set with the same byte-for-byte duplicate check
            ' as GetTypedDataSetSchema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
                            
                            ' Stops at the first mismatching byte or at the end; only a full run
                            ' to the end counts as a duplicate.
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
            ' Added only when no byte-identical schema for the namespace was found.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MAIN_ITEM_INFORow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cached at construction so each property can reach its column
        ''' objects without casting Table again.
        ''' </summary>
        Private tableMAIN_ITEM_INFO As MAIN_ITEM_INFODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to its table, so Table can be cast here;
            ' this works because NewRowFromBuilder is the only place these rows are created.
            Me.tableMAIN_ITEM_INFO = CType(Me.Table,MAIN_ITEM_INFODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPTION() As String
            Get
                Try 
                    ' A DBNull value fails the String cast; the Catch turns that into a
                    ' StrongTypingException, so callers should test IsDESCRIPTIONNull first.
                    Return CType(Me(Me.tableMAIN_ITEM_INFO.DESCRIPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRIPTION' in table 'MAIN_ITEM_INFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAIN_ITEM_INFO.DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INFO_ID() As Integer
            Get
                ' No null guard here, since the column disallows DBNull and auto-increments.
                Return CType(Me(Me.tableMAIN_ITEM_INFO.INFO_IDColumn),Integer)
            End Get
            Set
                ' Assigned IDs must stay unique; a duplicate breaks Constraint1 once the row is in
                ' the table.
                Me(Me.tableMAIN_ITEM_INFO.INFO_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SKU() As Integer
            Get
                Try 
                    ' As with DESCRIPTION, a DBNull SKU fails the cast and is rethrown as
                    ' StrongTypingException; check IsSKUNull first.
                    Return CType(Me(Me.tableMAIN_ITEM_INFO.SKUColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SKU' in table 'MAIN_ITEM_INFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAIN_ITEM_INFO.SKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tableMAIN_ITEM_INFO.DESCRIPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPTIONNull()
            ' Writing DBNull is the only way to clear the column, because the typed setter takes a
            ' String.
            Me(Me.tableMAIN_ITEM_INFO.DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSKUNull() As Boolean
            Return Me.IsNull(Me.tableMAIN_ITEM_INFO.SKUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSKUNull()
            ' Clears SKU, which the Integer setter cannot do.
            Me(Me.tableMAIN_ITEM_INFO.SKUColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MAIN_ITEM_INFORowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row and action captured when the table's On... override raises a typed event; both are
        ''' read-only afterwards.
        ''' </summary>
        Private eventRow As MAIN_ITEM_INFORow
        
        ''' <summary>
        ''' The action reported by the underlying DataRowChangeEventArgs, such as Add, Change or
        ''' Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MAIN_ITEM_INFORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MAIN_ITEM_INFORow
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

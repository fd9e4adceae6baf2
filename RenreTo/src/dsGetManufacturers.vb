' Holds one table of manufacturer rows, an integer key that numbers itself and a name that may be
' null, as a typed DataSet. The constructors and the XML read path all build the table first and
' then bind the cached table and column fields through InitVars. Any later removal from Tables or
' Relations re-runs that binding through SchemaChanged. Changes to rows are re-raised as typed
' events that carry the typed row. The shared schema functions add the dataset schema to an
' XmlSchemaSet unless a byte-identical schema with the same target namespace is already there.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsGetManufacturers"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dsGetManufacturers
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the typed table. It must be rebound by InitVars whenever Tables changes,
    ''' or the SelectManufacturers property returns a removed table or Nothing.
    ''' </summary>
    Private tableSelectManufacturers As SelectManufacturersDataTable
    
    ''' <summary>
    ''' Backing store for SchemaSerializationMode. It starts as IncludeSchema, InitClass sets it
    ''' again, and Clone copies it across.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the fixed schema inside BeginInit/EndInit. The handlers are attached after InitClass,
    ''' so from then on any removal of a table or relation rebinds the cached field.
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
    ''' Deserialization constructor. It passes False to the base so the base leaves the schema alone
    ''' and this constructor rebuilds it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' In the binary form the base has already restored the tables, and each typed table binds
        ' its own columns in its serialization constructor. So only the dataset field is rebound
        ' here, with initTable False.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as a string stored under the "XmlSchema" key.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' The schema is parsed into a scratch DataSet. The Friend table constructor copies only
        ' table-level settings, and Merge with MissingSchemaAction.Add then supplies the columns
        ' and constraints. InitVars can find the columns by name only after the merge. If the
        ' schema has no table of that name, nothing is added and the field ends up Nothing.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("SelectManufacturers")) Is Nothing) Then
                MyBase.Tables.Add(New SelectManufacturersDataTable(ds.Tables("SelectManufacturers")))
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
            ' Here the schema is read straight into this instance instead of going through a
            ' scratch DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded only after the schema exists, because row data needs the columns in
        ' place.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so the schema work above does not trigger them.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field, not a lookup in Tables. It is only as current as the last InitVars
    ''' call.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SelectManufacturers() As SelectManufacturersDataTable
        Get
            Return Me.tableSelectManufacturers
        End Get
    End Property
    
    ''' <summary>
    ''' Kept in this class's own field rather than the base's. For that reason Clone must copy it by
    ''' hand.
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
    ''' Shadowed only to hide the collection from designer serialization. It returns the base
    ''' collection unchanged, and Relations below does the same.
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
    ''' Called by the base DataSet to rebuild the fixed schema. It runs InitClass inside
    ''' BeginInit/EndInit like the public constructor but attaches no handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the schema without rows. InitVars then binds the clone's table and
    ''' column fields by name to what the clone actually holds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsGetManufacturers = CType(MyBase.Clone,dsGetManufacturers)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designer serialization from writing Tables or Relations, since
    ''' InitClass recreates them.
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
    ''' Reads this dataset from XML. In IncludeSchema mode, Reset clears every table, which fires
    ''' Remove, so SchemaChanged leaves the field Nothing until InitVars runs at the end. ReadXml on
    ''' the scratch set reads schema and data together, so Merge brings the rows in as well as the
    ''' columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("SelectManufacturers")) Is Nothing) Then
                MyBase.Tables.Add(New SelectManufacturersDataTable(ds.Tables("SelectManufacturers")))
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
            ' Without an embedded schema, the XML is read into the existing schema. The fields are
            ' then rebound, because reading can replace tables.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Writes the schema to memory and parses it back as an XmlSchema. The writer gets a Nothing
    ''' encoding, so it uses UTF-8.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream. Without this the reader would start at the end and find no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' The usual entry point. It rebinds both the table field and that table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by its fixed name. If it is missing, the field becomes Nothing and the
    ''' table step is skipped. If a table of that name exists but is not the typed class, the CType
    ''' cast throws InvalidCastException.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSelectManufacturers = CType(MyBase.Tables("SelectManufacturers"),SelectManufacturersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSelectManufacturers) Is Nothing) Then
                Me.tableSelectManufacturers.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset identity and creates the single table. With EnforceConstraints True, the
    ''' primary key on MAUN_ID is checked as rows are added or merged, so a duplicate ID fails.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsGetManufacturers"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/dsGetManufacturers.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("en-GB")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSelectManufacturers = New SelectManufacturersDataTable
        MyBase.Tables.Add(Me.tableSelectManufacturers)
    End Sub
    
    ''' <summary>
    ''' Found by the ShouldSerialize-plus-property-name convention. Returning False keeps the table
    ''' property out of designer serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSelectManufacturers() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only removals matter, because every path that adds tables calls InitVars itself. For
    ''' example, Tables.Remove("SelectManufacturers") lands here and leaves the field Nothing
    ''' instead of pointing at a detached table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named by XmlSchemaProviderAttribute. It returns a type whose content is a
    ''' single any-element limited to the dataset namespace. A throwaway instance supplies that
    ''' namespace and the full schema, which is added to xs at most once.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsGetManufacturers = New dsGetManufacturers
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Writes this schema to s1 once. Each schema already in xs under the same namespace is
        ' written into s2, which is emptied with SetLength(0) each time. Lengths are compared
        ' first, then bytes. With both at 500 bytes and a difference at byte 120, ReadByte has
        ' advanced to 121, so 121 differs from 500 and the search goes on. Reaching 500 means the
        ' schema is an identical copy, and it is not added again.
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
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Runs on every exit, including the early Return, so both memory streams are
                ' always closed.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is absent or no stored schema matched byte for byte.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Typed signature shared by the four row events of the table, so handlers receive a
    ''' SelectManufacturersRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub SelectManufacturersRowChangeEventHandler(ByVal sender As Object, ByVal e As SelectManufacturersRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SelectManufacturersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column references read by the row properties. InitClass creates them for a new table,
        ''' and InitVars finds them by name after deserialization, cloning or merging.
        ''' </summary>
        Private columnMAUN_ID As Global.System.Data.DataColumn
        
        Private columnMANUFACTURER_NAME As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table before InitClass adds its columns and constraint inside
        ''' BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SelectManufacturers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from a schema table, never columns or rows. The merge
        ''' that follows supplies those. CaseSensitive, Locale and Namespace are copied only when
        ''' they differ from the source's dataset, so otherwise they keep following the dataset this
        ''' table joins. The source table must belong to a DataSet, or table.DataSet is Nothing and
        ''' the comparisons throw.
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
        ''' The base restores the columns and rows, and InitVars binds the column fields to them by
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAUN_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAUN_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MANUFACTURER_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMANUFACTURER_NAME
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows. Rows marked Deleted but not yet accepted are still counted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the base row to the typed row. An index outside 0 to Count-1 throws from the Rows
        ''' collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SelectManufacturersRow
            Get
                Return CType(Me.Rows(index),SelectManufacturersRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by the OnRow overrides below, after the base events and only when something has
        ''' subscribed.
        ''' </summary>
        Public Event SelectManufacturersRowChanging As SelectManufacturersRowChangeEventHandler
        
        Public Event SelectManufacturersRowChanged As SelectManufacturersRowChangeEventHandler
        
        Public Event SelectManufacturersRowDeleting As SelectManufacturersRowChangeEventHandler
        
        Public Event SelectManufacturersRowDeleted As SelectManufacturersRowChangeEventHandler
        
        ''' <summary>
        ''' The row must have been created by this table, for example through
        ''' NewSelectManufacturersRow, and not yet added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSelectManufacturersRow(ByVal row As SelectManufacturersRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Nothing in the MAUN_ID slot lets the auto-increment value stand. With the default seed 0
        ''' and step 1, the first row gets 0 and the next gets 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSelectManufacturersRow(ByVal MANUFACTURER_NAME As String) As SelectManufacturersRow
            Dim rowSelectManufacturersRow As SelectManufacturersRow = CType(Me.NewRow,SelectManufacturersRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, MANUFACTURER_NAME}
            rowSelectManufacturersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSelectManufacturersRow)
            Return rowSelectManufacturersRow
        End Function
        
        ''' <summary>
        ''' Relies on MAUN_ID being the primary key, set by the constraint in InitClass. Returns
        ''' Nothing when no row has that ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMAUN_ID(ByVal MAUN_ID As Integer) As SelectManufacturersRow
            Return CType(Me.Rows.Find(New Object() {MAUN_ID}),SelectManufacturersRow)
        End Function
        
        ''' <summary>
        ''' Lets For Each walk the rows directly. Each item is typed as Object but is a
        ''' SelectManufacturersRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' InitVars rebinds the column fields by name, so they refer to the clone's own columns and
        ''' not this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SelectManufacturersDataTable = CType(MyBase.Clone,SelectManufacturersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes the base Clone and Copy build this typed table instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SelectManufacturersDataTable
        End Function
        
        ''' <summary>
        ''' A name that no column has leaves the field Nothing. A row property that uses that field
        ''' then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMAUN_ID = MyBase.Columns("MAUN_ID")
            Me.columnMANUFACTURER_NAME = MyBase.Columns("MANUFACTURER_NAME")
        End Sub
        
        ''' <summary>
        ''' The constraint's True argument makes MAUN_ID the primary key. That is what FindByMAUN_ID
        ''' and Rows.Find need. Because the column is ReadOnly, setting MAUN_ID on a row already in
        ''' the table raises ReadOnlyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMAUN_ID = New Global.System.Data.DataColumn("MAUN_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAUN_ID)
            Me.columnMANUFACTURER_NAME = New Global.System.Data.DataColumn("MANUFACTURER_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMANUFACTURER_NAME)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMAUN_ID}, true))
            Me.columnMAUN_ID.AutoIncrement = true
            Me.columnMAUN_ID.AllowDBNull = false
            Me.columnMAUN_ID.ReadOnly = true
            Me.columnMAUN_ID.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with defaults filled in. It joins the table only through
        ''' AddSelectManufacturersRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSelectManufacturersRow() As SelectManufacturersRow
            Return CType(Me.NewRow,SelectManufacturersRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow and the loading paths create typed rows. This is why the casts to
        ''' SelectManufacturersRow elsewhere succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SelectManufacturersRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row type to use when it needs one, such as for arrays of
        ''' rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SelectManufacturersRow)
        End Function
        
        ''' <summary>
        ''' The base handling runs first. The typed event is raised only when its hidden backing
        ''' field is set, so no argument object is built when nobody listens. The other three
        ''' overrides follow the same pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SelectManufacturersRowChangedEvent) Is Nothing) Then
                RaiseEvent SelectManufacturersRowChanged(Me, New SelectManufacturersRowChangeEvent(CType(e.Row,SelectManufacturersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SelectManufacturersRowChangingEvent) Is Nothing) Then
                RaiseEvent SelectManufacturersRowChanging(Me, New SelectManufacturersRowChangeEvent(CType(e.Row,SelectManufacturersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SelectManufacturersRowDeletedEvent) Is Nothing) Then
                RaiseEvent SelectManufacturersRowDeleted(Me, New SelectManufacturersRowChangeEvent(CType(e.Row,SelectManufacturersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SelectManufacturersRowDeletingEvent) Is Nothing) Then
                RaiseEvent SelectManufacturersRowDeleting(Me, New SelectManufacturersRowChangeEvent(CType(e.Row,SelectManufacturersRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes and accepts in one step. The row leaves the table outright instead
        ''' of staying as Deleted for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSelectManufacturersRow(ByVal row As SelectManufacturersRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table alone. Its content is any number of elements from the XML
        ''' Schema namespace followed by one from the diffgram namespace. Fixed attributes name the
        ''' dataset namespace and the table type. The dataset schema is then added to xs with the
        ''' same duplicate check as the dataset method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsGetManufacturers = New dsGetManufacturers
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SelectManufacturersDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same byte-by-byte comparison as GetTypedDataSetSchema. An identical schema already
            ' in xs returns early without adding a second copy.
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
    Public Class SelectManufacturersRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cached once at construction so each property can reach its column
        ''' fields without a cast.
        ''' </summary>
        Private tableSelectManufacturers As SelectManufacturersDataTable
        
        ''' <summary>
        ''' Me.Table is the table whose NewRowFromBuilder made this row. Only the typed table makes
        ''' these rows, so the cast holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSelectManufacturers = CType(Me.Table,SelectManufacturersDataTable)
        End Sub
        
        ''' <summary>
        ''' AllowDBNull is False, so a row in the table always has a value here and the Integer cast
        ''' does not meet DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAUN_ID() As Integer
            Get
                Return CType(Me(Me.tableSelectManufacturers.MAUN_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableSelectManufacturers.MAUN_IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull value fails the String cast and surfaces as StrongTypingException. Callers
        ''' should check IsMANUFACTURER_NAMENull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MANUFACTURER_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectManufacturers.MANUFACTURER_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MANUFACTURER_NAME' in table 'SelectManufacturers' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectManufacturers.MANUFACTURER_NAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when the name holds DBNull. That is the only case in which the MANUFACTURER_NAME
        ''' getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMANUFACTURER_NAMENull() As Boolean
            Return Me.IsNull(Me.tableSelectManufacturers.MANUFACTURER_NAMEColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, not Nothing or an empty string. Afterwards IsMANUFACTURER_NAMENull
        ''' returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMANUFACTURER_NAMENull()
            Me(Me.tableSelectManufacturers.MANUFACTURER_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SelectManufacturersRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set only by the constructor and exposed read-only, so handlers all see the same row and
        ''' action.
        ''' </summary>
        Private eventRow As SelectManufacturersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SelectManufacturersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SelectManufacturersRow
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

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsGetOrderElementsBrief"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsGetOrderElementsBrief
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed handle to the only table this set creates. InitClass, both InitVars overloads and
    ''' SchemaChanged reassign it. It is Nothing whenever no table named "GetOrderElementsBrief" is
    ''' present, for example after that table is removed from Tables.
    ''' </summary>
    Private tableGetOrderElementsBrief As GetOrderElementsBriefDataTable
    
    ''' <summary>
    ''' Backs the overridden SchemaSerializationMode property. It starts as IncludeSchema, InitClass
    ''' sets it again, and Clone copies it to the clone so both report the same mode.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit so the table and its columns are set up as
    ''' one initialization batch. The collection handlers are attached afterwards, so they only
    ''' react to later changes, which in practice means removals (see SchemaChanged).
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Serialization constructor. The base is called with False so it does not build the schema
    ''' itself; this body then takes one of two paths, binary or XML, and attaches the schema
    ''' handlers on both paths.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary path: the tables arrive with the serialized state. InitVars(False) only finds the
        ' typed table by name. The table's own serialization constructor already runs its
        ' InitVars, so the column fields are not looked up a second time here.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as text under the "XmlSchema" entry of the serialization info and is
        ' parsed from a StringReader in both branches below.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' IncludeSchema path: the schema is read into a plain DataSet, and its table is wrapped in
        ' a new typed table through the copying constructor. That constructor copies only
        ' table-level settings. The Merge with MissingSchemaAction.Add then adds the columns, and
        ' any other tables, to this instance. InitVars runs last, so the field lookups find
        ' columns that now exist.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("GetOrderElementsBrief")) Is Nothing) Then
                MyBase.Tables.Add(New GetOrderElementsBriefDataTable(ds.Tables("GetOrderElementsBrief")))
            End If
            ' Set-level settings are copied from the parsed schema before the merge, so the merged
            ' columns and constraints follow the incoming locale, case rule and EnforceConstraints
            ' value.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Any other mode reads the schema straight into this instance, without rebuilding a
            ' typed wrapper.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema is in place; doing it earlier would leave the
        ' values with no columns to land in.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached typed table rather than looking it up in Tables, so it is only as current
    ''' as the last InitVars call.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetOrderElementsBrief() As GetOrderElementsBriefDataTable
        Get
            Return Me.tableGetOrderElementsBrief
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
    ''' Shadowed only to add the Hidden designer attribute; it still returns the base collection
    ''' unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Shadowed only to add the Hidden designer attribute; it still returns the base collection
    ''' unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the typed schema when the base DataSet asks for it. It uses the same BeginInit,
    ''' InitClass, EndInit order as the public constructor but attaches no collection handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this type. InitVars then points the
    ''' clone's typed table and column fields at the clone's own tables, so they do not refer to
    ''' this instance's.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsGetOrderElementsBrief = CType(MyBase.Clone,dsGetOrderElementsBrief)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designer serialization from writing out the Tables collection; the
    ''' tables come from InitClass instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False keeps designer serialization from writing out the Relations collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads an XML payload into this set, and branches on whether the stream itself carries an
    ''' inline schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties the set first. Without it, the table built by InitClass would still be
            ' present, and adding a second table with the same name and namespace would fail.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The payload is read into a throwaway plain DataSet, and then rebuilt as a typed
            ' table and merged, exactly as in the IncludeSchema branch of the serialization
            ' constructor.
            ds.ReadXml(reader)
            If (Not (ds.Tables("GetOrderElementsBrief")) Is Nothing) Then
                MyBase.Tables.Add(New GetOrderElementsBriefDataTable(ds.Tables("GetOrderElementsBrief")))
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
            ' Without an inline schema, the data is read into the existing typed schema. InitVars
            ' then refreshes the fields in case ReadXml changed the tables.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this set's schema as an XmlSchema object by writing it to memory and parsing it
    ''' back. GetTypedDataSetSchema and GetTypedTableSchema both rely on it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound after writing, otherwise the reader would start at the end
        ' and find no schema to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Full refresh: rebinds the typed table and also its column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Finds the table by name and stores it typed. With initTable False, the table's own column
    ''' fields are left as they are.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A missing table gives Nothing. A table with this name that is not a
        ' GetOrderElementsBriefDataTable would make the CType throw InvalidCastException.
        Me.tableGetOrderElementsBrief = CType(MyBase.Tables("GetOrderElementsBrief"),GetOrderElementsBriefDataTable)
        If (initTable = true) Then
            ' The column lookup is skipped when the table is absent, so a set without the table
            ' leaves the field Nothing and raises no error.
            If (Not (Me.tableGetOrderElementsBrief) Is Nothing) Then
                Me.tableGetOrderElementsBrief.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the set-level settings and creates the single typed table. The en-GB locale is
    ''' inherited by the table, unless the table sets its own, and governs culture-sensitive
    ''' comparison and sorting there. EnforceConstraints True means constraint violations raise
    ''' errors as they happen.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsGetOrderElementsBrief"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/dsGetOrderElementsBrief.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("en-GB")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGetOrderElementsBrief = New GetOrderElementsBriefDataTable()
        MyBase.Tables.Add(Me.tableGetOrderElementsBrief)
    End Sub
    
    ''' <summary>
    ''' Returning False keeps the designer from serializing the typed table property's contents.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetOrderElementsBrief() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only Remove actions trigger a refresh, so the typed field drops to Nothing if the table goes
    ''' away. Add and Refresh actions leave the fields alone.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Supplies the XML schema type for this set. The type is a sequence holding a single wildcard
    ''' in this set's namespace, and the full set schema is registered in xs so the wildcard can be
    ''' resolved.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsGetOrderElementsBrief = New dsGetOrderElementsBrief()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If xs already holds schemas for the same target namespace, each one is written out and
        ' compared with this set's schema. An identical one means the type is returned without
        ' adding a duplicate.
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
                    ' Schemas whose written lengths differ are skipped without comparing any
                    ' bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Each pass reads one byte from each stream. The loop stops when s1 is
                        ' exhausted or a pair differs. For example, a difference at the 40th of
                        ' 100 bytes leaves Position at 40, which fails the check below.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Runs on every exit, including the early Return and any exception from writing a
                ' schema, so both memory streams are closed.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no matching schema was found. The set schema is added, and the type is
        ' returned either way.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events; the argument carries the typed row and the
    ''' DataRowAction.
    ''' </summary>
    Public Delegate Sub GetOrderElementsBriefRowChangeEventHandler(ByVal sender As Object, ByVal e As GetOrderElementsBriefRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class GetOrderElementsBriefDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The column fields are filled by InitClass when the table builds its own columns, or
        ''' looked up by name in InitVars when the columns arrive by merge, clone or
        ''' deserialization. Every typed row accessor reads through them.
        ''' </summary>
        Private columnItem_Id As Global.System.Data.DataColumn
        
        Private columnStock_Code As Global.System.Data.DataColumn
        
        Private columnDESCRIPTION As Global.System.Data.DataColumn
        
        Private columnExVatPrice As Global.System.Data.DataColumn
        
        Private columnIncVatPrice As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name is set before InitClass so the columns are created on a table already called
        ''' "GetOrderElementsBrief". The set's InitVars looks it up under that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetOrderElementsBrief"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from a parsed table but creates no columns; the callers add
        ''' those afterwards through Merge. The source table must belong to a DataSet, because its
        ''' settings are compared with that DataSet's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' set's. Otherwise they are left unset and come from whichever set this table joins.
            ' For example, a table whose locale matches its set's en-GB keeps no explicit locale
            ' of its own.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base restores the columns from the serialized state. InitVars then binds the typed
        ''' column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column accessors return the cached fields. The row class goes through them for every
        ''' read, write and null test.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Item_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItem_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stock_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExVatPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExVatPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncVatPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncVatPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in the Rows collection, whatever its state, including rows marked
        ''' Deleted that have not yet been accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast succeeds because NewRowFromBuilder makes every row of this table a
        ''' GetOrderElementsBriefRow. An index outside 0 to Count-1 throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetOrderElementsBriefRow
            Get
                Return CType(Me.Rows(index),GetOrderElementsBriefRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each of the four events is raised from the matching On override, after the base
        ''' handling, with the row already cast to the typed row.
        ''' </summary>
        Public Event GetOrderElementsBriefRowChanging As GetOrderElementsBriefRowChangeEventHandler
        
        Public Event GetOrderElementsBriefRowChanged As GetOrderElementsBriefRowChangeEventHandler
        
        Public Event GetOrderElementsBriefRowDeleting As GetOrderElementsBriefRowChangeEventHandler
        
        Public Event GetOrderElementsBriefRowDeleted As GetOrderElementsBriefRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by NewGetOrderElementsBriefRow. A row that already belongs to a table
        ''' is rejected by Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetOrderElementsBriefRow(ByVal row As GetOrderElementsBriefRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. Item_Id is not a parameter, so its slot is
        ''' left as Nothing and the auto-increment supplies the value. For example, with the default
        ''' seed 0 and step 1, the first two rows added to a new table get Item_Id 0 and 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetOrderElementsBriefRow(ByVal Stock_Code As Integer, ByVal DESCRIPTION As String, ByVal ExVatPrice As Decimal, ByVal IncVatPrice As Single, ByVal Comments As String, ByVal Quantity As Single) As GetOrderElementsBriefRow
            Dim rowGetOrderElementsBriefRow As GetOrderElementsBriefRow = CType(Me.NewRow,GetOrderElementsBriefRow)
            ' A VB bound of 6 gives seven slots, 0 to 6. They must follow the column order set in
            ' InitClass, since ItemArray assigns values by position.
            Dim columnValuesArray(6) As Object
            columnValuesArray(0) = Nothing
            columnValuesArray(1) = Stock_Code
            columnValuesArray(2) = DESCRIPTION
            columnValuesArray(3) = ExVatPrice
            columnValuesArray(4) = IncVatPrice
            columnValuesArray(5) = Comments
            columnValuesArray(6) = Quantity
            rowGetOrderElementsBriefRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetOrderElementsBriefRow)
            Return rowGetOrderElementsBriefRow
        End Function
        
        ''' <summary>
        ''' Enumerates the Rows collection, so For Each over the table yields the row objects, which
        ''' can be cast to GetOrderElementsBriefRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' As with the set's Clone, InitVars rebinds the column fields to the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetOrderElementsBriefDataTable = CType(MyBase.Clone,GetOrderElementsBriefDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations that create a new table of the same kind, such as Clone, produce a
        ''' GetOrderElementsBriefDataTable rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetOrderElementsBriefDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every column field by name. A column missing from the table leaves its field
        ''' Nothing, and the row accessor for that column then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnItem_Id = MyBase.Columns("Item_Id")
            Me.columnStock_Code = MyBase.Columns("Stock_Code")
            Me.columnDESCRIPTION = MyBase.Columns("DESCRIPTION")
            Me.columnExVatPrice = MyBase.Columns("ExVatPrice")
            Me.columnIncVatPrice = MyBase.Columns("IncVatPrice")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnQuantity = MyBase.Columns("Quantity")
        End Sub
        
        ''' <summary>
        ''' Creates the seven columns in the order that AddGetOrderElementsBriefRow relies on, then
        ''' applies the column settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnItem_Id = New Global.System.Data.DataColumn("Item_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItem_Id)
            Me.columnStock_Code = New Global.System.Data.DataColumn("Stock_Code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Code)
            Me.columnDESCRIPTION = New Global.System.Data.DataColumn("DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPTION)
            Me.columnExVatPrice = New Global.System.Data.DataColumn("ExVatPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExVatPrice)
            Me.columnIncVatPrice = New Global.System.Data.DataColumn("IncVatPrice", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncVatPrice)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            ' Item_Id is generated, non-nullable and read-only, so callers do not supply it.
            ' ExVatPrice and IncVatPrice are also marked read-only.
            Me.columnItem_Id.AutoIncrement = true
            Me.columnItem_Id.AllowDBNull = false
            Me.columnItem_Id.ReadOnly = true
            Me.columnExVatPrice.ReadOnly = true
            Me.columnIncVatPrice.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row that follows this table's schema. It joins the table only
        ''' when passed to AddGetOrderElementsBriefRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGetOrderElementsBriefRow() As GetOrderElementsBriefRow
            Return CType(Me.NewRow,GetOrderElementsBriefRow)
        End Function
        
        ''' <summary>
        ''' Called by the base for every new row, whether from NewRow, a load or a merge. This is
        ''' what lets the typed casts elsewhere succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetOrderElementsBriefRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row class this table uses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetOrderElementsBriefRow)
        End Function
        
        ''' <summary>
        ''' The base handling runs first, then the typed event fires with the same action. Typed
        ''' handlers therefore see the change after any plain RowChanged handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GetOrderElementsBriefRowChanged(Me, New GetOrderElementsBriefRowChangeEvent(CType(e.Row,GetOrderElementsBriefRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same ordering as OnRowChanged, for the Changing notification raised before a change is
        ''' applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GetOrderElementsBriefRowChanging(Me, New GetOrderElementsBriefRowChangeEvent(CType(e.Row,GetOrderElementsBriefRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same ordering as OnRowChanged, for the Deleted notification.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GetOrderElementsBriefRowDeleted(Me, New GetOrderElementsBriefRowChangeEvent(CType(e.Row,GetOrderElementsBriefRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same ordering as OnRowChanged, for the Deleting notification.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GetOrderElementsBriefRowDeleting(Me, New GetOrderElementsBriefRowChangeEvent(CType(e.Row,GetOrderElementsBriefRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright rather than leaving it marked
        ''' Deleted, so it no longer appears as a pending delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGetOrderElementsBriefRow(ByVal row As GetOrderElementsBriefRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table: a sequence of two wildcards plus two fixed
        ''' attributes. As in GetTypedDataSetSchema, the whole set schema is registered in xs unless
        ''' an identical one is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsGetOrderElementsBrief = New dsGetOrderElementsBrief()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero or more elements from the XML Schema namespace and
            ' validates them laxly, which makes room for an inline schema.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires one element from the diffgram namespace, again
            ' validated laxly.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed attributes record the set's namespace and the typed table class name.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "GetOrderElementsBriefDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same byte-by-byte duplicate check and cleanup as in GetTypedDataSetSchema.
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
    Public Class GetOrderElementsBriefRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owner table, cached once when the row is built. All accessors reach their columns
        ''' through it.
        ''' </summary>
        Private tableGetOrderElementsBrief As GetOrderElementsBriefDataTable
        
        ''' <summary>
        ''' Only NewRowFromBuilder creates these rows, and at that point the base has already
        ''' attached Me.Table to this table type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetOrderElementsBrief = CType(Me.Table,GetOrderElementsBriefDataTable)
        End Sub
        
        ''' <summary>
        ''' There is no DBNull guard here because InitClass makes Item_Id non-nullable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Item_Id() As Integer
            Get
                Return CType(Me(Me.tableGetOrderElementsBrief.Item_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableGetOrderElementsBrief.Item_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a DBNull makes the CType throw InvalidCastException, which is re-raised as
        ''' StrongTypingException naming the column. Callers should check IsStock_CodeNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stock_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetOrderElementsBrief.Stock_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Code' in table 'GetOrderElementsBrief' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetOrderElementsBrief.Stock_CodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only DBNull fails here; an empty string comes back as it is. Use IsDESCRIPTIONNull to
        ''' tell the cases apart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetOrderElementsBrief.DESCRIPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRIPTION' in table 'GetOrderElementsBrief' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetOrderElementsBrief.DESCRIPTIONColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same DBNull check and rethrow as Stock_Code. IsExVatPriceNull tests for null
        ''' first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExVatPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetOrderElementsBrief.ExVatPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExVatPrice' in table 'GetOrderElementsBrief' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetOrderElementsBrief.ExVatPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same DBNull check and rethrow as Stock_Code. IsIncVatPriceNull tests for null
        ''' first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncVatPrice() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGetOrderElementsBrief.IncVatPriceColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncVatPrice' in table 'GetOrderElementsBrief' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetOrderElementsBrief.IncVatPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same DBNull check and rethrow as Stock_Code. IsCommentsNull tests for null
        ''' first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetOrderElementsBrief.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'GetOrderElementsBrief' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetOrderElementsBrief.CommentsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same DBNull check and rethrow as Stock_Code. IsQuantityNull tests for null
        ''' first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGetOrderElementsBrief.QuantityColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'GetOrderElementsBrief' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetOrderElementsBrief.QuantityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Lets callers avoid the StrongTypingException thrown by the Stock_Code getter on a null
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStock_CodeNull() As Boolean
            Return Me.IsNull(Me.tableGetOrderElementsBrief.Stock_CodeColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull.Value. After this call, reading Stock_Code throws until a real value is
        ''' assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStock_CodeNull()
            Me(Me.tableGetOrderElementsBrief.Stock_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers avoid the StrongTypingException thrown by the DESCRIPTION getter on a null
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tableGetOrderElementsBrief.DESCRIPTIONColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull.Value, which is distinct from an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPTIONNull()
            Me(Me.tableGetOrderElementsBrief.DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers avoid the StrongTypingException thrown by the ExVatPrice getter on a null
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExVatPriceNull() As Boolean
            Return Me.IsNull(Me.tableGetOrderElementsBrief.ExVatPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExVatPriceNull()
            Me(Me.tableGetOrderElementsBrief.ExVatPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers avoid the StrongTypingException thrown by the IncVatPrice getter on a null
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncVatPriceNull() As Boolean
            Return Me.IsNull(Me.tableGetOrderElementsBrief.IncVatPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncVatPriceNull()
            Me(Me.tableGetOrderElementsBrief.IncVatPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers avoid the StrongTypingException thrown by the Comments getter on a null
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommentsNull() As Boolean
            Return Me.IsNull(Me.tableGetOrderElementsBrief.CommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommentsNull()
            Me(Me.tableGetOrderElementsBrief.CommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers avoid the StrongTypingException thrown by the Quantity getter on a null
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableGetOrderElementsBrief.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantityNull()
            Me(Me.tableGetOrderElementsBrief.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GetOrderElementsBriefRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event is about, already cast to the typed row by the table's On overrides.
        ''' </summary>
        Private eventRow As GetOrderElementsBriefRow
        
        ''' <summary>
        ''' The base DataRowAction passed through unchanged, for example Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values as given. The table's On overrides are the only callers here, and
        ''' they pass the row and action from the base event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetOrderElementsBriefRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetOrderElementsBriefRow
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

' Holds stock item records in memory as a typed DataSet with one table, ITEMS, whose rows expose
' each column as a typed property, and adds shared helpers that send one row to the database or
' fill a tax table through table adapters. dsItem builds its schema in InitClass, and each path
' that rebuilds its tables (deserialization, XML reading, cloning, or removing a table) ends by
' refreshing the cached tableITEMS field through InitVars. ITEMSDataTable creates the 25 typed
' columns, the StockId primary key and the row factory, and re-raises base row events as typed
' events carrying ITEMSRowChangeEvent. ITEMSRow reads and writes through column references cached
' by its table and turns failed casts into StrongTypingException. UpdateItems and InsertItems read
' a row's typed properties and pass them to the adapter in the adapter's own parameter order.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient

''''<summary>
''''Represents a strongly typed in-memory cache of data.
''''</summary>
<Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("dsItem"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dsItem
    Inherits DataSet
    
    ''' <summary>
    ''' Cached reference to the ITEMS table, returned by the ITEMS property. InitClass sets it and
    ''' InitVars refreshes it from the Tables collection, leaving Nothing when no table named ITEMS
    ''' is present.
    ''' </summary>
    Private tableITEMS As ITEMSDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts at
    ''' IncludeSchema, and Clone copies it onto the new set by hand because the value lives in this
    ''' field.
    ''' </summary>
    Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the table, its columns and its constraint are
        ' added as one initialization step.
        Me.BeginInit
        Me.InitClass
        ' Handlers are attached only after InitClass, so the initial table add runs without them.
        ' SchemaChanged reacts to removals alone, re-running InitVars so tableITEMS does not keep
        ' pointing at a table that was taken out of the collection.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' Passing False keeps the base from building the schema itself; this constructor then
        ' decides whether the data arrived in binary form or as XML and rebuilds the schema to
        ' match.
        MyBase.New(info, context, false)
        ' In binary form the base has already restored the tables, and the ITEMS table's own
        ' serialization constructor binds its column fields. InitVars(False) therefore only
        ' refreshes tableITEMS, and the method returns early once the handlers are attached.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The XML path reads the schema text stored under the XmlSchema key; the next step depends
        ' on whether that text was written with the full schema included.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' With IncludeSchema the schema is read into a scratch DataSet first, so its ITEMS
            ' table can be wrapped in a typed ITEMSDataTable before anything is merged into this
            ' instance.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' When the serialized schema has no ITEMS table, nothing is wrapped here, and the
            ' later InitVars leaves tableITEMS set to Nothing.
            If (Not (ds.Tables("ITEMS")) Is Nothing) Then
                ' The copy constructor carries over only table-level settings. The new typed table
                ' has no columns until the Merge below adds them.
                MyBase.Tables.Add(New ITEMSDataTable(ds.Tables("ITEMS")))
            End If
            ' Copies the dataset-level name, prefix, namespace, locale and case and constraint
            ' rules from the scratch set, so this instance matches what was serialized rather than
            ' keeping the values InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied before Merge, so a set serialized with constraints
            ' switched off is merged without constraint checks.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add creates every column
            ' and constraint that the scratch set has and the wrapped table lacks.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' InitVars runs only after Merge has added the columns. Called earlier, it would bind
            ' every column field to Nothing, because the wrapped table is still empty at that
            ' point.
            Me.InitVars
        Else
            ' Without an embedded schema, the schema text is read straight into this instance.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Loads the row data now that a schema is in place, whichever branch built it.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, so loading the schema and the data runs without triggering
        ' InitVars.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ITEMS() As ITEMSDataTable
        Get
            ' Returns the cached field rather than looking the table up, so the value is only as
            ' current as the last InitClass or InitVars call.
            Return Me.tableITEMS
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As DataSet
        ' The base Clone copies the schema into a new dsItem. InitVars then points the clone's
        ' tableITEMS and column fields at the clone's own objects instead of leaving them unset.
        Dim cln As dsItem = CType(MyBase.Clone,dsItem)
        cln.InitVars
        ' SchemaSerializationMode has to be copied by hand because it is held in a field of this
        ' class, not in state the base Clone copies.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' With an embedded schema, Reset clears the tables and settings InitClass created, so
            ' the incoming schema replaces them instead of being merged on top of them.
            Me.Reset
            Dim ds As DataSet = New DataSet()
            ' ReadXml on the scratch set reads both schema and rows. The ITEMS table is then
            ' wrapped and merged exactly as in the serialization constructor, so the two reading
            ' paths stay consistent.
            ds.ReadXml(reader)
            If (Not (ds.Tables("ITEMS")) Is Nothing) Then
                MyBase.Tables.Add(New ITEMSDataTable(ds.Tables("ITEMS")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add brings the columns and rows from the scratch set into the
            ' wrapped typed table. InitVars must follow so the column fields are bound to those
            ' columns.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an embedded schema, the rows are read against the schema this instance
            ' already holds, and InitVars then rebinds the cached fields.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        ' A Nothing encoding makes XmlTextWriter write UTF-8.
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream; otherwise the reader would start at the end and find no schema to
        ' read.
        stream.Position = 0
        ' Passing Nothing as the validation handler makes schema errors surface as exceptions
        ' instead of being collected.
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Full rebind, used after merges, XML reads, clones and removals: refreshes tableITEMS and
    ''' then the table's own column fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Under Option Strict Off, CType throws InvalidCastException if a table named ITEMS is not
        ' an ITEMSDataTable. A missing table yields Nothing.
        Me.tableITEMS = CType(MyBase.Tables("ITEMS"),ITEMSDataTable)
        ' initTable False skips column binding for callers whose table already bound its own
        ' columns, as on the binary deserialization path.
        If (initTable = true) Then
            ' The Nothing check keeps a set without an ITEMS table from failing here.
            If (Not (Me.tableITEMS) Is Nothing) Then
                Me.tableITEMS.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsItem"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/dsItem.xsd"
        Me.Locale = New System.Globalization.CultureInfo("en-GB")
        ' With EnforceConstraints True, the unique StockId constraint applies as rows are added or
        ' edited, so a duplicate key is rejected at once.
        Me.EnforceConstraints = true
        ' Sets the property, not the field. A set rebuilt by InitializeDerivedDataSet also ends in
        ' IncludeSchema.
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        ' Creates the typed table with its full schema, stores it in the cache field, and then
        ' adds it to the collection.
        Me.tableITEMS = New ITEMSDataTable()
        MyBase.Tables.Add(Me.tableITEMS)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeITEMS() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only Remove triggers a refresh. After ITEMS is removed, InitVars sets tableITEMS to
        ' Nothing. Adds and refreshes leave the cached field unchanged, so a table added later
        ' under the ITEMS name is not picked up here.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies both the namespace and the schema through
        ' GetSchemaSerializable.
        Dim ds As dsItem = New dsItem()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The new schema is written to s1 once. Each schema already registered under the same
        ' target namespace is then written to s2 and compared with s1, first by length and then
        ' byte by byte.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 so bytes from the previous candidate schema do not
                    ' count toward the next one's length.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Different lengths skip the byte loop. For example, a 1,840-byte candidate
                    ' against a 1,902-byte s1 moves straight on to the next schema.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Each pass reads one byte from each stream. The loop stops at the end of
                        ' s1 or when the pair read in that pass differs, and its body is empty
                        ' because the reads in the condition do the work.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match, and the type is returned
                        ' without adding a second copy of the schema to xs.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams on every exit, including the early Return
                ' inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Runs when no registered schema passed the comparison, or when none existed under that
        ' namespace. The schema is added before the type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Fills the GetVatRatesFormatted table of the given Tax set through its table adapter, using a
    ''' new connection built from Globals.GetConnString. ds is passed ByRef, but only its table is
    ''' filled; the reference itself is never replaced.
    ''' </summary>
    Public Shared Sub GetVatRateFormattedTable(ByRef ds As Tax)

        Dim con As SqlConnection = New SqlConnection(Globals.GetConnString)
        Try
            Dim ta As TaxTableAdapters.GetVatRatesFormattedTableAdapter = New TaxTableAdapters.GetVatRatesFormattedTableAdapter()
            ' The adapter is handed this connection, so the connection string from
            ' Globals.GetConnString decides which database is read.
            ta.Connection = con
            ta.Fill(ds.GetVatRatesFormatted)

        Catch ex As Exception
            ' The caught exception goes back to the caller as the same object, and the Finally
            ' block still closes the connection.
            Throw ex
        Finally
            ' Close runs whether Fill succeeds or throws; closing a SqlConnection that is not open
            ' does nothing.
            con.Close()
        End Try
    End Sub




    ''' <summary>
    ''' Sends one row's values to the adapter's UpdateItem command, with StockId leading. Every
    ''' value is read through the typed getters, so a DBNull in DESCRIPTION, COST_PRICE or any other
    ''' getter wrapped in Try throws StrongTypingException before the adapter is reached. A DBNull
    ''' StockCode is passed as Nothing instead.
    ''' </summary>
    Public Shared Sub UpdateItems(ByVal dr As ITEMSRow)
        ' Each call opens its own connection object and closes it in Finally, so no connection is
        ' shared between calls.
        Dim con As SqlConnection = New SqlConnection(Globals.GetConnString)
        Try
            Dim ta As dsItemTableAdapters.ITEMSTableAdapter = New dsItemTableAdapters.ITEMSTableAdapter()
            ta.Connection = con
            ' The argument order must match UpdateItem's parameter list, not the table's column
            ' order; here VendorId follows COST_PRICE. There are 23 values, and MARKUP and
            ' Vendor_Name are not sent.
            ta.UpdateItem(dr.StockId, _
                          dr.StockCode, _
                          dr.DESCRIPTION, _
                          dr.TYPE_ID, _
                          dr.MAUN_ID, _
                          dr.MANU_STOCK_CODE, _
                          dr.COST_PRICE, _
                          dr.VendorId, _
                          dr.COMMENTS, _
                          dr.STOCK_LEVEL, _
                          dr.DISCONTINUED, _
                          dr.MIN_STOCK_LEVEL, _
                          dr.WEB_INFO, _
                          dr.SUB_TYPE_ID, _
                          dr.PRICE_CHANGE_DATE, _
                          dr.VENDOR_STOCK_CODE, _
                          dr.EAN_CODE, _
                          dr.WEB_INFO_PIC_CHANGED, _
                          dr.ORDER_AMOUNT, _
                          dr.ReorderWhenLow, _
                          dr.Retail_Margin, _
                          dr.Trade_Margin, _
                           dr.TaxId _
                           )
        Catch ex As Exception
            Throw ex
        Finally
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Inserts a stock record through InsertStockItem with the same values as UpdateItems except
    ''' StockId, so a locally assigned negative key never reaches the database. The row is only
    ''' read, and its StockId is not changed by this method.
    ''' </summary>
    Public Shared Sub InsertItems(ByVal dr As ITEMSRow)
        Dim con As SqlConnection = New SqlConnection(Globals.GetConnString)
        Try
            Dim ta As dsItemTableAdapters.ITEMSTableAdapter = New dsItemTableAdapters.ITEMSTableAdapter()
            ta.Connection = con
            ' Same order as UpdateItems without the leading StockId: 22 values, with VendorId
            ' again placed after COST_PRICE.
            Dim id As String = ta.InsertStockItem(dr.StockCode, _
                          dr.DESCRIPTION, _
                          dr.TYPE_ID, _
                          dr.MAUN_ID, _
                          dr.MANU_STOCK_CODE, _
                          dr.COST_PRICE, _
                          dr.VendorId, _
                          dr.COMMENTS, _
                          dr.STOCK_LEVEL, _
                          dr.DISCONTINUED, _
                          dr.MIN_STOCK_LEVEL, _
                          dr.WEB_INFO, _
                          dr.SUB_TYPE_ID, _
                          dr.PRICE_CHANGE_DATE, _
                          dr.VENDOR_STOCK_CODE, _
                          dr.EAN_CODE, _
                          dr.WEB_INFO_PIC_CHANGED, _
                          dr.ORDER_AMOUNT, _
                          dr.ReorderWhenLow, _
                          dr.Retail_Margin, _
                          dr.Trade_Margin, _
                           dr.TaxId _
                           )
        Catch ex As Exception
            Throw ex
        Finally
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Typed table for stock item records. Its XmlSchemaProvider attribute routes XML schema
    ''' requests to GetTypedTableSchema, and it implements IEnumerable over its rows so For Each
    ''' works on the table directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ITEMSDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field is set by InitClass or InitVars. The Column properties and the
        ''' ITEMSRow accessors use these fields instead of looking a column up by name on every
        ''' access.
        ''' </summary>
        Private columnStockId As System.Data.DataColumn
        
        Private columnStockCode As System.Data.DataColumn
        
        Private columnDESCRIPTION As System.Data.DataColumn
        
        Private columnTYPE_ID As System.Data.DataColumn
        
        Private columnMAUN_ID As System.Data.DataColumn
        
        Private columnMANU_STOCK_CODE As System.Data.DataColumn
        
        Private columnCOST_PRICE As System.Data.DataColumn
        
        Private columnMARKUP As System.Data.DataColumn
        
        Private columnCOMMENTS As System.Data.DataColumn
        
        Private columnSTOCK_LEVEL As System.Data.DataColumn
        
        Private columnDISCONTINUED As System.Data.DataColumn
        
        Private columnMIN_STOCK_LEVEL As System.Data.DataColumn
        
        Private columnWEB_INFO As System.Data.DataColumn
        
        Private columnSUB_TYPE_ID As System.Data.DataColumn
        
        Private columnPRICE_CHANGE_DATE As System.Data.DataColumn
        
        Private columnVENDOR_STOCK_CODE As System.Data.DataColumn
        
        Private columnEAN_CODE As System.Data.DataColumn
        
        Private columnWEB_INFO_PIC_CHANGED As System.Data.DataColumn
        
        Private columnORDER_AMOUNT As System.Data.DataColumn
        
        Private columnReorderWhenLow As System.Data.DataColumn

        ''' <summary>
        ''' VendorId is sent by UpdateItems and InsertItems, while the Vendor_Name column is filled
        ''' by AddITEMSRow but sent by neither of them.
        ''' </summary>
        Private columnVendorId As System.Data.DataColumn
        Private columnVendor_Name As System.Data.DataColumn
        Private columnRetail_Margin As System.Data.DataColumn
        Private columnTrade_Margin As System.Data.DataColumn
        Private columnTaxId As System.Data.DataColumn

        ''' <summary>
        ''' Builds the full schema. TableName is set before InitClass, so the columns are created on
        ''' a table already named ITEMS, the name dsItem.InitVars looks up.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ITEMS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a table read into an untyped DataSet. CaseSensitive, Locale and Namespace are
        ''' copied only where the source table differs from its DataSet, so settings the table
        ''' inherits stay inherited. No columns are copied; the caller's Merge adds them. The source
        ''' table must belong to a DataSet, or table.DataSet is Nothing and the comparisons fail.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names rather than as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whatever their values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base restores columns and rows from the serialized data, and InitVars then binds the
        ''' column fields by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the cached field. The field is Nothing if InitVars ran on a
        ''' table that lacks that column name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property StockIdColumn() As System.Data.DataColumn
            Get
                Return Me.columnStockId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property StockCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DESCRIPTIONColumn() As System.Data.DataColumn
            Get
                Return Me.columnDESCRIPTION
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TYPE_IDColumn() As System.Data.DataColumn
            Get
                Return Me.columnTYPE_ID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MAUN_IDColumn() As System.Data.DataColumn
            Get
                Return Me.columnMAUN_ID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MANU_STOCK_CODEColumn() As System.Data.DataColumn
            Get
                Return Me.columnMANU_STOCK_CODE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property COST_PRICEColumn() As System.Data.DataColumn
            Get
                Return Me.columnCOST_PRICE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MARKUPColumn() As System.Data.DataColumn
            Get
                Return Me.columnMARKUP
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property COMMENTSColumn() As System.Data.DataColumn
            Get
                Return Me.columnCOMMENTS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property STOCK_LEVELColumn() As System.Data.DataColumn
            Get
                Return Me.columnSTOCK_LEVEL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DISCONTINUEDColumn() As System.Data.DataColumn
            Get
                Return Me.columnDISCONTINUED
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MIN_STOCK_LEVELColumn() As System.Data.DataColumn
            Get
                Return Me.columnMIN_STOCK_LEVEL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property WEB_INFOColumn() As System.Data.DataColumn
            Get
                Return Me.columnWEB_INFO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SUB_TYPE_IDColumn() As System.Data.DataColumn
            Get
                Return Me.columnSUB_TYPE_ID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PRICE_CHANGE_DATEColumn() As System.Data.DataColumn
            Get
                Return Me.columnPRICE_CHANGE_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VENDOR_STOCK_CODEColumn() As System.Data.DataColumn
            Get
                Return Me.columnVENDOR_STOCK_CODE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EAN_CODEColumn() As System.Data.DataColumn
            Get
                Return Me.columnEAN_CODE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property WEB_INFO_PIC_CHANGEDColumn() As System.Data.DataColumn
            Get
                Return Me.columnWEB_INFO_PIC_CHANGED
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ORDER_AMOUNTColumn() As System.Data.DataColumn
            Get
                Return Me.columnORDER_AMOUNT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ReorderWhenLowColumn() As System.Data.DataColumn
            Get
                Return Me.columnReorderWhenLow
            End Get
        End Property
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VendorIdColumn() As System.Data.DataColumn
            Get
                Return Me.columnVendorId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Vendor_NameColumn() As System.Data.DataColumn
            Get
                Return Me.columnVendor_Name
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Retail_MarginColumn() As System.Data.DataColumn
            Get
                Return Me.columnRetail_Margin
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Trade_MarginColumn() As System.Data.DataColumn
            Get
                Return Me.columnTrade_Margin
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TaxIdColumn() As System.Data.DataColumn
            Get
                Return Me.columnTaxId
            End Get
        End Property

        ''' <summary>
        ''' Count of the Rows collection, which still includes rows marked Deleted until their
        ''' changes are accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts the result. An index outside 0 to Count minus 1
        ''' throws from the collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ITEMSRow
            Get
                Return CType(Me.Rows(index),ITEMSRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the On... overrides after the base notification, and
        ''' each carries the row already cast to ITEMSRow.
        ''' </summary>
        Public Event ITEMSRowChanging As ITEMSRowChangeEventHandler
        
        Public Event ITEMSRowChanged As ITEMSRowChangeEventHandler
        
        Public Event ITEMSRowDeleting As ITEMSRowChangeEventHandler
        
        Public Event ITEMSRowDeleted As ITEMSRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewITEMSRow on this table, because Rows.Add rejects a row that
        ''' belongs to another table. ReorderWhenLow must be set first, since that column refuses
        ''' DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddITEMSRow(ByVal row As ITEMSRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and appends a row in one call, and returns it so the caller can read the
        ''' StockId it was given.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddITEMSRow(ByVal StockCode As String, ByVal DESCRIPTION As String, _
                                              ByVal TYPE_ID As Integer, ByVal MAUN_ID As Integer, _
                                              ByVal MANU_STOCK_CODE As String, ByVal COST_PRICE As Decimal, _
                                              ByVal MARKUP As Integer, ByVal COMMENTS As String, _
                                              ByVal STOCK_LEVEL As Integer, ByVal DISCONTINUED As Boolean, _
                                              ByVal MIN_STOCK_LEVEL As Integer, ByVal WEB_INFO As Boolean, _
                                              ByVal SUB_TYPE_ID As Integer, ByVal PRICE_CHANGE_DATE As Date, _
                                              ByVal VENDOR_STOCK_CODE As String, ByVal EAN_CODE As String, _
                                              ByVal WEB_INFO_PIC_CHANGED As Boolean, ByVal ORDER_AMOUNT As Integer, _
                                              ByVal ReorderWhenLow As Boolean, ByVal VendorId As Integer, _
                                              ByVal Vendor_Name As String, ByVal Retail_Margin As Double, _
                                              ByVal Trade_Margin As Double, ByVal TaxId As Integer _
                                              ) As ITEMSRow
            Dim rowITEMSRow As ITEMSRow = CType(Me.NewRow,ITEMSRow)
            ' Values must follow the column order built in InitClass, with 25 entries. The leading
            ' Nothing leaves StockId to its auto-increment, so on a new table the first row gets
            ' -1 and the next -2.
            Dim columnValuesArray() As Object = New Object() {Nothing, _
                    StockCode, _
                    DESCRIPTION, _
                    TYPE_ID, _
                    MAUN_ID, _
                    MANU_STOCK_CODE, _
                    COST_PRICE, _
                    MARKUP, _
                    COMMENTS, _
                    STOCK_LEVEL, _
                    DISCONTINUED, _
                    MIN_STOCK_LEVEL, _
                    WEB_INFO, _
                    SUB_TYPE_ID, _
                    PRICE_CHANGE_DATE, _
                    VENDOR_STOCK_CODE, _
                    EAN_CODE, _
                    WEB_INFO_PIC_CHANGED, _
                    ORDER_AMOUNT, _
                    ReorderWhenLow, _
                    VendorId, _
                    Vendor_Name, _
                    Retail_Margin, _
                    Trade_Margin, _
                    TaxId _
                   }
            ' Assigning ItemArray checks each value against its column. A 300-character
            ' DESCRIPTION, for example, fails here, before the row is added.
            rowITEMSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowITEMSRow)
            Return rowITEMSRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByStockId(ByVal StockId As Integer) As ITEMSRow
            ' Searches the primary key defined by Constraint1 and returns Nothing when no row has
            ' the key. Locally added rows are found by their negative keys.
            Return CType(Me.Rows.Find(New Object() {StockId}),ITEMSRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields the rows typed as Object, so callers cast each one to ITEMSRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            ' The base clone is created through CreateInstance, so it is an ITEMSDataTable.
            ' InitVars then binds its column fields to the clone's own columns.
            Dim cln As ITEMSDataTable = CType(MyBase.Clone,ITEMSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets the base class make new instances of this exact table type, as Clone relies on.
            Return New ITEMSDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnStockId = MyBase.Columns("StockId")
            Me.columnStockCode = MyBase.Columns("StockCode")
            Me.columnDESCRIPTION = MyBase.Columns("DESCRIPTION")
            Me.columnTYPE_ID = MyBase.Columns("TYPE_ID")
            Me.columnMAUN_ID = MyBase.Columns("MAUN_ID")
            Me.columnMANU_STOCK_CODE = MyBase.Columns("MANU_STOCK_CODE")
            Me.columnCOST_PRICE = MyBase.Columns("COST_PRICE")
            Me.columnMARKUP = MyBase.Columns("MARKUP")
            Me.columnCOMMENTS = MyBase.Columns("COMMENTS")
            Me.columnSTOCK_LEVEL = MyBase.Columns("STOCK_LEVEL")
            Me.columnDISCONTINUED = MyBase.Columns("DISCONTINUED")
            Me.columnMIN_STOCK_LEVEL = MyBase.Columns("MIN_STOCK_LEVEL")
            Me.columnWEB_INFO = MyBase.Columns("WEB_INFO")
            Me.columnSUB_TYPE_ID = MyBase.Columns("SUB_TYPE_ID")
            Me.columnPRICE_CHANGE_DATE = MyBase.Columns("PRICE_CHANGE_DATE")
            Me.columnVENDOR_STOCK_CODE = MyBase.Columns("VENDOR_STOCK_CODE")
            Me.columnEAN_CODE = MyBase.Columns("EAN_CODE")
            Me.columnWEB_INFO_PIC_CHANGED = MyBase.Columns("WEB_INFO_PIC_CHANGED")
            Me.columnORDER_AMOUNT = MyBase.Columns("ORDER_AMOUNT")
            Me.columnReorderWhenLow = MyBase.Columns("ReorderWhenLow")
            Me.columnVendorId = MyBase.Columns("VendorId")
            Me.columnVendor_Name = MyBase.Columns("Vendor_Name")
            Me.columnRetail_Margin = MyBase.Columns("Retail_Margin")
            Me.columnTrade_Margin = MyBase.Columns("Trade_Margin")
            Me.columnTaxId = MyBase.Columns("TaxId")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' MappingType.Element writes each column as a child element in XML output, not as an
            ' attribute.
            Me.columnStockId = New System.Data.DataColumn("StockId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockId)
            Me.columnStockCode = New System.Data.DataColumn("StockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCode)
            Me.columnDESCRIPTION = New System.Data.DataColumn("DESCRIPTION", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPTION)
            Me.columnTYPE_ID = New System.Data.DataColumn("TYPE_ID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPE_ID)
            Me.columnMAUN_ID = New System.Data.DataColumn("MAUN_ID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAUN_ID)
            Me.columnMANU_STOCK_CODE = New System.Data.DataColumn("MANU_STOCK_CODE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMANU_STOCK_CODE)
            Me.columnCOST_PRICE = New System.Data.DataColumn("COST_PRICE", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST_PRICE)
            Me.columnMARKUP = New System.Data.DataColumn("MARKUP", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARKUP)
            Me.columnCOMMENTS = New System.Data.DataColumn("COMMENTS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENTS)
            Me.columnSTOCK_LEVEL = New System.Data.DataColumn("STOCK_LEVEL", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTOCK_LEVEL)
            Me.columnDISCONTINUED = New System.Data.DataColumn("DISCONTINUED", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCONTINUED)
            Me.columnMIN_STOCK_LEVEL = New System.Data.DataColumn("MIN_STOCK_LEVEL", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIN_STOCK_LEVEL)
            Me.columnWEB_INFO = New System.Data.DataColumn("WEB_INFO", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_INFO)
            Me.columnSUB_TYPE_ID = New System.Data.DataColumn("SUB_TYPE_ID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUB_TYPE_ID)
            Me.columnPRICE_CHANGE_DATE = New System.Data.DataColumn("PRICE_CHANGE_DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_CHANGE_DATE)
            Me.columnVENDOR_STOCK_CODE = New System.Data.DataColumn("VENDOR_STOCK_CODE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDOR_STOCK_CODE)
            Me.columnEAN_CODE = New System.Data.DataColumn("EAN_CODE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEAN_CODE)
            Me.columnWEB_INFO_PIC_CHANGED = New System.Data.DataColumn("WEB_INFO_PIC_CHANGED", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_INFO_PIC_CHANGED)
            Me.columnORDER_AMOUNT = New System.Data.DataColumn("ORDER_AMOUNT", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORDER_AMOUNT)
            Me.columnReorderWhenLow = New System.Data.DataColumn("ReorderWhenLow", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReorderWhenLow)
            Me.columnVendorId = New System.Data.DataColumn("VendorId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorId)
            Me.columnVendor_Name = New System.Data.DataColumn("Vendor_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendor_Name)
            Me.columnRetail_Margin = New System.Data.DataColumn("Retail_Margin", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetail_Margin)
            Me.columnTrade_Margin = New System.Data.DataColumn("Trade_Margin", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrade_Margin)
            Me.columnTaxId = New System.Data.DataColumn("TaxId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxId)
            ' The final True makes Constraint1 the primary key as well as a unique constraint,
            ' which FindByStockId and Rows.Find depend on.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnStockId}, True))
            ' StockId starts at -1 and steps by -1, so locally created rows get -1, -2, -3 in
            ' turn, which cannot clash with loaded keys that are zero or above.
            Me.columnStockId.AutoIncrement = True
            Me.columnStockId.AutoIncrementSeed = -1
            Me.columnStockId.AutoIncrementStep = -1
            ' The key column refuses DBNull and is read-only, so changing StockId on a row already
            ' in the table raises ReadOnlyException.
            Me.columnStockId.AllowDBNull = false
            Me.columnStockId.ReadOnly = true
            Me.columnStockId.Unique = true
            ' MaxLength caps string values: DESCRIPTION and COMMENTS at 255 characters, and the
            ' three code columns and Vendor_Name at 50. A longer value is rejected when it is
            ' assigned.
            Me.columnDESCRIPTION.MaxLength = 255
            Me.columnMANU_STOCK_CODE.MaxLength = 50
            Me.columnCOMMENTS.MaxLength = 255
            Me.columnVENDOR_STOCK_CODE.MaxLength = 50
            Me.columnEAN_CODE.MaxLength = 50
            ' ReorderWhenLow is the only non-key column that refuses DBNull. This is why its row
            ' getter has no Try block and the row has no null helpers for it.
            Me.columnReorderWhenLow.AllowDBNull = false
            Me.columnVendor_Name.MaxLength = 50
            ' New rows start with TaxId 2 unless a value is supplied. SetTaxIdNull still stores
            ' DBNull rather than restoring this default.
            Me.columnTaxId.DefaultValue = 2


        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewITEMSRow() As ITEMSRow
            Return CType(Me.NewRow,ITEMSRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New ITEMSRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(ITEMSRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ITEMSRowChanged(Me, New ITEMSRowChangeEvent(CType(e.Row,ITEMSRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ITEMSRowChanging(Me, New ITEMSRowChangeEvent(CType(e.Row,ITEMSRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ITEMSRowDeleted(Me, New ITEMSRowChangeEvent(CType(e.Row,ITEMSRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ITEMSRowDeleting(Me, New ITEMSRowChangeEvent(CType(e.Row,ITEMSRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveITEMSRow(ByVal row As ITEMSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dsItem supplies the dataset namespace for the fixed attribute and the
            ' schema that is registered below.
            Dim ds As dsItem = New dsItem()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' A MaxOccurs of Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded
            ' count.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ITEMSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is registered in xs by the same compare-then-add steps as
            ' GetTypedDataSetSchema.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Same length check and byte-pair loop as in GetTypedDataSetSchema.
                        ' Reaching the end of s1 returns the type without adding the schema.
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
            ' Adds the schema when no registered copy passed the comparison.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ITEMSRow
        Inherits DataRow
        
        ''' <summary>
        ''' The owning table, cached once in the constructor so every property reaches its column
        ''' fields directly.
        ''' </summary>
        Private tableITEMS As ITEMSDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableITEMS = CType(Me.Table,ITEMSDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockId() As Integer
            Get
                ' A plain cast with no DBNull handling, which relies on the column's AllowDBNull
                ' False. A detached row from NewITEMSRow already holds its negative key.
                Return CType(Me(Me.tableITEMS.StockIdColumn),Integer)
            End Get
            Set
                Me(Me.tableITEMS.StockIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockCode() As String
            Get
                ' Unlike the other nullable columns, a DBNull StockCode reads as Nothing instead
                ' of throwing. This is why UpdateItems and InsertItems can pass it without a
                ' check.
                If Me.IsStockCodeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableITEMS.StockCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableITEMS.StockCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPTION() As String
            Get
                ' Getters of this shape cast the stored value and rethrow the InvalidCastException
                ' that DBNull causes as a StrongTypingException. Call IsDESCRIPTIONNull first when
                ' the column may be empty.
                Try 
                    Return CType(Me(Me.tableITEMS.DESCRIPTIONColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DESCRIPTION' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableITEMS.TYPE_IDColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TYPE_ID' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.TYPE_IDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAUN_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableITEMS.MAUN_IDColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MAUN_ID' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.MAUN_IDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MANU_STOCK_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableITEMS.MANU_STOCK_CODEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MANU_STOCK_CODE' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.MANU_STOCK_CODEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COST_PRICE() As Decimal
            Get
                Try 
                    ' A row loaded with a DBNull COST_PRICE throws StrongTypingException here, and
                    ' so does UpdateItems or InsertItems for that row.
                    Return CType(Me(Me.tableITEMS.COST_PRICEColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'COST_PRICE' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.COST_PRICEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MARKUP() As Integer
            Get
                ' MARKUP is held and editable on the row but is not among the values UpdateItems
                ' and InsertItems send.
                Try 
                    Return CType(Me(Me.tableITEMS.MARKUPColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MARKUP' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.MARKUPColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMENTS() As String
            Get
                Try 
                    Return CType(Me(Me.tableITEMS.COMMENTSColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'COMMENTS' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.COMMENTSColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STOCK_LEVEL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableITEMS.STOCK_LEVELColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'STOCK_LEVEL' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.STOCK_LEVELColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCONTINUED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableITEMS.DISCONTINUEDColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DISCONTINUED' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.DISCONTINUEDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MIN_STOCK_LEVEL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableITEMS.MIN_STOCK_LEVELColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MIN_STOCK_LEVEL' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.MIN_STOCK_LEVELColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WEB_INFO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableITEMS.WEB_INFOColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'WEB_INFO' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.WEB_INFOColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUB_TYPE_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableITEMS.SUB_TYPE_IDColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SUB_TYPE_ID' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.SUB_TYPE_IDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRICE_CHANGE_DATE() As Date
            Get
                Try 
                    ' A DBNull date throws like the other columns. IsPRICE_CHANGE_DATENull is the
                    ' way to test for it, since no placeholder date is returned.
                    Return CType(Me(Me.tableITEMS.PRICE_CHANGE_DATEColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PRICE_CHANGE_DATE' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.PRICE_CHANGE_DATEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VENDOR_STOCK_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableITEMS.VENDOR_STOCK_CODEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'VENDOR_STOCK_CODE' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.VENDOR_STOCK_CODEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EAN_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableITEMS.EAN_CODEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EAN_CODE' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.EAN_CODEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WEB_INFO_PIC_CHANGED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableITEMS.WEB_INFO_PIC_CHANGEDColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'WEB_INFO_PIC_CHANGED' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.WEB_INFO_PIC_CHANGEDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORDER_AMOUNT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableITEMS.ORDER_AMOUNTColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ORDER_AMOUNT' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.ORDER_AMOUNTColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReorderWhenLow() As Boolean
            Get
                ' No Try block is needed because the column refuses DBNull, so the cast only meets
                ' stored Booleans.
                Return CType(Me(Me.tableITEMS.ReorderWhenLowColumn),Boolean)
            End Get
            Set
                Me(Me.tableITEMS.ReorderWhenLowColumn) = value
            End Set
        End Property
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendorId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableITEMS.VendorIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'VendorId' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.VendorIdColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendor_Name() As String
            Get
                Try 
                    ' Vendor_Name is read and written here, but neither database helper in this
                    ' class sends it.
                    Return CType(Me(Me.tableITEMS.Vendor_NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Vendor_Name' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.Vendor_NameColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Retail_Margin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableITEMS.Retail_MarginColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Retail_Margin' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.Retail_MarginColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Trade_Margin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableITEMS.Trade_MarginColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Trade_Margin' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.Trade_MarginColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxId() As Integer
            Get
                Try 
                    ' A row created by NewITEMSRow reads 2 here until it is changed, because of
                    ' the column default.
                    Return CType(Me(Me.tableITEMS.TaxIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TaxId' in table 'ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableITEMS.TaxIdColumn) = value
            End Set
        End Property
        
        
        ''' <summary>
        ''' The IsXNull and SetXNull pairs test for, or store, DBNull in one column. StockId and
        ''' ReorderWhenLow have no such pair because both columns refuse DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStockCodeNull() As Boolean
            Return Me.IsNull(Me.tableITEMS.StockCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStockCodeNull()
            ' Storing DBNull makes StockCode read as Nothing. For the other columns, the matching
            ' SetXNull makes the getter throw until a value is set again.
            Me(Me.tableITEMS.StockCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tableITEMS.DESCRIPTIONColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPTIONNull()
            Me(Me.tableITEMS.DESCRIPTIONColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPE_IDNull() As Boolean
            Return Me.IsNull(Me.tableITEMS.TYPE_IDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPE_IDNull()
            Me(Me.tableITEMS.TYPE_IDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAUN_IDNull() As Boolean
            Return Me.IsNull(Me.tableITEMS.MAUN_IDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAUN_IDNull()
            Me(Me.tableITEMS.MAUN_IDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMANU_STOCK_CODENull() As Boolean
            Return Me.IsNull(Me.tableITEMS.MANU_STOCK_CODEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMANU_STOCK_CODENull()
            Me(Me.tableITEMS.MANU_STOCK_CODEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOST_PRICENull() As Boolean
            Return Me.IsNull(Me.tableITEMS.COST_PRICEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOST_PRICENull()
            Me(Me.tableITEMS.COST_PRICEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMARKUPNull() As Boolean
            Return Me.IsNull(Me.tableITEMS.MARKUPColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMARKUPNull()
            Me(Me.tableITEMS.MARKUPColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOMMENTSNull() As Boolean
            Return Me.IsNull(Me.tableITEMS.COMMENTSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOMMENTSNull()
            Me(Me.tableITEMS.COMMENTSColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTOCK_LEVELNull() As Boolean
            Return Me.IsNull(Me.tableITEMS.STOCK_LEVELColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTOCK_LEVELNull()
            Me(Me.tableITEMS.STOCK_LEVELColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDISCONTINUEDNull() As Boolean
            Return Me.IsNull(Me.tableITEMS.DISCONTINUEDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDISCONTINUEDNull()
            Me(Me.tableITEMS.DISCONTINUEDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMIN_STOCK_LEVELNull() As Boolean
            Return Me.IsNull(Me.tableITEMS.MIN_STOCK_LEVELColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMIN_STOCK_LEVELNull()
            Me(Me.tableITEMS.MIN_STOCK_LEVELColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWEB_INFONull() As Boolean
            Return Me.IsNull(Me.tableITEMS.WEB_INFOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWEB_INFONull()
            Me(Me.tableITEMS.WEB_INFOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUB_TYPE_IDNull() As Boolean
            Return Me.IsNull(Me.tableITEMS.SUB_TYPE_IDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUB_TYPE_IDNull()
            Me(Me.tableITEMS.SUB_TYPE_IDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRICE_CHANGE_DATENull() As Boolean
            Return Me.IsNull(Me.tableITEMS.PRICE_CHANGE_DATEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRICE_CHANGE_DATENull()
            Me(Me.tableITEMS.PRICE_CHANGE_DATEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVENDOR_STOCK_CODENull() As Boolean
            Return Me.IsNull(Me.tableITEMS.VENDOR_STOCK_CODEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVENDOR_STOCK_CODENull()
            Me(Me.tableITEMS.VENDOR_STOCK_CODEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEAN_CODENull() As Boolean
            Return Me.IsNull(Me.tableITEMS.EAN_CODEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEAN_CODENull()
            Me(Me.tableITEMS.EAN_CODEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWEB_INFO_PIC_CHANGEDNull() As Boolean
            Return Me.IsNull(Me.tableITEMS.WEB_INFO_PIC_CHANGEDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWEB_INFO_PIC_CHANGEDNull()
            Me(Me.tableITEMS.WEB_INFO_PIC_CHANGEDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsORDER_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableITEMS.ORDER_AMOUNTColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetORDER_AMOUNTNull()
            ' After this, reading ORDER_AMOUNT throws, and so does sending the row through
            ' UpdateItems or InsertItems.
            Me(Me.tableITEMS.ORDER_AMOUNTColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Function IsVendorIdNull() As Boolean
            Return Me.IsNull(Me.tableITEMS.VendorIdColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendorIdNull()
            Me(Me.tableITEMS.VendorIdColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendor_NameNull() As Boolean
            Return Me.IsNull(Me.tableITEMS.Vendor_NameColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendor_NameNull()
            Me(Me.tableITEMS.Vendor_NameColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRetail_MarginNull() As Boolean
            Return Me.IsNull(Me.tableITEMS.Retail_MarginColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRetail_MarginNull()
            Me(Me.tableITEMS.Retail_MarginColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Function IsTrade_MarginNull() As Boolean
            Return Me.IsNull(Me.tableITEMS.Trade_MarginColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTrade_MarginNull()
            Me(Me.tableITEMS.Trade_MarginColumn) = System.Convert.DBNull
        End Sub

        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTaxIdNull() As Boolean
            Return Me.IsNull(Me.tableITEMS.TaxIdColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxIdNull()
            ' Stores DBNull rather than the default 2. Reading TaxId afterwards throws
            ' StrongTypingException, and so would UpdateItems.
            Me(Me.tableITEMS.TaxIdColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ITEMSRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' The row and the action are fixed at construction and exposed read-only, so handlers
        ''' cannot swap the row being reported.
        ''' </summary>
        Private eventRow As ITEMSRow
        
        ''' <summary>
        ''' Holds the DataRowAction from the base event, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ITEMSRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ITEMSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Signature shared by the four typed row events on ITEMSDataTable.
    ''' </summary>
    Public Delegate Sub ITEMSRowChangeEventHandler(ByVal sender As Object, ByVal e As ITEMSRowChangeEvent)
End Class
    

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCustomer"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dsCustomer
    Inherits Global.System.Data.DataSet
    
    Private tableGetCustomerById As GetCustomerByIdDataTable
    
    Private tableGetCustomerByVirtualListviewIndex As GetCustomerByVirtualListviewIndexDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("GetCustomerById")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerByIdDataTable(ds.Tables("GetCustomerById")))
            End If
            If (Not (ds.Tables("GetCustomerByVirtualListviewIndex")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerByVirtualListviewIndexDataTable(ds.Tables("GetCustomerByVirtualListviewIndex")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCustomerById() As GetCustomerByIdDataTable
        Get
            Return Me.tableGetCustomerById
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCustomerByVirtualListviewIndex() As GetCustomerByVirtualListviewIndexDataTable
        Get
            Return Me.tableGetCustomerByVirtualListviewIndex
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsCustomer = CType(MyBase.Clone,dsCustomer)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("GetCustomerById")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerByIdDataTable(ds.Tables("GetCustomerById")))
            End If
            If (Not (ds.Tables("GetCustomerByVirtualListviewIndex")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerByVirtualListviewIndexDataTable(ds.Tables("GetCustomerByVirtualListviewIndex")))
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableGetCustomerById = CType(MyBase.Tables("GetCustomerById"),GetCustomerByIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomerById) Is Nothing) Then
                Me.tableGetCustomerById.InitVars
            End If
        End If
        Me.tableGetCustomerByVirtualListviewIndex = CType(MyBase.Tables("GetCustomerByVirtualListviewIndex"),GetCustomerByVirtualListviewIndexDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomerByVirtualListviewIndex) Is Nothing) Then
                Me.tableGetCustomerByVirtualListviewIndex.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsCustomer"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/dsCustomer.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("en-GB")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGetCustomerById = New GetCustomerByIdDataTable()
        MyBase.Tables.Add(Me.tableGetCustomerById)
        Me.tableGetCustomerByVirtualListviewIndex = New GetCustomerByVirtualListviewIndexDataTable()
        MyBase.Tables.Add(Me.tableGetCustomerByVirtualListviewIndex)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetCustomerById() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetCustomerByVirtualListviewIndex() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsCustomer = New dsCustomer()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
    
    Public Delegate Sub GetCustomerByIdRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCustomerByIdRowChangeEvent)
    
    Public Delegate Sub GetCustomerByVirtualListviewIndexRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCustomerByVirtualListviewIndexRowChangeEvent)
    
    Public Shared Sub DeleteCustomer(ByVal CustomerId As Integer)
        Dim cn As Global.System.Data.SqlClient.SqlConnection = New Global.System.Data.SqlClient.SqlConnection(Globals.GetConnString())
        Try 
            Dim _dsCustomerTableAdapters_GetCustomerByIdTableAdapter As Global.RenreTo.dsCustomerTableAdapters.GetCustomerByIdTableAdapter = New Global.RenreTo.dsCustomerTableAdapters.GetCustomerByIdTableAdapter
            _dsCustomerTableAdapters_GetCustomerByIdTableAdapter.Connection = cn
            _dsCustomerTableAdapters_GetCustomerByIdTableAdapter.DeleteCustomer(CustomerId)
        Catch e As Global.System.Exception
            Throw e
        Finally
            cn.Close
        End Try
    End Sub
    
    Public Shared Function GetCustomerDetailsByCustomerNo(ByVal CustomerNo As Integer) As GetCustomerByIdRow
        Dim cn As Global.System.Data.SqlClient.SqlConnection = New Global.System.Data.SqlClient.SqlConnection(Globals.GetConnString())
        Try 
            Dim _dsCustomerTableAdapters_GetCustomerByIdTableAdapter As Global.RenreTo.dsCustomerTableAdapters.GetCustomerByIdTableAdapter = New Global.RenreTo.dsCustomerTableAdapters.GetCustomerByIdTableAdapter
            _dsCustomerTableAdapters_GetCustomerByIdTableAdapter.Connection = cn
            Dim tbl As Global.System.Data.DataTable = _dsCustomerTableAdapters_GetCustomerByIdTableAdapter.GetDataBy1(CustomerNo)
            If (tbl.Rows.Count = 0) Then
                Return Nothing
            End If
            Return CType(tbl.Rows(0),GetCustomerByIdRow)
        Catch e As Global.System.Exception
            Throw e
        Finally
            cn.Close
        End Try
    End Function
    
    Public Shared Function GetCustomerListViewItems(ByVal StartIndex As Integer, ByVal EndIndex As Integer, ByVal SearchString As String, ByVal SortColumn As Integer, ByVal SortDirection As Integer) As GetCustomerByVirtualListviewIndexDataTable
        Dim cn As Global.System.Data.SqlClient.SqlConnection = New Global.System.Data.SqlClient.SqlConnection(Globals.GetConnString())
        Try 
            Dim _dsCustomerTableAdapters_GetCustomerByVirtualListviewIndexTableAdapter As Global.RenreTo.dsCustomerTableAdapters.GetCustomerByVirtualListviewIndexTableAdapter = New Global.RenreTo.dsCustomerTableAdapters.GetCustomerByVirtualListviewIndexTableAdapter
            _dsCustomerTableAdapters_GetCustomerByVirtualListviewIndexTableAdapter.Connection = cn
            Dim retVal As GetCustomerByVirtualListviewIndexDataTable = _dsCustomerTableAdapters_GetCustomerByVirtualListviewIndexTableAdapter.GetData((StartIndex + 1), (EndIndex + 1), SearchString, SortColumn, SortDirection)
            Return retVal
        Catch e As Global.System.Exception
            Throw e
        Finally
            cn.Close
        End Try
    End Function
    
    Public Shared Function GetCustomerListViewItemCount(ByVal StartIndex As Integer, ByVal EndIndex As Integer, ByVal SearchString As String, ByVal SortColumn As Integer, ByVal SortDirection As Integer) As Integer
        Dim cn As Global.System.Data.SqlClient.SqlConnection = New Global.System.Data.SqlClient.SqlConnection(Globals.GetConnString())
        Try 
            Dim _dsCustomerTableAdapters_GetCustomerByVirtualListviewIndexTableAdapter As Global.RenreTo.dsCustomerTableAdapters.GetCustomerByVirtualListviewIndexTableAdapter = New Global.RenreTo.dsCustomerTableAdapters.GetCustomerByVirtualListviewIndexTableAdapter
            _dsCustomerTableAdapters_GetCustomerByVirtualListviewIndexTableAdapter.Connection = cn
            Return CInt(_dsCustomerTableAdapters_GetCustomerByVirtualListviewIndexTableAdapter.GetCustomerVirtualListviewItemCount((StartIndex + 1), (EndIndex + 1), SearchString, SortColumn, SortDirection))
        Catch e As Global.System.Exception
            Throw e
        Finally
            cn.Close
        End Try
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class GetCustomerByIdDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCUSTOMER_NAME As Global.System.Data.DataColumn
        
        Private columnADDRESS_1 As Global.System.Data.DataColumn
        
        Private columnADDRESS_2 As Global.System.Data.DataColumn
        
        Private columnADDRESS_3 As Global.System.Data.DataColumn
        
        Private columnTown As Global.System.Data.DataColumn
        
        Private columnCounty As Global.System.Data.DataColumn
        
        Private columnPOST_CODE As Global.System.Data.DataColumn
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnTEL_NO As Global.System.Data.DataColumn
        
        Private columnFAX_NO As Global.System.Data.DataColumn
        
        Private columnCONTACT_NAME As Global.System.Data.DataColumn
        
        Private columnCONTACT_TEL As Global.System.Data.DataColumn
        
        Private columnCONTACT_FAX As Global.System.Data.DataColumn
        
        Private columnCONTACT_EMAIL As Global.System.Data.DataColumn
        
        Private columnWEB_ADDRESS As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnEMAIL_NEWS As Global.System.Data.DataColumn
        
        Private columnHISTORY As Global.System.Data.DataColumn
        
        Private columnPAYMENT_TERMS As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnFIRST_NAME As Global.System.Data.DataColumn
        
        Private columnSurname As Global.System.Data.DataColumn
        
        Private columnJOB_TITLE As Global.System.Data.DataColumn
        
        Private columnDepartment As Global.System.Data.DataColumn
        
        Private columnCompany As Global.System.Data.DataColumn
        
        Private columnTEL_NO2 As Global.System.Data.DataColumn
        
        Private columnTEL_NO3 As Global.System.Data.DataColumn
        
        Private columnDelAddress1 As Global.System.Data.DataColumn
        
        Private columnDelAddress2 As Global.System.Data.DataColumn
        
        Private columnDelAddress3 As Global.System.Data.DataColumn
        
        Private columnDelTown As Global.System.Data.DataColumn
        
        Private columnDelCounty As Global.System.Data.DataColumn
        
        Private columnDelPostcode As Global.System.Data.DataColumn
        
        Private columnDelTitle As Global.System.Data.DataColumn
        
        Private columnDelFirstname As Global.System.Data.DataColumn
        
        Private columnDelSurname As Global.System.Data.DataColumn
        
        Private columnDelJobTitle As Global.System.Data.DataColumn
        
        Private columnDelDepartment As Global.System.Data.DataColumn
        
        Private columnDelCompany As Global.System.Data.DataColumn
        
        Private columnDelTelephone As Global.System.Data.DataColumn
        
        Private columnDelEmail As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        Private columnCustomerId As Global.System.Data.DataColumn
        
        Private columnCustomerNo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetCustomerById"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTOMER_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOMER_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDRESS_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDRESS_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDRESS_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDRESS_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDRESS_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDRESS_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POST_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOST_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEL_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAX_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONTACT_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACT_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONTACT_TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACT_TEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONTACT_FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACT_FAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONTACT_EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACT_EMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WEB_ADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEB_ADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMAIL_NEWSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_NEWS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HISTORYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHISTORY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAYMENT_TERMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYMENT_TERMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIRST_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRST_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JOB_TITLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_TITLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEL_NO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL_NO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEL_NO3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL_NO3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DelAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DelAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DelAddress3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelAddress3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DelTownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelTown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DelCountyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelCounty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DelPostcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelPostcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DelTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DelFirstnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelFirstname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DelSurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelSurname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DelJobTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelJobTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DelDepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelDepartment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DelCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DelTelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelTelephone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DelEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerNo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetCustomerByIdRow
            Get
                Return CType(Me.Rows(index),GetCustomerByIdRow)
            End Get
        End Property
        
        Public Event GetCustomerByIdRowChanging As GetCustomerByIdRowChangeEventHandler
        
        Public Event GetCustomerByIdRowChanged As GetCustomerByIdRowChangeEventHandler
        
        Public Event GetCustomerByIdRowDeleting As GetCustomerByIdRowChangeEventHandler
        
        Public Event GetCustomerByIdRowDeleted As GetCustomerByIdRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetCustomerByIdRow(ByVal row As GetCustomerByIdRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetCustomerByIdRow( _
                    ByVal CUSTOMER_NAME As String,  _
                    ByVal ADDRESS_1 As String,  _
                    ByVal ADDRESS_2 As String,  _
                    ByVal ADDRESS_3 As String,  _
                    ByVal Town As String,  _
                    ByVal County As String,  _
                    ByVal POST_CODE As String,  _
                    ByVal Country As String,  _
                    ByVal TEL_NO As String,  _
                    ByVal FAX_NO As String,  _
                    ByVal CONTACT_NAME As String,  _
                    ByVal CONTACT_TEL As String,  _
                    ByVal CONTACT_FAX As String,  _
                    ByVal CONTACT_EMAIL As String,  _
                    ByVal WEB_ADDRESS As String,  _
                    ByVal Notes As String,  _
                    ByVal EMAIL_NEWS As Boolean,  _
                    ByVal HISTORY As String,  _
                    ByVal PAYMENT_TERMS As String,  _
                    ByVal Title As String,  _
                    ByVal FIRST_NAME As String,  _
                    ByVal Surname As String,  _
                    ByVal JOB_TITLE As String,  _
                    ByVal Department As String,  _
                    ByVal Company As String,  _
                    ByVal TEL_NO2 As String,  _
                    ByVal TEL_NO3 As String,  _
                    ByVal DelAddress1 As String,  _
                    ByVal DelAddress2 As String,  _
                    ByVal DelAddress3 As String,  _
                    ByVal DelTown As String,  _
                    ByVal DelCounty As String,  _
                    ByVal DelPostcode As String,  _
                    ByVal DelTitle As String,  _
                    ByVal DelFirstname As String,  _
                    ByVal DelSurname As String,  _
                    ByVal DelJobTitle As String,  _
                    ByVal DelDepartment As String,  _
                    ByVal DelCompany As String,  _
                    ByVal DelTelephone As String,  _
                    ByVal DelEmail As String,  _
                    ByVal Active As Boolean,  _
                    ByVal CustomerNo As Integer) As GetCustomerByIdRow
            Dim rowGetCustomerByIdRow As GetCustomerByIdRow = CType(Me.NewRow,GetCustomerByIdRow)
            Dim columnValuesArray() As Object = New Object() {CUSTOMER_NAME, ADDRESS_1, ADDRESS_2, ADDRESS_3, Town, County, POST_CODE, Country, TEL_NO, FAX_NO, CONTACT_NAME, CONTACT_TEL, CONTACT_FAX, CONTACT_EMAIL, WEB_ADDRESS, Notes, EMAIL_NEWS, HISTORY, PAYMENT_TERMS, Title, FIRST_NAME, Surname, JOB_TITLE, Department, Company, TEL_NO2, TEL_NO3, DelAddress1, DelAddress2, DelAddress3, DelTown, DelCounty, DelPostcode, DelTitle, DelFirstname, DelSurname, DelJobTitle, DelDepartment, DelCompany, DelTelephone, DelEmail, Active, Nothing, CustomerNo}
            rowGetCustomerByIdRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetCustomerByIdRow)
            Return rowGetCustomerByIdRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCustomerId(ByVal CustomerId As Integer) As GetCustomerByIdRow
            Return CType(Me.Rows.Find(New Object() {CustomerId}),GetCustomerByIdRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetCustomerByIdDataTable = CType(MyBase.Clone,GetCustomerByIdDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetCustomerByIdDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCUSTOMER_NAME = MyBase.Columns("CUSTOMER_NAME")
            Me.columnADDRESS_1 = MyBase.Columns("ADDRESS_1")
            Me.columnADDRESS_2 = MyBase.Columns("ADDRESS_2")
            Me.columnADDRESS_3 = MyBase.Columns("ADDRESS_3")
            Me.columnTown = MyBase.Columns("Town")
            Me.columnCounty = MyBase.Columns("County")
            Me.columnPOST_CODE = MyBase.Columns("POST_CODE")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnTEL_NO = MyBase.Columns("TEL_NO")
            Me.columnFAX_NO = MyBase.Columns("FAX_NO")
            Me.columnCONTACT_NAME = MyBase.Columns("CONTACT_NAME")
            Me.columnCONTACT_TEL = MyBase.Columns("CONTACT_TEL")
            Me.columnCONTACT_FAX = MyBase.Columns("CONTACT_FAX")
            Me.columnCONTACT_EMAIL = MyBase.Columns("CONTACT_EMAIL")
            Me.columnWEB_ADDRESS = MyBase.Columns("WEB_ADDRESS")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnEMAIL_NEWS = MyBase.Columns("EMAIL_NEWS")
            Me.columnHISTORY = MyBase.Columns("HISTORY")
            Me.columnPAYMENT_TERMS = MyBase.Columns("PAYMENT_TERMS")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnFIRST_NAME = MyBase.Columns("FIRST_NAME")
            Me.columnSurname = MyBase.Columns("Surname")
            Me.columnJOB_TITLE = MyBase.Columns("JOB_TITLE")
            Me.columnDepartment = MyBase.Columns("Department")
            Me.columnCompany = MyBase.Columns("Company")
            Me.columnTEL_NO2 = MyBase.Columns("TEL_NO2")
            Me.columnTEL_NO3 = MyBase.Columns("TEL_NO3")
            Me.columnDelAddress1 = MyBase.Columns("DelAddress1")
            Me.columnDelAddress2 = MyBase.Columns("DelAddress2")
            Me.columnDelAddress3 = MyBase.Columns("DelAddress3")
            Me.columnDelTown = MyBase.Columns("DelTown")
            Me.columnDelCounty = MyBase.Columns("DelCounty")
            Me.columnDelPostcode = MyBase.Columns("DelPostcode")
            Me.columnDelTitle = MyBase.Columns("DelTitle")
            Me.columnDelFirstname = MyBase.Columns("DelFirstname")
            Me.columnDelSurname = MyBase.Columns("DelSurname")
            Me.columnDelJobTitle = MyBase.Columns("DelJobTitle")
            Me.columnDelDepartment = MyBase.Columns("DelDepartment")
            Me.columnDelCompany = MyBase.Columns("DelCompany")
            Me.columnDelTelephone = MyBase.Columns("DelTelephone")
            Me.columnDelEmail = MyBase.Columns("DelEmail")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnCustomerId = MyBase.Columns("CustomerId")
            Me.columnCustomerNo = MyBase.Columns("CustomerNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCUSTOMER_NAME = New Global.System.Data.DataColumn("CUSTOMER_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_NAME)
            Me.columnADDRESS_1 = New Global.System.Data.DataColumn("ADDRESS_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDRESS_1)
            Me.columnADDRESS_2 = New Global.System.Data.DataColumn("ADDRESS_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDRESS_2)
            Me.columnADDRESS_3 = New Global.System.Data.DataColumn("ADDRESS_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDRESS_3)
            Me.columnTown = New Global.System.Data.DataColumn("Town", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTown)
            Me.columnCounty = New Global.System.Data.DataColumn("County", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounty)
            Me.columnPOST_CODE = New Global.System.Data.DataColumn("POST_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOST_CODE)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnTEL_NO = New Global.System.Data.DataColumn("TEL_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL_NO)
            Me.columnFAX_NO = New Global.System.Data.DataColumn("FAX_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX_NO)
            Me.columnCONTACT_NAME = New Global.System.Data.DataColumn("CONTACT_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACT_NAME)
            Me.columnCONTACT_TEL = New Global.System.Data.DataColumn("CONTACT_TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACT_TEL)
            Me.columnCONTACT_FAX = New Global.System.Data.DataColumn("CONTACT_FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACT_FAX)
            Me.columnCONTACT_EMAIL = New Global.System.Data.DataColumn("CONTACT_EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACT_EMAIL)
            Me.columnWEB_ADDRESS = New Global.System.Data.DataColumn("WEB_ADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_ADDRESS)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnEMAIL_NEWS = New Global.System.Data.DataColumn("EMAIL_NEWS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_NEWS)
            Me.columnHISTORY = New Global.System.Data.DataColumn("HISTORY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHISTORY)
            Me.columnPAYMENT_TERMS = New Global.System.Data.DataColumn("PAYMENT_TERMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_TERMS)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnFIRST_NAME = New Global.System.Data.DataColumn("FIRST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRST_NAME)
            Me.columnSurname = New Global.System.Data.DataColumn("Surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurname)
            Me.columnJOB_TITLE = New Global.System.Data.DataColumn("JOB_TITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_TITLE)
            Me.columnDepartment = New Global.System.Data.DataColumn("Department", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnCompany = New Global.System.Data.DataColumn("Company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany)
            Me.columnTEL_NO2 = New Global.System.Data.DataColumn("TEL_NO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL_NO2)
            Me.columnTEL_NO3 = New Global.System.Data.DataColumn("TEL_NO3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL_NO3)
            Me.columnDelAddress1 = New Global.System.Data.DataColumn("DelAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelAddress1)
            Me.columnDelAddress2 = New Global.System.Data.DataColumn("DelAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelAddress2)
            Me.columnDelAddress3 = New Global.System.Data.DataColumn("DelAddress3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelAddress3)
            Me.columnDelTown = New Global.System.Data.DataColumn("DelTown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelTown)
            Me.columnDelCounty = New Global.System.Data.DataColumn("DelCounty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelCounty)
            Me.columnDelPostcode = New Global.System.Data.DataColumn("DelPostcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelPostcode)
            Me.columnDelTitle = New Global.System.Data.DataColumn("DelTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelTitle)
            Me.columnDelFirstname = New Global.System.Data.DataColumn("DelFirstname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelFirstname)
            Me.columnDelSurname = New Global.System.Data.DataColumn("DelSurname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelSurname)
            Me.columnDelJobTitle = New Global.System.Data.DataColumn("DelJobTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelJobTitle)
            Me.columnDelDepartment = New Global.System.Data.DataColumn("DelDepartment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelDepartment)
            Me.columnDelCompany = New Global.System.Data.DataColumn("DelCompany", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelCompany)
            Me.columnDelTelephone = New Global.System.Data.DataColumn("DelTelephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelTelephone)
            Me.columnDelEmail = New Global.System.Data.DataColumn("DelEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelEmail)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnCustomerId = New Global.System.Data.DataColumn("CustomerId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerId)
            Me.columnCustomerNo = New Global.System.Data.DataColumn("CustomerNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCustomerId}, true))
            Me.columnCUSTOMER_NAME.MaxLength = 50
            Me.columnADDRESS_1.MaxLength = 50
            Me.columnADDRESS_2.MaxLength = 50
            Me.columnADDRESS_3.MaxLength = 50
            Me.columnTown.MaxLength = 50
            Me.columnCounty.MaxLength = 50
            Me.columnPOST_CODE.MaxLength = 50
            Me.columnCountry.MaxLength = 50
            Me.columnTEL_NO.MaxLength = 50
            Me.columnFAX_NO.MaxLength = 50
            Me.columnCONTACT_NAME.MaxLength = 50
            Me.columnCONTACT_TEL.MaxLength = 50
            Me.columnCONTACT_FAX.MaxLength = 50
            Me.columnCONTACT_EMAIL.MaxLength = 50
            Me.columnWEB_ADDRESS.MaxLength = 50
            Me.columnHISTORY.MaxLength = 1073741823
            Me.columnPAYMENT_TERMS.MaxLength = 50
            Me.columnTitle.MaxLength = 50
            Me.columnFIRST_NAME.MaxLength = 50
            Me.columnSurname.MaxLength = 50
            Me.columnJOB_TITLE.MaxLength = 50
            Me.columnDepartment.MaxLength = 50
            Me.columnCompany.MaxLength = 50
            Me.columnTEL_NO2.MaxLength = 50
            Me.columnTEL_NO3.MaxLength = 50
            Me.columnDelAddress1.MaxLength = 50
            Me.columnDelAddress2.MaxLength = 50
            Me.columnDelAddress3.MaxLength = 50
            Me.columnDelTown.MaxLength = 50
            Me.columnDelCounty.MaxLength = 50
            Me.columnDelPostcode.MaxLength = 50
            Me.columnDelTitle.MaxLength = 50
            Me.columnDelFirstname.MaxLength = 50
            Me.columnDelSurname.MaxLength = 50
            Me.columnDelJobTitle.MaxLength = 50
            Me.columnDelDepartment.MaxLength = 50
            Me.columnDelCompany.MaxLength = 50
            Me.columnDelTelephone.MaxLength = 50
            Me.columnDelEmail.MaxLength = 50
            Me.columnCustomerId.AutoIncrement = true
            Me.columnCustomerId.AutoIncrementSeed = -1
            Me.columnCustomerId.AutoIncrementStep = -1
            Me.columnCustomerId.AllowDBNull = false
            Me.columnCustomerId.ReadOnly = true
            Me.columnCustomerId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGetCustomerByIdRow() As GetCustomerByIdRow
            Return CType(Me.NewRow,GetCustomerByIdRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetCustomerByIdRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetCustomerByIdRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GetCustomerByIdRowChangedEvent) Is Nothing) Then
                RaiseEvent GetCustomerByIdRowChanged(Me, New GetCustomerByIdRowChangeEvent(CType(e.Row,GetCustomerByIdRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GetCustomerByIdRowChangingEvent) Is Nothing) Then
                RaiseEvent GetCustomerByIdRowChanging(Me, New GetCustomerByIdRowChangeEvent(CType(e.Row,GetCustomerByIdRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetCustomerByIdRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetCustomerByIdRowDeleted(Me, New GetCustomerByIdRowChangeEvent(CType(e.Row,GetCustomerByIdRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetCustomerByIdRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetCustomerByIdRowDeleting(Me, New GetCustomerByIdRowChangeEvent(CType(e.Row,GetCustomerByIdRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGetCustomerByIdRow(ByVal row As GetCustomerByIdRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCustomer = New dsCustomer()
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
            attribute2.FixedValue = "GetCustomerByIdDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
    Public Class GetCustomerByIdRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetCustomerById As GetCustomerByIdDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetCustomerById = CType(Me.Table,GetCustomerByIdDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOMER_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.CUSTOMER_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOMER_NAME' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.CUSTOMER_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDRESS_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.ADDRESS_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDRESS_1' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.ADDRESS_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDRESS_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.ADDRESS_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDRESS_2' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.ADDRESS_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDRESS_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.ADDRESS_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDRESS_3' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.ADDRESS_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Town() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.TownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Town' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.TownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property County() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.CountyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'County' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.CountyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POST_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.POST_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POST_CODE' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.POST_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEL_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.TEL_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEL_NO' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.TEL_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.FAX_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAX_NO' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.FAX_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTACT_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.CONTACT_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTACT_NAME' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.CONTACT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTACT_TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.CONTACT_TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTACT_TEL' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.CONTACT_TELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTACT_FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.CONTACT_FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTACT_FAX' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.CONTACT_FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTACT_EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.CONTACT_EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTACT_EMAIL' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.CONTACT_EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WEB_ADDRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.WEB_ADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WEB_ADDRESS' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.WEB_ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMAIL_NEWS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.EMAIL_NEWSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMAIL_NEWS' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.EMAIL_NEWSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.HISTORYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HISTORY' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.HISTORYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAYMENT_TERMS() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.PAYMENT_TERMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_TERMS' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.PAYMENT_TERMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIRST_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.FIRST_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIRST_NAME' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.FIRST_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Surname() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.SurnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Surname' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.SurnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JOB_TITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.JOB_TITLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JOB_TITLE' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.JOB_TITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Department() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.DepartmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Department' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.DepartmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Company() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.CompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.CompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEL_NO2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.TEL_NO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEL_NO2' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.TEL_NO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEL_NO3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.TEL_NO3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEL_NO3' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.TEL_NO3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.DelAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DelAddress1' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.DelAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.DelAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DelAddress2' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.DelAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelAddress3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.DelAddress3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DelAddress3' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.DelAddress3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelTown() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.DelTownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DelTown' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.DelTownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelCounty() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.DelCountyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DelCounty' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.DelCountyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelPostcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.DelPostcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DelPostcode' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.DelPostcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.DelTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DelTitle' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.DelTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelFirstname() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.DelFirstnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DelFirstname' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.DelFirstnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelSurname() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.DelSurnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DelSurname' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.DelSurnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelJobTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.DelJobTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DelJobTitle' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.DelJobTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelDepartment() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.DelDepartmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DelDepartment' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.DelDepartmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelCompany() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.DelCompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DelCompany' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.DelCompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelTelephone() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.DelTelephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DelTelephone' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.DelTelephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.DelEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DelEmail' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.DelEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Active' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerId() As Integer
            Get
                Return CType(Me(Me.tableGetCustomerById.CustomerIdColumn),Integer)
            End Get
            Set
                Me(Me.tableGetCustomerById.CustomerIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerById.CustomerNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerNo' in table 'GetCustomerById' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerById.CustomerNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUSTOMER_NAMENull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.CUSTOMER_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUSTOMER_NAMENull()
            Me(Me.tableGetCustomerById.CUSTOMER_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDRESS_1Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.ADDRESS_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDRESS_1Null()
            Me(Me.tableGetCustomerById.ADDRESS_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDRESS_2Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.ADDRESS_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDRESS_2Null()
            Me(Me.tableGetCustomerById.ADDRESS_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDRESS_3Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.ADDRESS_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDRESS_3Null()
            Me(Me.tableGetCustomerById.ADDRESS_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTownNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.TownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTownNull()
            Me(Me.tableGetCustomerById.TownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountyNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.CountyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountyNull()
            Me(Me.tableGetCustomerById.CountyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOST_CODENull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.POST_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOST_CODENull()
            Me(Me.tableGetCustomerById.POST_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.CountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryNull()
            Me(Me.tableGetCustomerById.CountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEL_NONull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.TEL_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEL_NONull()
            Me(Me.tableGetCustomerById.TEL_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAX_NONull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.FAX_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAX_NONull()
            Me(Me.tableGetCustomerById.FAX_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONTACT_NAMENull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.CONTACT_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONTACT_NAMENull()
            Me(Me.tableGetCustomerById.CONTACT_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONTACT_TELNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.CONTACT_TELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONTACT_TELNull()
            Me(Me.tableGetCustomerById.CONTACT_TELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONTACT_FAXNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.CONTACT_FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONTACT_FAXNull()
            Me(Me.tableGetCustomerById.CONTACT_FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONTACT_EMAILNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.CONTACT_EMAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONTACT_EMAILNull()
            Me(Me.tableGetCustomerById.CONTACT_EMAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWEB_ADDRESSNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.WEB_ADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWEB_ADDRESSNull()
            Me(Me.tableGetCustomerById.WEB_ADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableGetCustomerById.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMAIL_NEWSNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.EMAIL_NEWSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMAIL_NEWSNull()
            Me(Me.tableGetCustomerById.EMAIL_NEWSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORYNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.HISTORYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORYNull()
            Me(Me.tableGetCustomerById.HISTORYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAYMENT_TERMSNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.PAYMENT_TERMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAYMENT_TERMSNull()
            Me(Me.tableGetCustomerById.PAYMENT_TERMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNull()
            Me(Me.tableGetCustomerById.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIRST_NAMENull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.FIRST_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIRST_NAMENull()
            Me(Me.tableGetCustomerById.FIRST_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSurnameNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.SurnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSurnameNull()
            Me(Me.tableGetCustomerById.SurnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJOB_TITLENull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.JOB_TITLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJOB_TITLENull()
            Me(Me.tableGetCustomerById.JOB_TITLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepartmentNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.DepartmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepartmentNull()
            Me(Me.tableGetCustomerById.DepartmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.CompanyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNull()
            Me(Me.tableGetCustomerById.CompanyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEL_NO2Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.TEL_NO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEL_NO2Null()
            Me(Me.tableGetCustomerById.TEL_NO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEL_NO3Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.TEL_NO3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEL_NO3Null()
            Me(Me.tableGetCustomerById.TEL_NO3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelAddress1Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.DelAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelAddress1Null()
            Me(Me.tableGetCustomerById.DelAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelAddress2Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.DelAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelAddress2Null()
            Me(Me.tableGetCustomerById.DelAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelAddress3Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.DelAddress3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelAddress3Null()
            Me(Me.tableGetCustomerById.DelAddress3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelTownNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.DelTownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelTownNull()
            Me(Me.tableGetCustomerById.DelTownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelCountyNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.DelCountyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelCountyNull()
            Me(Me.tableGetCustomerById.DelCountyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelPostcodeNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.DelPostcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelPostcodeNull()
            Me(Me.tableGetCustomerById.DelPostcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelTitleNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.DelTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelTitleNull()
            Me(Me.tableGetCustomerById.DelTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelFirstnameNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.DelFirstnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelFirstnameNull()
            Me(Me.tableGetCustomerById.DelFirstnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelSurnameNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.DelSurnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelSurnameNull()
            Me(Me.tableGetCustomerById.DelSurnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelJobTitleNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.DelJobTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelJobTitleNull()
            Me(Me.tableGetCustomerById.DelJobTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelDepartmentNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.DelDepartmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelDepartmentNull()
            Me(Me.tableGetCustomerById.DelDepartmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelCompanyNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.DelCompanyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelCompanyNull()
            Me(Me.tableGetCustomerById.DelCompanyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelTelephoneNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.DelTelephoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelTelephoneNull()
            Me(Me.tableGetCustomerById.DelTelephoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelEmailNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.DelEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelEmailNull()
            Me(Me.tableGetCustomerById.DelEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActiveNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.ActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActiveNull()
            Me(Me.tableGetCustomerById.ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNoNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerById.CustomerNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNoNull()
            Me(Me.tableGetCustomerById.CustomerNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class GetCustomerByVirtualListviewIndexDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCustomerId As Global.System.Data.DataColumn
        
        Private columnCustomerNo As Global.System.Data.DataColumn
        
        Private columnTOWN As Global.System.Data.DataColumn
        
        Private columnCOUNTY As Global.System.Data.DataColumn
        
        Private columnPOST_CODE As Global.System.Data.DataColumn
        
        Private columnTEL_NO As Global.System.Data.DataColumn
        
        Private columnFIRST_NAME As Global.System.Data.DataColumn
        
        Private columnSURNAME As Global.System.Data.DataColumn
        
        Private columnCOMPANY As Global.System.Data.DataColumn
        
        Private columnContact_Email As Global.System.Data.DataColumn
        
        Private columnCONTACT_TEL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetCustomerByVirtualListviewIndex"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOWNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOWN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COUNTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUNTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POST_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOST_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEL_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIRST_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRST_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SURNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSURNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMPANYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPANY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_Email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONTACT_TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACT_TEL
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetCustomerByVirtualListviewIndexRow
            Get
                Return CType(Me.Rows(index),GetCustomerByVirtualListviewIndexRow)
            End Get
        End Property
        
        Public Event GetCustomerByVirtualListviewIndexRowChanging As GetCustomerByVirtualListviewIndexRowChangeEventHandler
        
        Public Event GetCustomerByVirtualListviewIndexRowChanged As GetCustomerByVirtualListviewIndexRowChangeEventHandler
        
        Public Event GetCustomerByVirtualListviewIndexRowDeleting As GetCustomerByVirtualListviewIndexRowChangeEventHandler
        
        Public Event GetCustomerByVirtualListviewIndexRowDeleted As GetCustomerByVirtualListviewIndexRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetCustomerByVirtualListviewIndexRow(ByVal row As GetCustomerByVirtualListviewIndexRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetCustomerByVirtualListviewIndexRow(ByVal CustomerNo As Integer, ByVal TOWN As String, ByVal COUNTY As String, ByVal POST_CODE As String, ByVal TEL_NO As String, ByVal FIRST_NAME As String, ByVal SURNAME As String, ByVal COMPANY As String, ByVal Contact_Email As String, ByVal CONTACT_TEL As String) As GetCustomerByVirtualListviewIndexRow
            Dim rowGetCustomerByVirtualListviewIndexRow As GetCustomerByVirtualListviewIndexRow = CType(Me.NewRow,GetCustomerByVirtualListviewIndexRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CustomerNo, TOWN, COUNTY, POST_CODE, TEL_NO, FIRST_NAME, SURNAME, COMPANY, Contact_Email, CONTACT_TEL}
            rowGetCustomerByVirtualListviewIndexRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetCustomerByVirtualListviewIndexRow)
            Return rowGetCustomerByVirtualListviewIndexRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCustomerId(ByVal CustomerId As Integer) As GetCustomerByVirtualListviewIndexRow
            Return CType(Me.Rows.Find(New Object() {CustomerId}),GetCustomerByVirtualListviewIndexRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetCustomerByVirtualListviewIndexDataTable = CType(MyBase.Clone,GetCustomerByVirtualListviewIndexDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetCustomerByVirtualListviewIndexDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCustomerId = MyBase.Columns("CustomerId")
            Me.columnCustomerNo = MyBase.Columns("CustomerNo")
            Me.columnTOWN = MyBase.Columns("TOWN")
            Me.columnCOUNTY = MyBase.Columns("COUNTY")
            Me.columnPOST_CODE = MyBase.Columns("POST_CODE")
            Me.columnTEL_NO = MyBase.Columns("TEL_NO")
            Me.columnFIRST_NAME = MyBase.Columns("FIRST_NAME")
            Me.columnSURNAME = MyBase.Columns("SURNAME")
            Me.columnCOMPANY = MyBase.Columns("COMPANY")
            Me.columnContact_Email = MyBase.Columns("Contact_Email")
            Me.columnCONTACT_TEL = MyBase.Columns("CONTACT_TEL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCustomerId = New Global.System.Data.DataColumn("CustomerId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerId)
            Me.columnCustomerNo = New Global.System.Data.DataColumn("CustomerNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerNo)
            Me.columnTOWN = New Global.System.Data.DataColumn("TOWN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOWN)
            Me.columnCOUNTY = New Global.System.Data.DataColumn("COUNTY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTY)
            Me.columnPOST_CODE = New Global.System.Data.DataColumn("POST_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOST_CODE)
            Me.columnTEL_NO = New Global.System.Data.DataColumn("TEL_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL_NO)
            Me.columnFIRST_NAME = New Global.System.Data.DataColumn("FIRST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRST_NAME)
            Me.columnSURNAME = New Global.System.Data.DataColumn("SURNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSURNAME)
            Me.columnCOMPANY = New Global.System.Data.DataColumn("COMPANY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPANY)
            Me.columnContact_Email = New Global.System.Data.DataColumn("Contact_Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_Email)
            Me.columnCONTACT_TEL = New Global.System.Data.DataColumn("CONTACT_TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACT_TEL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCustomerId}, true))
            Me.columnCustomerId.AutoIncrement = true
            Me.columnCustomerId.AllowDBNull = false
            Me.columnCustomerId.ReadOnly = true
            Me.columnCustomerId.Unique = true
            Me.columnTOWN.MaxLength = 50
            Me.columnCOUNTY.MaxLength = 50
            Me.columnPOST_CODE.MaxLength = 50
            Me.columnTEL_NO.MaxLength = 50
            Me.columnFIRST_NAME.MaxLength = 50
            Me.columnSURNAME.MaxLength = 50
            Me.columnCOMPANY.MaxLength = 50
            Me.columnContact_Email.MaxLength = 50
            Me.columnCONTACT_TEL.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGetCustomerByVirtualListviewIndexRow() As GetCustomerByVirtualListviewIndexRow
            Return CType(Me.NewRow,GetCustomerByVirtualListviewIndexRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetCustomerByVirtualListviewIndexRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetCustomerByVirtualListviewIndexRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GetCustomerByVirtualListviewIndexRowChangedEvent) Is Nothing) Then
                RaiseEvent GetCustomerByVirtualListviewIndexRowChanged(Me, New GetCustomerByVirtualListviewIndexRowChangeEvent(CType(e.Row,GetCustomerByVirtualListviewIndexRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GetCustomerByVirtualListviewIndexRowChangingEvent) Is Nothing) Then
                RaiseEvent GetCustomerByVirtualListviewIndexRowChanging(Me, New GetCustomerByVirtualListviewIndexRowChangeEvent(CType(e.Row,GetCustomerByVirtualListviewIndexRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetCustomerByVirtualListviewIndexRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetCustomerByVirtualListviewIndexRowDeleted(Me, New GetCustomerByVirtualListviewIndexRowChangeEvent(CType(e.Row,GetCustomerByVirtualListviewIndexRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetCustomerByVirtualListviewIndexRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetCustomerByVirtualListviewIndexRowDeleting(Me, New GetCustomerByVirtualListviewIndexRowChangeEvent(CType(e.Row,GetCustomerByVirtualListviewIndexRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGetCustomerByVirtualListviewIndexRow(ByVal row As GetCustomerByVirtualListviewIndexRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCustomer = New dsCustomer()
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
            attribute2.FixedValue = "GetCustomerByVirtualListviewIndexDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
    Public Class GetCustomerByVirtualListviewIndexRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetCustomerByVirtualListviewIndex As GetCustomerByVirtualListviewIndexDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetCustomerByVirtualListviewIndex = CType(Me.Table,GetCustomerByVirtualListviewIndexDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerId() As Integer
            Get
                Return CType(Me(Me.tableGetCustomerByVirtualListviewIndex.CustomerIdColumn),Integer)
            End Get
            Set
                Me(Me.tableGetCustomerByVirtualListviewIndex.CustomerIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerByVirtualListviewIndex.CustomerNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerNo' in table 'GetCustomerByVirtualListviewIndex' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerByVirtualListviewIndex.CustomerNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOWN() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerByVirtualListviewIndex.TOWNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOWN' in table 'GetCustomerByVirtualListviewIndex' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerByVirtualListviewIndex.TOWNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COUNTY() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerByVirtualListviewIndex.COUNTYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COUNTY' in table 'GetCustomerByVirtualListviewIndex' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerByVirtualListviewIndex.COUNTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POST_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerByVirtualListviewIndex.POST_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POST_CODE' in table 'GetCustomerByVirtualListviewIndex' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerByVirtualListviewIndex.POST_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEL_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerByVirtualListviewIndex.TEL_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEL_NO' in table 'GetCustomerByVirtualListviewIndex' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerByVirtualListviewIndex.TEL_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIRST_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerByVirtualListviewIndex.FIRST_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIRST_NAME' in table 'GetCustomerByVirtualListviewIndex' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerByVirtualListviewIndex.FIRST_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SURNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerByVirtualListviewIndex.SURNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SURNAME' in table 'GetCustomerByVirtualListviewIndex' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerByVirtualListviewIndex.SURNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMPANY() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerByVirtualListviewIndex.COMPANYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPANY' in table 'GetCustomerByVirtualListviewIndex' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerByVirtualListviewIndex.COMPANYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact_Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerByVirtualListviewIndex.Contact_EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_Email' in table 'GetCustomerByVirtualListviewIndex' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerByVirtualListviewIndex.Contact_EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTACT_TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerByVirtualListviewIndex.CONTACT_TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTACT_TEL' in table 'GetCustomerByVirtualListviewIndex' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerByVirtualListviewIndex.CONTACT_TELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNoNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerByVirtualListviewIndex.CustomerNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNoNull()
            Me(Me.tableGetCustomerByVirtualListviewIndex.CustomerNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOWNNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerByVirtualListviewIndex.TOWNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOWNNull()
            Me(Me.tableGetCustomerByVirtualListviewIndex.TOWNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOUNTYNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerByVirtualListviewIndex.COUNTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOUNTYNull()
            Me(Me.tableGetCustomerByVirtualListviewIndex.COUNTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOST_CODENull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerByVirtualListviewIndex.POST_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOST_CODENull()
            Me(Me.tableGetCustomerByVirtualListviewIndex.POST_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEL_NONull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerByVirtualListviewIndex.TEL_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEL_NONull()
            Me(Me.tableGetCustomerByVirtualListviewIndex.TEL_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIRST_NAMENull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerByVirtualListviewIndex.FIRST_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIRST_NAMENull()
            Me(Me.tableGetCustomerByVirtualListviewIndex.FIRST_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSURNAMENull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerByVirtualListviewIndex.SURNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSURNAMENull()
            Me(Me.tableGetCustomerByVirtualListviewIndex.SURNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOMPANYNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerByVirtualListviewIndex.COMPANYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOMPANYNull()
            Me(Me.tableGetCustomerByVirtualListviewIndex.COMPANYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContact_EmailNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerByVirtualListviewIndex.Contact_EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContact_EmailNull()
            Me(Me.tableGetCustomerByVirtualListviewIndex.Contact_EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONTACT_TELNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerByVirtualListviewIndex.CONTACT_TELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONTACT_TELNull()
            Me(Me.tableGetCustomerByVirtualListviewIndex.CONTACT_TELColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GetCustomerByIdRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetCustomerByIdRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetCustomerByIdRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetCustomerByIdRow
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
    Public Class GetCustomerByVirtualListviewIndexRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetCustomerByVirtualListviewIndexRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetCustomerByVirtualListviewIndexRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetCustomerByVirtualListviewIndexRow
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

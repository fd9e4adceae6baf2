Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Tax"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class Tax
    Inherits Global.System.Data.DataSet
    
    Private tableTaxRates As TaxRatesDataTable
    
    Private tableGetVatRatesFormatted As GetVatRatesFormattedDataTable
    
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
            If (Not (ds.Tables("TaxRates")) Is Nothing) Then
                MyBase.Tables.Add(New TaxRatesDataTable(ds.Tables("TaxRates")))
            End If
            If (Not (ds.Tables("GetVatRatesFormatted")) Is Nothing) Then
                MyBase.Tables.Add(New GetVatRatesFormattedDataTable(ds.Tables("GetVatRatesFormatted")))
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
    Public ReadOnly Property TaxRates() As TaxRatesDataTable
        Get
            Return Me.tableTaxRates
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetVatRatesFormatted() As GetVatRatesFormattedDataTable
        Get
            Return Me.tableGetVatRatesFormatted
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
        Dim cln As Tax = CType(MyBase.Clone,Tax)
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
            If (Not (ds.Tables("TaxRates")) Is Nothing) Then
                MyBase.Tables.Add(New TaxRatesDataTable(ds.Tables("TaxRates")))
            End If
            If (Not (ds.Tables("GetVatRatesFormatted")) Is Nothing) Then
                MyBase.Tables.Add(New GetVatRatesFormattedDataTable(ds.Tables("GetVatRatesFormatted")))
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
        Me.tableTaxRates = CType(MyBase.Tables("TaxRates"),TaxRatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTaxRates) Is Nothing) Then
                Me.tableTaxRates.InitVars
            End If
        End If
        Me.tableGetVatRatesFormatted = CType(MyBase.Tables("GetVatRatesFormatted"),GetVatRatesFormattedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetVatRatesFormatted) Is Nothing) Then
                Me.tableGetVatRatesFormatted.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Tax"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Tax.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTaxRates = New TaxRatesDataTable()
        MyBase.Tables.Add(Me.tableTaxRates)
        Me.tableGetVatRatesFormatted = New GetVatRatesFormattedDataTable()
        MyBase.Tables.Add(Me.tableGetVatRatesFormatted)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTaxRates() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetVatRatesFormatted() As Boolean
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
        Dim ds As Tax = New Tax()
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
    
    Public Shared Function GetTaxDataReader() As DataTableReader
        '*******************************************************************************
        ' Name:	
        '		GetTaxDataReader
        ' Description:	
        '		Get Data Reader
        '
        ' Parameters:
        '		None
        '*******************************************************************************
        Dim lcReader As DataTableReader
        Dim cn As New SqlClient.SqlConnection(Globals.GetConnString())

        Try
            Dim taxRatesTableAdapter As TaxTableAdapters.TaxRatesTableAdapter = New TaxTableAdapters.TaxRatesTableAdapter()
            taxRatesTableAdapter.Connection = cn
            Dim oTaxTable As TaxRatesDataTable = New TaxRatesDataTable()
            taxRatesTableAdapter.Fill(oTaxTable)
            lcReader = oTaxTable.CreateDataReader()
        Catch ex As Exception
            lcReader = Nothing
        Finally
            cn.Close()
        End Try

        Return lcReader

    End Function

    Public Function GetTaxRateByCode(ByVal TaxCode As String) As Decimal
        Dim cn As New SqlClient.SqlConnection(Globals.GetConnString())

        Try
            Dim taxTableAdapter As New RenreTo.TaxTableAdapters.TaxRatesTableAdapter
            Dim oTable As New TaxRatesDataTable

            taxTableAdapter.Connection = cn

            Return taxTableAdapter.GetTaxRateByTaxCode(TaxCode)

        Catch ex As Exception
            Throw
        Finally
            cn.Close()
        End Try
    End Function
    Public Function GetTaxRateById(ByVal TaxId As Integer) As Decimal
        Dim cn As New SqlClient.SqlConnection(Globals.GetConnString())

        Try
            Dim taxTableAdapter As New RenreTo.TaxTableAdapters.TaxRatesTableAdapter
            Dim oTable As New TaxRatesDataTable

            taxTableAdapter.Connection = cn

            Return taxTableAdapter.GetTaxRate(TaxId)

        Catch ex As Exception
            Throw ex
        Finally
            cn.Close()
        End Try
    End Function

    Public Function GetTaxRate(ByVal TaxId As Integer) As Decimal
        Dim cn As New SqlClient.SqlConnection(Globals.GetConnString())

        Try
            Dim taxTableAdapter As New RenreTo.TaxTableAdapters.TaxRatesTableAdapter
            Dim oTable As New TaxRatesDataTable

            taxTableAdapter.Connection = cn

            Return taxTableAdapter.GetTaxRate(TaxId)

        Catch ex As Exception
            Throw ex
        Finally
            cn.Close()
        End Try
    End Function

    Public Function GetTaxCode(ByVal TaxId As Integer) As String
        Dim cn As New SqlClient.SqlConnection(Globals.GetConnString())

        Try
            Dim taxTableAdapter As New RenreTo.TaxTableAdapters.TaxRatesTableAdapter
            Dim oTable As New TaxRatesDataTable

            taxTableAdapter.Connection = cn

            Return taxTableAdapter.GetTaxCode(TaxId)
        Catch ex As Exception
            Throw ex
        Finally
            cn.Close()
        End Try
    End Function

    Public Sub GetVatRateFormattedTable(ByRef ds As GetVatRatesFormattedDataTable)
        Dim cn As New SqlClient.SqlConnection(Globals.GetConnString())

        Try
            Dim taxTableAdapter As New RenreTo.TaxTableAdapters.GetVatRatesFormattedTableAdapter()

            taxTableAdapter.Connection = cn
            taxTableAdapter.Fill(ds)

        Catch ex As Exception
            Throw
        Finally
            cn.Close()
        End Try
    End Sub

    Public Sub GetVATRatesTable(ByRef ds As TaxRatesDataTable)
        Dim cn As New SqlClient.SqlConnection(Globals.GetConnString())

        Try
            Dim taxTableAdapter As New RenreTo.TaxTableAdapters.TaxRatesTableAdapter

            taxTableAdapter.Connection = cn
            taxTableAdapter.Fill(ds)

        Catch ex As Exception
            Throw
        Finally
            cn.Close()
        End Try
    End Sub

    Public Sub SetDefaultVATRate(ByVal TaxId As Integer)

        Dim cn As New SqlClient.SqlConnection(Globals.GetConnString())

        Try
            Dim cmd As New SqlClient.SqlCommand

            cmd.Connection = cn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[UpdateDefaultVATRate]"

            'Define Parameters for the Update method
            Dim param1 As New SqlClient.SqlParameter("@TaxId", TaxId)
            cmd.Parameters.Add(param1)
            cn.Open()

            cmd.ExecuteNonQuery()
        Catch ex As Exception
            Throw ex
        Finally
            cn.Close()
        End Try

    End Sub
    Public Function GetDefaultTaxRate() As Integer

        Dim cn As New SqlClient.SqlConnection(Globals.GetConnString())
        Dim iId As Integer
        Try
            Dim cmd As New SqlClient.SqlCommand

            cmd.Connection = cn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[GetDefaultTaxRate]"

            cn.Open()

            iId = cmd.ExecuteScalar()

            Return iId

        Catch ex As Exception
            Throw ex
        Finally
            cn.Close()
        End Try

    End Function
    Public Function GetDefaultTaxId() As Integer

        Dim cn As New SqlClient.SqlConnection(Globals.GetConnString())
        Dim iId As Integer
        Try
            Dim cmd As New SqlClient.SqlCommand

            cmd.Connection = cn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[GetDefaultTaxId]"

            cn.Open()

            iId = cmd.ExecuteScalar()

            Return iId

        Catch ex As Exception
            Throw ex
        Finally
            cn.Close()
        End Try

    End Function

    Public Function GetDefaultTaxCode() As String

        Dim cn As New SqlClient.SqlConnection(Globals.GetConnString())
        Dim strCode As String
        Try
            Dim cmd As New SqlClient.SqlCommand

            cmd.Connection = cn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[GetDefaultTaxCode]"

            cn.Open()

            strCode = cmd.ExecuteScalar()

            Return strCode

        Catch ex As Exception
            Throw ex
        Finally
            cn.Close()
        End Try

    End Function
    Public Function GetTaxIdByTaxCode(ByVal TaxCode As String) As Integer

        Dim cn As New SqlClient.SqlConnection(Globals.GetConnString())
        Dim iId As Integer
        Try
            Dim cmd As New SqlClient.SqlCommand

            cmd.Connection = cn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[GetTaxIdByTaxCode]"

            Dim param1 As New SqlClient.SqlParameter("@TaxCode", TaxCode)
            cmd.Parameters.Add(param1)

            cn.Open()

            iId = cmd.ExecuteScalar()

            Return iId

        Catch ex As Exception
            Throw ex
        Finally
            cn.Close()
        End Try

    End Function

    Public Function IsTaxRateBeingUsed(ByVal TaxId As Integer) As Boolean

        Dim cn As New SqlClient.SqlConnection(Globals.GetConnString())
        Dim iIsBeingUsed As Integer
        Try
            Dim cmd As New SqlClient.SqlCommand

            cmd.Connection = cn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[IsTaxRateBeingUsed]"

            Dim param1 As New SqlClient.SqlParameter("@TaxId", TaxId)
            cmd.Parameters.Add(param1)

            cn.Open()

            iIsBeingUsed = cmd.ExecuteScalar()

            Return iIsBeingUsed

        Catch ex As Exception
            Throw ex
        Finally
            cn.Close()
        End Try

    End Function


    Public Sub UpdateTaxRatesDataTable(ByVal tbl As TaxRatesDataTable)
        Dim cn As New SqlClient.SqlConnection(Globals.GetConnString())

        Try
            Dim adp As New RenreTo.TaxTableAdapters.TaxRatesTableAdapter
            adp.Connection = cn
            adp.Update(tbl)
        Catch ex As Exception
            Throw ex
        Finally
            cn.Close()
        End Try
    End Sub

    Public Sub UpdateProductListToUseDefaultVATCode()
        Dim cn As New SqlClient.SqlConnection(Globals.GetConnString())

        Try
            Dim cmd As New SqlClient.SqlCommand

            cmd.Connection = cn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[UpdateProductListToUseDefaultVATCode]"

            'Define Parameters for the Update method
            Dim param1 As New SqlClient.SqlParameter("@DefaultTaxId", GetDefaultTaxId)
            cmd.Parameters.Add(param1)
            cn.Open()

            cmd.ExecuteNonQuery()
        Catch ex As Exception
            Throw ex
        Finally
            cn.Close()
        End Try
    End Sub

#Region "TaxRatesDataTable"
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TaxRatesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTaxId As Global.System.Data.DataColumn
        
        Private columnTaxCode As Global.System.Data.DataColumn
        
        Private columnTaxRate As Global.System.Data.DataColumn
        
        Private columnTaxDescription As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TaxRates"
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
        Public ReadOnly Property TaxIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDescription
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TaxRatesRow
            Get
                Return CType(Me.Rows(index),TaxRatesRow)
            End Get
        End Property
        
        Public Event TaxRatesRowChanging As TaxRatesRowChangeEventHandler
        
        Public Event TaxRatesRowChanged As TaxRatesRowChangeEventHandler
        
        Public Event TaxRatesRowDeleting As TaxRatesRowChangeEventHandler
        
        Public Event TaxRatesRowDeleted As TaxRatesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTaxRatesRow(ByVal row As TaxRatesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTaxRatesRow(ByVal TaxCode As String, ByVal TaxRate As Double, ByVal TaxDescription As String) As TaxRatesRow
            Dim rowTaxRatesRow As TaxRatesRow = CType(Me.NewRow,TaxRatesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TaxCode, TaxRate, TaxDescription}
            rowTaxRatesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTaxRatesRow)
            Return rowTaxRatesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTaxId(ByVal TaxId As Integer) As TaxRatesRow
            Return CType(Me.Rows.Find(New Object() {TaxId}),TaxRatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TaxRatesDataTable = CType(MyBase.Clone,TaxRatesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TaxRatesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTaxId = MyBase.Columns("TaxId")
            Me.columnTaxCode = MyBase.Columns("TaxCode")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnTaxDescription = MyBase.Columns("TaxDescription")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTaxId = New Global.System.Data.DataColumn("TaxId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxId)
            Me.columnTaxCode = New Global.System.Data.DataColumn("TaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCode)
            Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            Me.columnTaxDescription = New Global.System.Data.DataColumn("TaxDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTaxId}, true))
            Me.columnTaxId.AutoIncrement = true
            Me.columnTaxId.AutoIncrementSeed = -1
            Me.columnTaxId.AutoIncrementStep = -1
            Me.columnTaxId.AllowDBNull = false
            Me.columnTaxId.ReadOnly = true
            Me.columnTaxId.Unique = true
            Me.columnTaxCode.AllowDBNull = false
            Me.columnTaxCode.MaxLength = 3
            Me.columnTaxRate.AllowDBNull = false
            Me.columnTaxDescription.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTaxRatesRow() As TaxRatesRow
            Return CType(Me.NewRow,TaxRatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TaxRatesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TaxRatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TaxRatesRowChanged(Me, New TaxRatesRowChangeEvent(CType(e.Row,TaxRatesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TaxRatesRowChanging(Me, New TaxRatesRowChangeEvent(CType(e.Row,TaxRatesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TaxRatesRowDeleted(Me, New TaxRatesRowChangeEvent(CType(e.Row,TaxRatesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TaxRatesRowDeleting(Me, New TaxRatesRowChangeEvent(CType(e.Row,TaxRatesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTaxRatesRow(ByVal row As TaxRatesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Tax = New Tax()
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
            attribute2.FixedValue = "TaxRatesDataTable"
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
#End Region


#Region "GetVatRatesFormattedDataTable"
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class GetVatRatesFormattedDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTaxId As Global.System.Data.DataColumn
        
        Private columnFormattedDescription As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetVatRatesFormatted"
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
        Public ReadOnly Property TaxIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormattedDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormattedDescription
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetVatRatesFormattedRow
            Get
                Return CType(Me.Rows(index),GetVatRatesFormattedRow)
            End Get
        End Property
        
        Public Event GetVatRatesFormattedRowChanging As GetVatRatesFormattedRowChangeEventHandler
        
        Public Event GetVatRatesFormattedRowChanged As GetVatRatesFormattedRowChangeEventHandler
        
        Public Event GetVatRatesFormattedRowDeleting As GetVatRatesFormattedRowChangeEventHandler
        
        Public Event GetVatRatesFormattedRowDeleted As GetVatRatesFormattedRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetVatRatesFormattedRow(ByVal row As GetVatRatesFormattedRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetVatRatesFormattedRow(ByVal FormattedDescription As String) As GetVatRatesFormattedRow
            Dim rowGetVatRatesFormattedRow As GetVatRatesFormattedRow = CType(Me.NewRow,GetVatRatesFormattedRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FormattedDescription}
            rowGetVatRatesFormattedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetVatRatesFormattedRow)
            Return rowGetVatRatesFormattedRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTaxId(ByVal TaxId As Integer) As GetVatRatesFormattedRow
            Return CType(Me.Rows.Find(New Object() {TaxId}),GetVatRatesFormattedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetVatRatesFormattedDataTable = CType(MyBase.Clone,GetVatRatesFormattedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetVatRatesFormattedDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTaxId = MyBase.Columns("TaxId")
            Me.columnFormattedDescription = MyBase.Columns("FormattedDescription")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTaxId = New Global.System.Data.DataColumn("TaxId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxId)
            Me.columnFormattedDescription = New Global.System.Data.DataColumn("FormattedDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormattedDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTaxId}, true))
            Me.columnTaxId.AutoIncrement = true
            Me.columnTaxId.AllowDBNull = false
            Me.columnTaxId.ReadOnly = true
            Me.columnTaxId.Unique = true
            Me.columnFormattedDescription.ReadOnly = true
            Me.columnFormattedDescription.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGetVatRatesFormattedRow() As GetVatRatesFormattedRow
            Return CType(Me.NewRow,GetVatRatesFormattedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetVatRatesFormattedRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetVatRatesFormattedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GetVatRatesFormattedRowChanged(Me, New GetVatRatesFormattedRowChangeEvent(CType(e.Row,GetVatRatesFormattedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GetVatRatesFormattedRowChanging(Me, New GetVatRatesFormattedRowChangeEvent(CType(e.Row,GetVatRatesFormattedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GetVatRatesFormattedRowDeleted(Me, New GetVatRatesFormattedRowChangeEvent(CType(e.Row,GetVatRatesFormattedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GetVatRatesFormattedRowDeleting(Me, New GetVatRatesFormattedRowChangeEvent(CType(e.Row,GetVatRatesFormattedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGetVatRatesFormattedRow(ByVal row As GetVatRatesFormattedRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Tax = New Tax()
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
            attribute2.FixedValue = "GetVatRatesFormattedDataTable"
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
#End Region

#Region "TaxRatesRow"
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TaxRatesRow
        Inherits Global.System.Data.DataRow
        
        Private tableTaxRates As TaxRatesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTaxRates = CType(Me.Table,TaxRatesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxId() As Integer
            Get
                Return CType(Me(Me.tableTaxRates.TaxIdColumn),Integer)
            End Get
            Set
                Me(Me.tableTaxRates.TaxIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxCode() As String
            Get
                Return CType(Me(Me.tableTaxRates.TaxCodeColumn),String)
            End Get
            Set
                Me(Me.tableTaxRates.TaxCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxRate() As Double
            Get
                Return CType(Me(Me.tableTaxRates.TaxRateColumn),Double)
            End Get
            Set
                Me(Me.tableTaxRates.TaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaxRates.TaxDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDescription' in table 'TaxRates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxRates.TaxDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableTaxRates.TaxDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxDescriptionNull()
            Me(Me.tableTaxRates.TaxDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
#End Region

#Region "GetVatRatesFormattedRow"
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class GetVatRatesFormattedRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetVatRatesFormatted As GetVatRatesFormattedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetVatRatesFormatted = CType(Me.Table,GetVatRatesFormattedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxId() As Integer
            Get
                Return CType(Me(Me.tableGetVatRatesFormatted.TaxIdColumn),Integer)
            End Get
            Set
                Me(Me.tableGetVatRatesFormatted.TaxIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormattedDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetVatRatesFormatted.FormattedDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormattedDescription' in table 'GetVatRatesFormatted' is DBN"& _
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVatRatesFormatted.FormattedDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormattedDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetVatRatesFormatted.FormattedDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormattedDescriptionNull()
            Me(Me.tableGetVatRatesFormatted.FormattedDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
#End Region

#Region "TaxRatesRowChangeEvent"
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TaxRatesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TaxRatesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TaxRatesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TaxRatesRow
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
#End Region

#Region "GetVatRatesFormattedRowChangeEvent"
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GetVatRatesFormattedRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetVatRatesFormattedRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetVatRatesFormattedRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetVatRatesFormattedRow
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
#End Region

    Public Delegate Sub GetVatRatesFormattedRowChangeEventHandler(ByVal sender As Object, ByVal e As GetVatRatesFormattedRowChangeEvent)
    
    Public Delegate Sub TaxRatesRowChangeEventHandler(ByVal sender As Object, ByVal e As TaxRatesRowChangeEvent)
End Class

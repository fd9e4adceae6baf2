Option Strict On
Option Explicit On 

Imports System.Drawing.Printing
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Threading

''' <summary>
''' Data-access component. Designer adapters all use the per-instance conn, whose connection string
''' comes from the "conn.ConnectionString" app setting. Price and stock-difference writes instead go
''' through the shared cn.
''' </summary>
Public Class Stock
    Inherits System.ComponentModel.Component

#Region " Component Designer Generated Code "

    ''' <summary>
    ''' Adding to the container means disposing the container also disposes this component.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' MyClass.New calls this class's own parameterless constructor, so InitializeComponent has
        ' built every adapter before the component is added to the container.
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    ''' <summary>
    ''' Building the component reads "conn.ConnectionString" through AppSettingsReader.GetValue,
    ''' which throws InvalidOperationException when the key is absent, so a missing setting stops
    ''' construction here.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, so other managed objects are
        ' left alone and only the base cleanup runs.
        If disposing Then
            ' Only designer-tracked components are disposed here. conn and cn are not added to
            ' components.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Component.Dispose removes the component from its site and raises Disposed, so
        ' it runs on both paths.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    Friend WithEvents daItemTypes As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' The numbered commands pair with adapters as follows: 1 is daItemTypes, 2 is daSubItemTypes,
    ''' 3 is daGetStockItemsByType, 4 is daStockItem's select, 5 is daGetManufacturers, 6 is
    ''' daGetProductBrief and 7 is daGetVendorsLookup, so the number gives no order of use.
    ''' </summary>
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Every designer command and each command built in the methods below runs on this one
    ''' connection. A reader returned by GetItemsTypes, GetSubItemTypes, GetStockItemsByType or
    ''' GetStockItemsByKeyword holds it open until that reader is closed, and other calls on the
    ''' same instance use the same object meanwhile.
    ''' </summary>
    Friend WithEvents conn As System.Data.SqlClient.SqlConnection
    Friend WithEvents daSubItemTypes As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents daGetStockItemsByType As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents daStockItem As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents DsItem1 As dsItem
    Friend WithEvents daGetManufacturers As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand5 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DsGetManufacturers1 As dsGetManufacturers
    Friend WithEvents DsItemTypes1 As dsItemTypes
    Friend WithEvents DsGetSubItemsByParentType1 As dsGetSubItemsByParentType
    Friend WithEvents daGetVendorsLookup As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand7 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DsVendorsLookup1 As dsVendorsLookup
    Friend WithEvents SqlSelectCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents daGetProductBrief As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand6 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DsProductBrief1 As dsProductBrief
    Friend WithEvents SqlSelectCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DsGetProductBrief1 As dsGetProductBrief
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim appSettingsReader As System.Configuration.AppSettingsReader = New System.Configuration.AppSettingsReader
        Me.daItemTypes = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.conn = New System.Data.SqlClient.SqlConnection
        Me.daSubItemTypes = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
        Me.daGetStockItemsByType = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand3 = New System.Data.SqlClient.SqlCommand
        Me.daStockItem = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.daGetManufacturers = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand5 = New System.Data.SqlClient.SqlCommand
        Me.daGetVendorsLookup = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand7 = New System.Data.SqlClient.SqlCommand
        Me.daGetProductBrief = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand6 = New System.Data.SqlClient.SqlCommand
        Me.DsGetManufacturers1 = New RenreTo.dsGetManufacturers
        Me.DsItemTypes1 = New RenreTo.dsItemTypes
        Me.DsGetSubItemsByParentType1 = New RenreTo.dsGetSubItemsByParentType
        Me.DsVendorsLookup1 = New RenreTo.dsVendorsLookup
        Me.DsProductBrief1 = New RenreTo.dsProductBrief
        Me.DsGetProductBrief1 = New RenreTo.dsGetProductBrief
        Me.DsItem1 = New RenreTo.dsItem
        CType(Me.DsGetManufacturers1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsItemTypes1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetSubItemsByParentType1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsVendorsLookup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsProductBrief1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetProductBrief1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'daItemTypes
        '
        Me.daItemTypes.SelectCommand = Me.SqlSelectCommand1
        Me.daItemTypes.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "SelectItemTypes", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("TYPE_ID", "TYPE_ID"), New System.Data.Common.DataColumnMapping("TYPE", "TYPE"), New System.Data.Common.DataColumnMapping("PRIVATE", "PRIVATE")})})
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[SelectItemTypes]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.conn
        Me.SqlSelectCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing)})
        '
        'conn
        '
        Me.conn.ConnectionString = CType(appSettingsReader.GetValue("conn.ConnectionString", GetType(System.String)), String)
        Me.conn.FireInfoMessageEventOnUserErrors = False
        '
        'daSubItemTypes
        '
        Me.daSubItemTypes.SelectCommand = Me.SqlSelectCommand2
        Me.daSubItemTypes.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GetSubItemsByParentType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("SUB_TYPE", "SUB_TYPE"), New System.Data.Common.DataColumnMapping("PARENT_TYPE_ID", "PARENT_TYPE_ID")})})
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "[GetSubItemsByParentType]"
        Me.SqlSelectCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand2.Connection = Me.conn
        Me.SqlSelectCommand2.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@ParentTypeId", System.Data.SqlDbType.Int, 4)})
        '
        'daGetStockItemsByType
        '
        Me.daGetStockItemsByType.SelectCommand = Me.SqlSelectCommand3
        Me.daGetStockItemsByType.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GetStockItemsByType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("STOCK_CODE", "STOCK_CODE"), New System.Data.Common.DataColumnMapping("MANUFACTURER_NAME", "MANUFACTURER_NAME"), New System.Data.Common.DataColumnMapping("SUB_TYPE", "SUB_TYPE"), New System.Data.Common.DataColumnMapping("DESCRIPTION", "DESCRIPTION"), New System.Data.Common.DataColumnMapping("VENDOR_NAME", "VENDOR_NAME"), New System.Data.Common.DataColumnMapping("RetailPrice", "RetailPrice"), New System.Data.Common.DataColumnMapping("RetailIncVATPrice", "RetailIncVATPrice"), New System.Data.Common.DataColumnMapping("STOCK_LEVEL", "STOCK_LEVEL"), New System.Data.Common.DataColumnMapping("WEB_INFO", "WEB_INFO"), New System.Data.Common.DataColumnMapping("PRICE_CHANGE_DATE", "PRICE_CHANGE_DATE"), New System.Data.Common.DataColumnMapping("MIN_STOCK_LEVEL", "MIN_STOCK_LEVEL"), New System.Data.Common.DataColumnMapping("DISCONTINUED", "DISCONTINUED")})})
        '
        'SqlSelectCommand3
        '
        Me.SqlSelectCommand3.CommandText = "[GetStockItemsByType]"
        Me.SqlSelectCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand3.Connection = Me.conn
        Me.SqlSelectCommand3.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@ItemType", System.Data.SqlDbType.NVarChar, 10), New System.Data.SqlClient.SqlParameter("@SubItemType", System.Data.SqlDbType.NVarChar, 10), New System.Data.SqlClient.SqlParameter("@ViewDiscontinued", System.Data.SqlDbType.VarChar, 1)})
        '
        'daStockItem
        '
        Me.daStockItem.InsertCommand = Me.SqlInsertCommand1
        Me.daStockItem.SelectCommand = Me.SqlSelectCommand4
        Me.daStockItem.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GetItemDetailsBySKU", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("StockId", "StockId"), New System.Data.Common.DataColumnMapping("StockCode", "StockCode"), New System.Data.Common.DataColumnMapping("DESCRIPTION", "DESCRIPTION"), New System.Data.Common.DataColumnMapping("TYPE_ID", "TYPE_ID"), New System.Data.Common.DataColumnMapping("MAUN_ID", "MAUN_ID"), New System.Data.Common.DataColumnMapping("MANU_STOCK_CODE", "MANU_STOCK_CODE"), New System.Data.Common.DataColumnMapping("COST_PRICE", "COST_PRICE"), New System.Data.Common.DataColumnMapping("MARKUP", "MARKUP"), New System.Data.Common.DataColumnMapping("COMMENTS", "COMMENTS"), New System.Data.Common.DataColumnMapping("STOCK_LEVEL", "STOCK_LEVEL"), New System.Data.Common.DataColumnMapping("DISCONTINUED", "DISCONTINUED"), New System.Data.Common.DataColumnMapping("MIN_STOCK_LEVEL", "MIN_STOCK_LEVEL"), New System.Data.Common.DataColumnMapping("WEB_INFO", "WEB_INFO"), New System.Data.Common.DataColumnMapping("SUB_TYPE_ID", "SUB_TYPE_ID"), New System.Data.Common.DataColumnMapping("PRICE_CHANGE_DATE", "PRICE_CHANGE_DATE"), New System.Data.Common.DataColumnMapping("VENDOR_STOCK_CODE", "VENDOR_STOCK_CODE"), New System.Data.Common.DataColumnMapping("EAN_CODE", "EAN_CODE"), New System.Data.Common.DataColumnMapping("WEB_INFO_PIC_CHANGED", "WEB_INFO_PIC_CHANGED"), New System.Data.Common.DataColumnMapping("ORDER_AMOUNT", "ORDER_AMOUNT"), New System.Data.Common.DataColumnMapping("ReorderWhenLow", "ReorderWhenLow"), New System.Data.Common.DataColumnMapping("VendorId", "VendorId"), New System.Data.Common.DataColumnMapping("Vendor_Name", "Vendor_Name"), New System.Data.Common.DataColumnMapping("Retail_Margin", "Retail_Margin"), New System.Data.Common.DataColumnMapping("Trade_Margin", "Trade_Margin"), New System.Data.Common.DataColumnMapping("TaxId", "TaxId")})})
        Me.daStockItem.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "dbo.InsertStockItem"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.conn
        Me.SqlInsertCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@STOCK_CODE", System.Data.SqlDbType.Int, 4, "StockId"), New System.Data.SqlClient.SqlParameter("@DESCRIPTION", System.Data.SqlDbType.NVarChar, 255, "DESCRIPTION"), New System.Data.SqlClient.SqlParameter("@TYPE_ID", System.Data.SqlDbType.Int, 4, "TYPE_ID"), New System.Data.SqlClient.SqlParameter("@MAUN_ID", System.Data.SqlDbType.Int, 4, "MAUN_ID"), New System.Data.SqlClient.SqlParameter("@MANU_STOCK_CODE", System.Data.SqlDbType.NVarChar, 50, "MANU_STOCK_CODE"), New System.Data.SqlClient.SqlParameter("@COST_PRICE", System.Data.SqlDbType.Money, 8, "COST_PRICE"), New System.Data.SqlClient.SqlParameter("@MARKUP", System.Data.SqlDbType.Real, 4, "MARKUP"), New System.Data.SqlClient.SqlParameter("@VendorId", System.Data.SqlDbType.Int, 4, "VendorId"), New System.Data.SqlClient.SqlParameter("@COMMENTS", System.Data.SqlDbType.NVarChar, 255, "COMMENTS"), New System.Data.SqlClient.SqlParameter("@STOCK_LEVEL", System.Data.SqlDbType.Int, 4, "STOCK_LEVEL"), New System.Data.SqlClient.SqlParameter("@DISCONTINUED", System.Data.SqlDbType.Bit, 1, "DISCONTINUED"), New System.Data.SqlClient.SqlParameter("@MIN_STOCK_LEVEL", System.Data.SqlDbType.Int, 4, "MIN_STOCK_LEVEL"), New System.Data.SqlClient.SqlParameter("@WEB_INFO", System.Data.SqlDbType.Bit, 1, "WEB_INFO"), New System.Data.SqlClient.SqlParameter("@SUB_TYPE_ID", System.Data.SqlDbType.Int, 4, "SUB_TYPE_ID"), New System.Data.SqlClient.SqlParameter("@PRICE_CHANGE_DATE", System.Data.SqlDbType.DateTime, 8, "PRICE_CHANGE_DATE"), New System.Data.SqlClient.SqlParameter("@VENDOR_STOCK_CODE", System.Data.SqlDbType.NVarChar, 50, "VENDOR_STOCK_CODE"), New System.Data.SqlClient.SqlParameter("@EAN_CODE", System.Data.SqlDbType.NVarChar, 50, "EAN_CODE"), New System.Data.SqlClient.SqlParameter("@WEB_INFO_PIC_CHANGED", System.Data.SqlDbType.Bit, 1, "WEB_INFO_PIC_CHANGED"), New System.Data.SqlClient.SqlParameter("@ORDER_AMOUNT", System.Data.SqlDbType.Int, 4, "ORDER_AMOUNT"), New System.Data.SqlClient.SqlParameter("@ReorderWhenLow", System.Data.SqlDbType.Bit, 1, "ReorderWhenLow")})
        '
        'SqlSelectCommand4
        '
        Me.SqlSelectCommand4.CommandText = "dbo.GetItemDetailsBySKU"
        Me.SqlSelectCommand4.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand4.Connection = Me.conn
        Me.SqlSelectCommand4.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@SKU", System.Data.SqlDbType.Int, 4)})
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "dbo.UpdateItem"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.conn
        Me.SqlUpdateCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@StockId", System.Data.SqlDbType.Int, 4, "StockId"), New System.Data.SqlClient.SqlParameter("@DESCRIPTION", System.Data.SqlDbType.NVarChar, 255, "DESCRIPTION"), New System.Data.SqlClient.SqlParameter("@TYPE_ID", System.Data.SqlDbType.Int, 4, "TYPE_ID"), New System.Data.SqlClient.SqlParameter("@MAUN_ID", System.Data.SqlDbType.Int, 4, "MAUN_ID"), New System.Data.SqlClient.SqlParameter("@MANU_STOCK_CODE", System.Data.SqlDbType.NVarChar, 50, "MANU_STOCK_CODE"), New System.Data.SqlClient.SqlParameter("@COST_PRICE", System.Data.SqlDbType.Money, 8, "COST_PRICE"), New System.Data.SqlClient.SqlParameter("@MARKUP", System.Data.SqlDbType.Real, 4, "MARKUP"), New System.Data.SqlClient.SqlParameter("@VendorId", System.Data.SqlDbType.Int, 4, "VendorId"), New System.Data.SqlClient.SqlParameter("@COMMENTS", System.Data.SqlDbType.NVarChar, 255, "COMMENTS"), New System.Data.SqlClient.SqlParameter("@STOCK_LEVEL", System.Data.SqlDbType.Int, 4, "STOCK_LEVEL"), New System.Data.SqlClient.SqlParameter("@DISCONTINUED", System.Data.SqlDbType.Bit, 1, "DISCONTINUED"), New System.Data.SqlClient.SqlParameter("@MIN_STOCK_LEVEL", System.Data.SqlDbType.Int, 4, "MIN_STOCK_LEVEL"), New System.Data.SqlClient.SqlParameter("@WEB_INFO", System.Data.SqlDbType.Bit, 1, "WEB_INFO"), New System.Data.SqlClient.SqlParameter("@SUB_TYPE_ID", System.Data.SqlDbType.Int, 4, "SUB_TYPE_ID"), New System.Data.SqlClient.SqlParameter("@PRICE_CHANGE_DATE", System.Data.SqlDbType.DateTime, 8, "PRICE_CHANGE_DATE"), New System.Data.SqlClient.SqlParameter("@VENDOR_STOCK_CODE", System.Data.SqlDbType.NVarChar, 50, "VENDOR_STOCK_CODE"), New System.Data.SqlClient.SqlParameter("@EAN_CODE", System.Data.SqlDbType.NVarChar, 50, "EAN_CODE"), New System.Data.SqlClient.SqlParameter("@WEB_INFO_PIC_CHANGED", System.Data.SqlDbType.Bit, 1, "WEB_INFO_PIC_CHANGED"), New System.Data.SqlClient.SqlParameter("@ORDER_AMOUNT", System.Data.SqlDbType.Int, 4, "ORDER_AMOUNT"), New System.Data.SqlClient.SqlParameter("@ReorderWhenLow", System.Data.SqlDbType.Bit, 1, "ReorderWhenLow"), New System.Data.SqlClient.SqlParameter("@Retail_Margin", System.Data.SqlDbType.Float, 8, "Retail_Margin"), New System.Data.SqlClient.SqlParameter("@Trade_Margin", System.Data.SqlDbType.Float, 8, "Trade_Margin"), New System.Data.SqlClient.SqlParameter("@TaxId", System.Data.SqlDbType.Int, 4, "TaxId")})
        '
        'daGetManufacturers
        '
        Me.daGetManufacturers.SelectCommand = Me.SqlSelectCommand5
        Me.daGetManufacturers.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "SelectManufacturers", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("MAUN_ID", "MAUN_ID"), New System.Data.Common.DataColumnMapping("MANUFACTURER_NAME", "MANUFACTURER_NAME")})})
        '
        'SqlSelectCommand5
        '
        Me.SqlSelectCommand5.CommandText = "[SelectManufacturers]"
        Me.SqlSelectCommand5.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand5.Connection = Me.conn
        Me.SqlSelectCommand5.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing)})
        '
        'daGetVendorsLookup
        '
        Me.daGetVendorsLookup.SelectCommand = Me.SqlSelectCommand7
        Me.daGetVendorsLookup.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GetVebdorsLookup", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("VENDOR_ID", "VENDOR_ID"), New System.Data.Common.DataColumnMapping("VENDOR_NAME", "VENDOR_NAME")})})
        '
        'SqlSelectCommand7
        '
        Me.SqlSelectCommand7.CommandText = "[GetVebdorsLookup]"
        Me.SqlSelectCommand7.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand7.Connection = Me.conn
        Me.SqlSelectCommand7.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing)})
        '
        'daGetProductBrief
        '
        Me.daGetProductBrief.SelectCommand = Me.SqlSelectCommand6
        Me.daGetProductBrief.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GetProductBrief", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("STOCK_CODE", "STOCK_CODE"), New System.Data.Common.DataColumnMapping("DESCRIPTION", "DESCRIPTION"), New System.Data.Common.DataColumnMapping("ExVatPrice", "ExVatPrice")})})
        '
        'SqlSelectCommand6
        '
        Me.SqlSelectCommand6.CommandText = "[GetProductBrief]"
        Me.SqlSelectCommand6.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand6.Connection = Me.conn
        Me.SqlSelectCommand6.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@SearchTerm", System.Data.SqlDbType.VarChar, 20)})
        '
        'DsGetManufacturers1
        '
        Me.DsGetManufacturers1.DataSetName = "dsGetManufacturers"
        Me.DsGetManufacturers1.Locale = New System.Globalization.CultureInfo("en-GB")
        Me.DsGetManufacturers1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsItemTypes1
        '
        Me.DsItemTypes1.DataSetName = "dsItemTypes"
        Me.DsItemTypes1.Locale = New System.Globalization.CultureInfo("en-GB")
        Me.DsItemTypes1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsGetSubItemsByParentType1
        '
        Me.DsGetSubItemsByParentType1.DataSetName = "dsGetSubItemsByParentType"
        Me.DsGetSubItemsByParentType1.Locale = New System.Globalization.CultureInfo("en-GB")
        Me.DsGetSubItemsByParentType1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsVendorsLookup1
        '
        Me.DsVendorsLookup1.DataSetName = "dsVendorsLookup"
        Me.DsVendorsLookup1.Locale = New System.Globalization.CultureInfo("en-GB")
        Me.DsVendorsLookup1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsProductBrief1
        '
        Me.DsProductBrief1.DataSetName = "dsProductBrief"
        Me.DsProductBrief1.Locale = New System.Globalization.CultureInfo("en-GB")
        Me.DsProductBrief1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsGetProductBrief1
        '
        Me.DsGetProductBrief1.DataSetName = "dsGetProductBrief"
        Me.DsGetProductBrief1.Locale = New System.Globalization.CultureInfo("en-GB")
        Me.DsGetProductBrief1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsItem1
        '
        Me.DsItem1.DataSetName = "dsItem"
        Me.DsItem1.Locale = New System.Globalization.CultureInfo("en-GB")
        Me.DsItem1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        CType(Me.DsGetManufacturers1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsItemTypes1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetSubItemsByParentType1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsVendorsLookup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsProductBrief1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetProductBrief1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsItem1, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region


#Region "SPECIALIST PROPERTIES AND METHODS"

    ''' <summary>
    ''' One connection shared by every Stock instance, built when the type initialises.
    ''' UpdateItemPrice and UpdateStockDifference lock on it with Monitor, so those writes run one
    ''' at a time across all instances and threads.
    ''' </summary>
    Public Shared cn As New SqlClient.SqlConnection(Globals.GetConnString())

#End Region

#Region " IMPLEMENTED PROPERTIES AND METHODS "

    ''' <summary>
    ''' The SKU is taken as text and sent as NVarChar, unlike the lookups below that take an Integer
    ''' SKU.
    ''' </summary>
    Public Function ItemExists(ByVal SKU As String) As Boolean

        Try

            ' The Finally runs on every exit, including the Return inside the Try, so CloseConn is
            ' called after the scalar has been read but before the caller sees the result.
            Globals.OpenConn(Me.conn)
            Dim cmd As New SqlClient.SqlCommand
            cmd.Connection = Me.conn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[StockItemExists]"
            Dim param As New SqlClient.SqlParameter("@SKU", SqlDbType.NVarChar)
            param.Value = SKU
            cmd.Parameters.Add(param)
            ' A null scalar converts to False, so an SKU with no result reads as not existing.
            Return CBool(cmd.ExecuteScalar())
        Catch ex As Exception
            Throw ex
        Finally
            Globals.CloseConn(Me.conn)
        End Try

    End Function

    ''' <summary>
    ''' The SKU comes back as text. An integer scalar is converted by CStr to its decimal digits,
    ''' for example 1234 becomes "1234".
    ''' </summary>
    Public Function GetSKUFromEAN(ByVal EAN As String) As String

        Try
            Globals.OpenConn(Me.conn)
            Dim cmd As New SqlClient.SqlCommand
            cmd.Connection = Me.conn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[GetSKUFromEAN]"
            Dim param As New SqlClient.SqlParameter("@EAN", SqlDbType.NVarChar)
            param.Value = EAN
            cmd.Parameters.Add(param)
            ' When the procedure returns no row, ExecuteScalar gives Nothing and CStr passes it
            ' through, so callers receive Nothing.
            Return CStr(cmd.ExecuteScalar())
        Catch ex As Exception
            Throw ex
        Finally
            Globals.CloseConn(Me.conn)
        End Try

    End Function

    ''' <summary>
    ''' This write goes through the shared cn rather than Me.conn, so it is serialised with
    ''' UpdateStockDifference across every Stock instance.
    ''' </summary>
    Public Sub UpdateItemPrice(ByVal SKU As Integer, ByVal Price As Decimal)

        Try
            ' Taking the lock before opening means only one caller can have the shared connection
            ' open at a time.
            Monitor.Enter(cn)
            Globals.OpenConn(cn)
            Dim cmd As New SqlClient.SqlCommand
            cmd.Connection = cn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[UpdateItemPrice]"
            Dim param1 As New SqlClient.SqlParameter("@SKU", SqlDbType.Int)
            Dim param2 As New SqlClient.SqlParameter("@Price", SqlDbType.Money)
            param1.Value = SKU
            cmd.Parameters.Add(param1)
            param2.Value = Price
            cmd.Parameters.Add(param2)
            ' The affected-row count is discarded, so an SKU that matches no row completes without
            ' any sign.
            cmd.ExecuteNonQuery()
            ' Returning from inside the Try still runs the Finally, so the lock is released on
            ' this path too.
            Return
        Catch ex As Exception
            Throw ex
        Finally
            ' The shared connection is closed while the lock is still held, so the next caller to
            ' enter always finds it closed.
            Globals.CloseConn(Stock.cn)
            ' Monitor.Exit has to run on the thread that called Enter. Placing it last in the
            ' Finally means every path through the Try, both normal and thrown, releases the lock.
            Monitor.Exit(cn)
        End Try

    End Sub

    ''' <summary>
    ''' An unknown id gives a Nothing scalar, which CStr passes through, so callers get Nothing
    ''' rather than an empty string.
    ''' </summary>
    Public Function GetSubTypeBySubTypeId(ByVal SubTypeId As Integer) As String

        Try

            Globals.OpenConn(Me.conn)
            Dim cmd As New SqlClient.SqlCommand
            cmd.Connection = Me.conn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[GetItemSubTypeBySubTypeId]"
            Dim param As New SqlClient.SqlParameter("@SubTypeId", SqlDbType.Int)
            param.Value = SubTypeId
            cmd.Parameters.Add(param)
            Return CStr(cmd.ExecuteScalar())
        Catch ex As Exception
            Throw ex
        Finally
            Globals.CloseConn(Me.conn)
        End Try

    End Function

    ''' <summary>
    ''' This works the same way as GetSubTypeBySubTypeId against the type table. A missing id
    ''' returns Nothing.
    ''' </summary>
    Public Function GetTypeByTypeId(ByVal TypeId As Integer) As String

        Try

            Globals.OpenConn(Me.conn)
            Dim cmd As New SqlClient.SqlCommand
            cmd.Connection = Me.conn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[GetItemTypeByTypeId]"
            Dim param As New SqlClient.SqlParameter("@TypeId", SqlDbType.Int)
            param.Value = TypeId
            cmd.Parameters.Add(param)
            Return CStr(cmd.ExecuteScalar())
        Catch ex As Exception
            Throw ex
        Finally
            Globals.CloseConn(Me.conn)
        End Try

    End Function

    ''' <summary>
    ''' Update sends rows one at a time and accepts each one as it succeeds. If a row fails, the
    ''' rows already sent stay written and unchanged in ds, and later rows are not sent. A second
    ''' call with no new edits sends nothing.
    ''' </summary>
    Public Sub UpdateStockItem(ByVal ds As dsItem)

        Try

            Globals.OpenConn(Me.conn)
            ' Added rows go to InsertStockItem and modified rows go to UpdateItem. No
            ' DeleteCommand is set, so Update throws if ds contains deleted rows. The insert does
            ' not send Retail_Margin, Trade_Margin or TaxId; only the update does.
            Me.daStockItem.Update(ds.ITEMS)

        Catch ex As Exception
            Throw ex
        Finally
            ' Closing an already closed SqlConnection does nothing, so this is harmless even if
            ' opening never succeeded.
            Me.conn.Close()
        End Try

    End Sub

    Public Sub UpdateStockDifference( _
        ByVal SKU As Integer, _
        ByVal Qty As Integer)

        Try
            ' This is the same lock object as in UpdateItemPrice, so a price write and a
            ' stock-difference write never overlap on cn.
            Monitor.Enter(cn)
            Globals.OpenConn(cn)
            Dim cmd As New SqlClient.SqlCommand
            cmd.Connection = cn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[UpdateStockDifference]"
            Dim param1 As New SqlClient.SqlParameter("@SKU", SqlDbType.Int)
            Dim param2 As New SqlClient.SqlParameter("@StockDifference", SqlDbType.Int)
            param1.Value = SKU
            cmd.Parameters.Add(param1)
            param2.Value = Qty
            cmd.Parameters.Add(param2)
            cmd.ExecuteNonQuery()
            Return
        Catch ex As Exception
            Throw ex
        Finally
            ' The connection is closed before the lock is released, in the same order as
            ' UpdateItemPrice, so no other caller can see cn still open.
            Globals.CloseConn(Stock.cn)
            Monitor.Exit(cn)
        End Try

    End Sub

    ''' <summary>
    ''' This runs the same command that GetItemTypes fills from. This method streams rows through a
    ''' reader, while the other copies them into a dataset.
    ''' </summary>
    Public Function GetItemsTypes() As SqlDataReader

        Globals.OpenConn(Me.conn)
        ' With CloseConnection, Me.conn stays open until the caller closes the reader. Other
        ' methods on this instance share that connection.
        Return Me.daItemTypes.SelectCommand.ExecuteReader(CommandBehavior.CloseConnection)

    End Function

    ''' <summary>
    ''' ds is not cleared first, unlike GetManufacturers. Calling twice on the same dataset appends
    ''' the rows again, unless the target table has a primary key, in which case matching rows are
    ''' refreshed.
    ''' </summary>
    Public Sub GetVendorsLookup(ByRef ds As dsVendorsLookup)

        Try

            Globals.OpenConn(Me.conn)
            ' The adapter's table mapping sends the result into the dataset table named
            ' GetVebdorsLookup. Fill creates that table if ds lacks it.
            Me.daGetVendorsLookup.Fill(ds)

        Catch ex As Exception
            Throw ex
        Finally
            Me.conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' There is no Clear here either, so repeated fills into one dataset behave as in
    ''' GetVendorsLookup.
    ''' </summary>
    Public Sub GetItemTypes(ByRef ds As dsItemTypes)

        Try

            Globals.OpenConn(Me.conn)
            ' Rows land in the table named SelectItemTypes, as the adapter's mapping sets.
            Me.daItemTypes.Fill(ds)

        Catch ex As Exception
            Throw ex
        Finally
            Me.conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' ds.Clear empties every table in ds, not just SUB_ITEM_TYPES, before that one table is
    ''' refilled.
    ''' </summary>
    Public Sub GetItemSubTypes(ByRef ds As dsGetSubItemsByParentType, _
        ByVal ParentType As Integer)

        Try

            Globals.OpenConn(Me.conn)
            ' Clearing first stops rows from an earlier parent type staying in the dataset
            ' alongside the new ones.
            ds.Clear()
            ' The value is stored on the adapter's own command, so it stays in place for later
            ' calls until it is overwritten.
            Me.daSubItemTypes.SelectCommand.Parameters("@ParentTypeId").Value = ParentType
            Me.daSubItemTypes.Fill(ds.SUB_ITEM_TYPES)

        Catch ex As Exception
            Throw ex
        Finally
            Me.conn.Close()
        End Try

    End Sub

    Public Function GetSubItemTypes( _
        ByVal ParentType As Integer) As SqlDataReader

        Globals.OpenConn(Me.conn)
        Me.daSubItemTypes.SelectCommand.Parameters("@ParentTypeId").Value = ParentType
        ' If ExecuteReader throws, nothing here closes Me.conn. On success, closing the returned
        ' reader closes the connection.
        Return Me.daSubItemTypes.SelectCommand.ExecuteReader(CommandBehavior.CloseConnection)

    End Function

    ''' <summary>
    ''' The parameter values are written onto the adapter's shared command. A later call overwrites
    ''' them, and a reader already returned is not affected.
    ''' </summary>
    Public Function GetStockItemsByType(ByVal ItemType As String, _
        ByVal SubItemType As String, _
        ByVal Discontinued As String) As SqlDataReader

        Globals.OpenConn(Me.conn)
        Me.daGetStockItemsByType.SelectCommand.Parameters("@ItemType").Value = ItemType
        Me.daGetStockItemsByType.SelectCommand.Parameters("@SubItemType").Value = SubItemType
        ' The parameter is VarChar of size 1, so only the first character of Discontinued is sent.
        ' ItemType and SubItemType are likewise cut to 10 characters.
        Me.daGetStockItemsByType.SelectCommand.Parameters("@ViewDiscontinued").Value = Discontinued
        ' Closing this reader also closes Me.conn.
        Return Me.daGetStockItemsByType.SelectCommand.ExecuteReader(CommandBehavior.CloseConnection)

    End Function

    ''' <summary>
    ''' ds is passed ByVal, but it is a reference, so the cleared and refilled rows are what the
    ''' caller sees. After Fill the rows are Unchanged, so edits made later and passed to
    ''' UpdateStockItem go out through UpdateItem.
    ''' </summary>
    Public Sub GetItemBySku(ByVal Sku As Integer, ByVal ds As dsItem)

        Try

            Globals.OpenConn(Me.conn)
            ' Cleared so the dataset holds only the requested item after the fill.
            ds.Clear()
            Me.daStockItem.SelectCommand.Parameters("@Sku").Value = Sku
            Me.daStockItem.Fill(ds.ITEMS)

        Catch ex As Exception
            Throw ex
        Finally
            Me.conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Opens Me.conn and does not close it. Callers must close it, as GetRetailPriceExVAT and
    ''' GetTradePriceExVAT do in their Finally blocks.
    ''' </summary>
    Public Function GetItemBySku(ByVal Sku As Integer) As dsItem

        ' A fresh dataset is created for each call, so unlike the other overload there is nothing
        ' to clear.
        Dim ds As New dsItem
        Globals.OpenConn(Me.conn)
        Me.daStockItem.SelectCommand.Parameters("@Sku").Value = Sku
        ' Fill leaves a connection in the state it found it, and the connection is open here, so
        ' Me.conn is still open when this returns.
        Me.daStockItem.Fill(ds.ITEMS)
        Return ds

    End Function

    Public Function GetStockLevel(ByVal SKU As Integer) As Integer

        Try

            Dim cmd As New SqlClient.SqlCommand
            cmd.CommandText = "[GetStockLevelBySku]"
            cmd.Connection = Me.conn
            cmd.CommandType = CommandType.StoredProcedure
            ' AddWithValue infers Int from the Integer argument, so no explicit type is needed.
            cmd.Parameters.AddWithValue("@SKU", SKU)
            Globals.OpenConn(Me.conn)
            Dim StockLevel As Integer = CInt(cmd.ExecuteScalar())
            ' On success the connection is closed here rather than in a Finally. The Catch below
            ' covers the failure path.
            If Me.conn.State <> ConnectionState.Closed Then
                Me.conn.Close()
            End If
            Return StockLevel

        Catch ex As Exception

            ' Any failure, including a DBNull result, returns 0, which callers cannot tell apart
            ' from a real stock level of zero.
            Me.conn.Close()
            Return 0

        End Try

    End Function

    ''' <summary>
    ''' This has the same shape as GetStockLevel but sends no parameters. For example, if the
    ''' procedure returns 250, the method returns 250.
    ''' </summary>
    Public Function GetItemCount() As Integer

        Try

            Dim cmd As New SqlClient.SqlCommand
            cmd.CommandText = "[GetItemCount]"
            cmd.Connection = Me.conn
            cmd.CommandType = CommandType.StoredProcedure
            Globals.OpenConn(Me.conn)
            ' A NULL result makes CInt throw InvalidCastException, which the Catch turns into 0.
            Dim Count As Integer = CInt(cmd.ExecuteScalar())
            If Me.conn.State <> ConnectionState.Closed Then
                Me.conn.Close()
            End If
            Return Count

        Catch ex As Exception

            ' As with the other counts, a failure is reported as 0.
            Me.conn.Close()
            Return 0

        End Try

    End Function

    ''' <summary>
    ''' This follows the GetItemCount pattern against GetItemTypesCount, so an error and an empty
    ''' table both return 0.
    ''' </summary>
    Public Function GetItemTypeCount() As Integer

        Try

            Dim cmd As New SqlClient.SqlCommand
            cmd.CommandText = "[GetItemTypesCount]"
            cmd.Connection = Me.conn
            cmd.CommandType = CommandType.StoredProcedure
            Globals.OpenConn(Me.conn)
            Dim Count As Integer = CInt(cmd.ExecuteScalar())
            If Me.conn.State <> ConnectionState.Closed Then
                Me.conn.Close()
            End If
            Return Count

        Catch ex As Exception

            Me.conn.Close()
            Return 0

        End Try

    End Function

    ''' <summary>
    ''' This is the same pattern again, reading the GetManufacturerCount procedure.
    ''' </summary>
    Public Function GetManufacturerCount() As Integer

        Try

            Dim cmd As New SqlClient.SqlCommand
            cmd.CommandText = "[GetManufacturerCount]"
            cmd.Connection = Me.conn
            cmd.CommandType = CommandType.StoredProcedure
            Globals.OpenConn(Me.conn)
            Dim Count As Integer = CInt(cmd.ExecuteScalar())
            If Me.conn.State <> ConnectionState.Closed Then
                Me.conn.Close()
            End If
            Return Count

        Catch ex As Exception

            Me.conn.Close()
            Return 0

        End Try

    End Function

    ''' <summary>
    ''' This is the same pattern, reading GetProductSubcategoryCount. Its result is not checked
    ''' against the sub-type lists above.
    ''' </summary>
    Public Function GetProductSubcategoryCount() As Integer

        Try

            Dim cmd As New SqlClient.SqlCommand
            cmd.CommandText = "[GetProductSubcategoryCount]"
            cmd.Connection = Me.conn
            cmd.CommandType = CommandType.StoredProcedure
            Globals.OpenConn(Me.conn)
            Dim Count As Integer = CInt(cmd.ExecuteScalar())
            If Me.conn.State <> ConnectionState.Closed Then
                Me.conn.Close()
            End If
            Return Count

        Catch ex As Exception

            Me.conn.Close()
            Return 0

        End Try

    End Function

    ''' <summary>
    ''' This is the same pattern, reading GetSupplierCount.
    ''' </summary>
    Public Function GetSupplierCount() As Integer

        Try

            Dim cmd As New SqlClient.SqlCommand
            cmd.CommandText = "[GetSupplierCount]"
            cmd.Connection = Me.conn
            cmd.CommandType = CommandType.StoredProcedure
            Globals.OpenConn(Me.conn)
            Dim Count As Integer = CInt(cmd.ExecuteScalar())
            If Me.conn.State <> ConnectionState.Closed Then
                Me.conn.Close()
            End If
            Return Count

        Catch ex As Exception

            Me.conn.Close()
            Return 0

        End Try

    End Function

    ''' <summary>
    ''' Opening happens before the Try. If it throws, the exception leaves before the Finally and no
    ''' Close runs here.
    ''' </summary>
    Public Function GetStockBuyPrice(ByVal SKU As Integer) As Decimal

        Dim cmd As New SqlClient.SqlCommand
        cmd.CommandText = "[GetStockBuyPrice]"
        cmd.Connection = Me.conn
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("@SKU", SKU)
        Globals.OpenConn(Me.conn)
        ' A missing row gives Nothing, which CDec turns into 0. There is no Catch here, so database
        ' errors reach the caller.
        Dim BuyPrice As Decimal
        Try
            BuyPrice = CDec(cmd.ExecuteScalar())
        Finally
            If Me.conn.State <> ConnectionState.Closed Then
                Me.conn.Close()
            End If
        End Try
        Return BuyPrice

    End Function

    ''' <summary>
    ''' This has the same shape as GetStockBuyPrice, reading the GetStockSellPrice procedure.
    ''' </summary>
    Public Function GetStockSellPrice(ByVal SKU As Integer) As Decimal

        Dim cmd As New SqlClient.SqlCommand
        cmd.CommandText = "[GetStockSellPrice]"
        cmd.Connection = Me.conn
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("@SKU", SKU)
        Globals.OpenConn(Me.conn)
        Dim SellPrice As Decimal
        Try
            ' A NULL column value arrives as DBNull, and CDec throws InvalidCastException for it.
            ' That differs from a missing row, which gives 0.
            SellPrice = CDec(cmd.ExecuteScalar())
        Finally
            If Me.conn.State <> ConnectionState.Closed Then
                Me.conn.Close()
            End If
        End Try
        Return SellPrice

    End Function

    ''' <summary>
    ''' The result is read as a bit-like scalar. Any nonzero numeric value converts to True.
    ''' </summary>
    Public Function GetStockDiscontinued(ByVal SKU As Integer) As Boolean

        Dim cmd As New SqlClient.SqlCommand
        cmd.CommandText = "[GetStockDiscontinued]"
        cmd.Connection = Me.conn
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("@SKU", SKU)
        Globals.OpenConn(Me.conn)
        ' As with the price lookups, a missing row converts to False.
        Dim Discontinued As Boolean
        Try
            Discontinued = CBool(cmd.ExecuteScalar())
        Finally
            If Me.conn.State <> ConnectionState.Closed Then
                Me.conn.Close()
            End If
        End Try
        Return Discontinued

    End Function

    ''' <summary>
    ''' Sends an absolute stock level through Me.conn, without the lock used by the
    ''' shared-connection stock writes.
    ''' </summary>
    Public Sub SetStockLevel(ByVal SKU As Integer, _
        ByVal StockLevel As Integer)

        ' SKU and StockLevel are both sent as Int through AddWithValue. An UpdateStockDifference
        ' call running at the same moment through cn is not blocked by this write.
        Dim cmd As New SqlClient.SqlCommand
        cmd.CommandText = "[UpdateStockLevel]"
        cmd.Connection = Me.conn
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("@SKU", SKU)
        cmd.Parameters.AddWithValue("@StockLevel", StockLevel)
        Globals.OpenConn(Me.conn)
        Try
            cmd.ExecuteNonQuery()
        Finally
            If Me.conn.State <> ConnectionState.Closed Then
                Me.conn.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Clearing first means the dataset holds only the current manufacturer list after the fill.
    ''' </summary>
    Public Sub GetManufacturers(ByRef ds As dsGetManufacturers)

        Try

            Globals.OpenConn(Me.conn)
            ds.Clear()
            Me.daGetManufacturers.Fill(ds)

        Catch ex As Exception
            Throw ex
        Finally
            Me.conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' This method rebinds Me.conn, so every later call on the same instance, including the adapter
    ''' fills, connects with Globals.GetConnString.
    ''' </summary>
    Public Function GetBriefDataset(ByVal SearchTerm As String) As dsProductBrief

        Try

            ' ConnectionString can only be changed while the connection is closed, or an
            ' InvalidOperationException is thrown. After this, Me.conn uses Globals.GetConnString
            ' instead of the app setting read in InitializeComponent.
            Me.conn.Close()
            Me.conn.ConnectionString = Globals.GetConnString
            Me.DsProductBrief1.Clear()
            ' SearchTerm is sent as VarChar(20), so longer terms are cut to their first 20
            ' characters.
            Me.daGetProductBrief.SelectCommand.Parameters("@SearchTerm").Value = SearchTerm
            ' Fill opens the closed connection itself and closes it again, which is why no
            ' OpenConn call is made here.
            Me.daGetProductBrief.Fill(Me.DsProductBrief1.GetProductBrief1)
            ' This returns the component's own dataset, so the next call clears the rows a
            ' previous caller still holds.
            Return Me.DsProductBrief1

        Catch ex As Exception
            Throw ex
        Finally
            ' Fill has already closed the connection on success, so this Close mainly matters when
            ' an earlier step throws.
            Me.conn.Close()
        End Try

    End Function

    Public Sub SetItemTypesRename(ByVal ItemTypesName_Id As Integer, _
        ByVal NewItemTypesName As String)

        Dim cmd As New SqlClient.SqlCommand
        cmd.CommandText = "[UpdateItemTypeName]"
        cmd.Connection = Me.conn
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("@ID", ItemTypesName_Id)
        cmd.Parameters.AddWithValue("@TYPE", NewItemTypesName)
        Globals.OpenConn(Me.conn)
        Try
            cmd.ExecuteNonQuery()
        Finally
            If Me.conn.State <> ConnectionState.Closed Then
                Me.conn.Close()
            End If
        End Try

    End Sub

    Public Sub SetSubItemTypesRename(ByVal SubItemTypesName_Id As Integer, _
        ByVal NewSubItemTypesName As String)

        Dim cmd As New SqlClient.SqlCommand
        cmd.CommandText = "[UpdateSubItemTypeName]"
        cmd.Connection = Me.conn
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("@SUB_ID", SubItemTypesName_Id)
        cmd.Parameters.AddWithValue("@SUB_TYPE", NewSubItemTypesName)
        Globals.OpenConn(Me.conn)
        Try
            cmd.ExecuteNonQuery()
        Finally
            If Me.conn.State <> ConnectionState.Closed Then
                Me.conn.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Only the name is sent. Any new ID is assigned by the database and is not returned to the
    ''' caller.
    ''' </summary>
    Public Sub InsertItemType(ByVal AddItemTypeName As String)

        Dim cmd As New SqlClient.SqlCommand
        cmd.CommandText = "[InsertItemType]"
        cmd.Connection = Me.conn
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("@ITEM_NAME", AddItemTypeName)
        Globals.OpenConn(Me.conn)
        Try
            cmd.ExecuteNonQuery()
        Finally
            If Me.conn.State <> ConnectionState.Closed Then
                Me.conn.Close()
            End If
        End Try

    End Sub

    Public Sub InsertSubItemType(ByVal AddSubItemTypeName As String, _
        ByVal SubItemParentId As Integer)

        Dim cmd As New SqlClient.SqlCommand
        cmd.CommandText = "[InsertSubItemType]"
        cmd.Connection = Me.conn
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("@ITEM_NAME", AddSubItemTypeName)
        cmd.Parameters.AddWithValue("@PARENT_ID", SubItemParentId)
        Globals.OpenConn(Me.conn)
        Try
            cmd.ExecuteNonQuery()
        Finally
            If Me.conn.State <> ConnectionState.Closed Then
                Me.conn.Close()
            End If
        End Try

    End Sub

    Public Sub DeleteItemType(ByVal Id As Integer)

        Dim cmd As New SqlClient.SqlCommand
        cmd.CommandText = "[DeleteItemType]"
        cmd.Connection = Me.conn
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("@ID", Id)
        Globals.OpenConn(Me.conn)
        Try
            cmd.ExecuteNonQuery()
        Finally
            If Me.conn.State <> ConnectionState.Closed Then
                Me.conn.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' This has the same shape as DeleteItemType, calling the DeleteSubItemType procedure.
    ''' </summary>
    Public Sub DeleteSubItemType(ByVal Id As Integer)

        Dim cmd As New SqlClient.SqlCommand
        cmd.CommandText = "[DeleteSubItemType]"
        cmd.Connection = Me.conn
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("@ID", Id)
        Globals.OpenConn(Me.conn)
        Try
            cmd.ExecuteNonQuery()
        Finally
            If Me.conn.State <> ConnectionState.Closed Then
                Me.conn.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' A new command is built for each call, and AddWithValue sizes each parameter from its value,
    ''' so the 10- and 1-character limits of GetStockItemsByType's designer parameters do not apply
    ''' here.
    ''' </summary>
    Public Function GetStockItemsByKeyword(ByVal Keyword As String, _
        ByVal ItemType As String, _
        ByVal SubItemType As String, _
        ByVal Discontinued As String) As SqlDataReader

        Dim cmd As New SqlClient.SqlCommand
        cmd.CommandText = "[GetStockItemsByKeyword]"
        cmd.Connection = Me.conn
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("@keyword", Keyword)
        cmd.Parameters.AddWithValue("@ItemType", ItemType)
        cmd.Parameters.AddWithValue("@SubItemType", SubItemType)
        cmd.Parameters.AddWithValue("@ViewDiscontinued", Discontinued)
        Globals.OpenConn(Me.conn)
        ' As with GetStockItemsByType, closing the reader also closes Me.conn.
        Return cmd.ExecuteReader(CommandBehavior.CloseConnection)

    End Function

    ''' <summary>
    ''' If COST_PRICE or Retail_Margin is DBNull, the typed row property throws
    ''' StrongTypingException. Cost is converted to Double for the division, so the result passes
    ''' through binary floating point before rounding.
    ''' </summary>
    Public Function GetRetailPriceExVAT(ByVal SKU As Integer) As Decimal

        Try

            ' This overload opens Me.conn and leaves it open, so the Finally below is what closes
            ' it.
            Dim ds As dsItem = Me.GetItemBySku(SKU)
            ' Rows(0) throws when the SKU has no row, so an unknown SKU surfaces as an exception
            ' rather than a zero price.
            Dim row As dsItem.ITEMSRow = CType(ds.ITEMS.Rows(0), dsItem.ITEMSRow)
            ' Retail price is cost divided by (100 minus the margin percent), times 100, rounded
            ' to 2 places with Math.Round's default banker's rounding. For example, cost 60 and
            ' margin 40 give 60 / 60 * 100 = 100.00. A margin of 100 divides by zero, giving
            ' Infinity, which CDec rejects with an OverflowException.
            Return CDec(Math.Round(((Convert.ToDouble(row.COST_PRICE) / (100 - row.Retail_Margin)) * 100), 2))

        Catch ex As Exception
            Throw ex
        Finally
            Me.conn.Close()
        End Try

    End Function

    ''' <summary>
    ''' A margin of 0 returns the cost itself. For example, cost 60 gives 60 / 100 * 100 = 60.00.
    ''' </summary>
    Public Function GetTradePriceExVAT(ByVal SKU As Integer) As Decimal

        Try

            Dim ds As dsItem = Me.GetItemBySku(SKU)
            Dim row As dsItem.ITEMSRow = CType(ds.ITEMS.Rows(0), dsItem.ITEMSRow)
            ' Same formula as the retail price, using Trade_Margin. For example, cost 60 and
            ' margin 25 give 60 / 75 * 100 = 80.00.
            Return CDec(Math.Round(((Convert.ToDouble(row.COST_PRICE) / (100 - row.Trade_Margin)) * 100), 2))

        Catch ex As Exception
            Throw ex
        Finally
            Me.conn.Close()
        End Try

    End Function

#End Region

    ''' <summary>
    ''' This pairs an SKU with a quantity, the same two values UpdateStockDifference takes.
    ''' </summary>
    Private Class LineItem

        Public SKU As Integer
        Public Qty As Integer

    End Class

End Class

Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Globalization


''' <summary>
''' Order is a Component whose designer-built adapters call stored procedures for orders, order
''' lines, status and type lookups, and brief search lists. Several methods fill typed datasets held
''' in fields and return those same instances. A later call on the same Order can therefore clear,
''' refill or add to a dataset that an earlier caller still holds. Most other methods build a
''' one-off SqlCommand on the shared conn for a single procedure call.
''' </summary>
Public Class Order
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    ''' <summary>
    ''' Used when the component is sited in a designer container; adding it makes that container
    ''' responsible for disposing it.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' Runs the parameterless constructor first so that the designer components exist before
        ' Container.Add.
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    ''' <summary>
    ''' Every other constructor goes through this one, so all adapters, commands and datasets exist
    ''' before any method runs. InitializeComponent reads the connection string from the
    ''' "conn.ConnectionString" app setting. AppSettingsReader.GetValue throws when that key is
    ''' absent, so construction fails without it, even though methods later overwrite the string
    ''' with GetConnString.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Child components are disposed only on an explicit Dispose call, not during finalization.
        ' The Nothing check covers the case where components was never assigned.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it using the code editor.
    Friend WithEvents daOrder As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' The single connection behind every adapter and ad-hoc command in this class. Adapter Fill
    ''' and Update calls open it when it is closed and close it again afterwards, while the ad-hoc
    ''' commands open it explicitly.
    ''' </summary>
    Friend WithEvents conn As System.Data.SqlClient.SqlConnection
    ''' <summary>
    ''' Holds the GetOrder table used by dr, RaiseOrder, CopyOrder, SetCustomer and the close
    ''' methods. It is filled repeatedly without being cleared, so it can hold rows for several
    ''' orders. Those methods therefore look a row up by OrderNo with Select instead of taking the
    ''' first row.
    ''' </summary>
    Friend WithEvents DsOrder1 As RenreTo.dsOrder
    Friend WithEvents daOrderElements As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' Line dataset filled by GetOrderElements and processed by KnockOffStock and
    ''' ChangeStockStatus. CopyOrder clears it and reuses it as the target for copied lines.
    ''' </summary>
    Friend WithEvents DsOrderElements1 As RenreTo.dsOrderElements
    ''' <summary>
    ''' daOrderStatus, daGetOrderElementsBrief, daGetOrdersBrief and daOrderType have only a select
    ''' command. Calling Update on them with changed rows would throw for lack of insert, update or
    ''' delete commands.
    ''' </summary>
    Friend WithEvents daOrderStatus As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' SqlSelectCommand1 to 5 belong in turn to daOrder, daOrderElements, daOrderStatus,
    ''' daGetOrderElementsBrief and daGetOrdersBrief. The numbered insert, update and delete
    ''' commands pair the same way with daOrder (1) and daOrderElements (2).
    ''' </summary>
    Friend WithEvents SqlSelectCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DsOrderStatus1 As RenreTo.dsOrderStatus
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents daGetOrderElementsBrief As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DsGetOrderElementsBrief1 As RenreTo.dsGetOrderElementsBrief
    Friend WithEvents daGetOrdersBrief As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand5 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DsGetOrdersBrief1 As RenreTo.dsGetOrdersBrief

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim appReader As System.Configuration.AppSettingsReader = New System.Configuration.AppSettingsReader
        Me.daOrder = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.conn = New System.Data.SqlClient.SqlConnection
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.daOrderElements = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand2 = New System.Data.SqlClient.SqlCommand
        Me.daOrderStatus = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand3 = New System.Data.SqlClient.SqlCommand
        Me.DsOrderStatus1 = New RenreTo.dsOrderStatus
        Me.daGetOrderElementsBrief = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand4 = New System.Data.SqlClient.SqlCommand
        Me.DsGetOrderElementsBrief1 = New RenreTo.dsGetOrderElementsBrief
        Me.daGetOrdersBrief = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand5 = New System.Data.SqlClient.SqlCommand
        Me.DsGetOrdersBrief1 = New RenreTo.dsGetOrdersBrief
        Me.DsOrder1 = New RenreTo.dsOrder
        Me.daOrderType = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand1 = New System.Data.SqlClient.SqlCommand
        Me.DsOrderTypesLookup1 = New RenreTo.dsOrderTypesLookup
        Me.DsOrderElements1 = New RenreTo.dsOrderElements
        CType(Me.DsOrderStatus1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetOrderElementsBrief1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetOrdersBrief1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsOrder1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsOrderTypesLookup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsOrderElements1, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'daOrder
        '
        Me.daOrder.DeleteCommand = Me.SqlDeleteCommand1
        Me.daOrder.InsertCommand = Me.SqlInsertCommand1
        Me.daOrder.SelectCommand = Me.SqlSelectCommand1
        Me.daOrder.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GetOrder", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("OrderNo", "OrderNo"), New System.Data.Common.DataColumnMapping("CustomerNo", "CustomerNo"), New System.Data.Common.DataColumnMapping("DatePlaced", "DatePlaced"), New System.Data.Common.DataColumnMapping("StatusId", "StatusId"), New System.Data.Common.DataColumnMapping("Paid", "Paid"), New System.Data.Common.DataColumnMapping("CustomerRef", "CustomerRef"), New System.Data.Common.DataColumnMapping("Invoiced", "Invoiced"), New System.Data.Common.DataColumnMapping("DateInvoiced", "DateInvoiced"), New System.Data.Common.DataColumnMapping("Comments", "Comments"), New System.Data.Common.DataColumnMapping("DateOrdered", "DateOrdered"), New System.Data.Common.DataColumnMapping("DatePaid", "DatePaid"), New System.Data.Common.DataColumnMapping("OrderStatus", "OrderStatus"), New System.Data.Common.DataColumnMapping("FirstName", "FirstName"), New System.Data.Common.DataColumnMapping("Surname", "Surname"), New System.Data.Common.DataColumnMapping("Company", "Company"), New System.Data.Common.DataColumnMapping("PrivateComments", "PrivateComments"), New System.Data.Common.DataColumnMapping("DueDate", "DueDate"), New System.Data.Common.DataColumnMapping("DueTime", "DueTime"), New System.Data.Common.DataColumnMapping("Duration", "Duration"), New System.Data.Common.DataColumnMapping("DueDate2", "DueDate2"), New System.Data.Common.DataColumnMapping("DueTime2", "DueTime2"), New System.Data.Common.DataColumnMapping("DueDuration2", "DueDuration2"), New System.Data.Common.DataColumnMapping("Scheduled", "Scheduled"), New System.Data.Common.DataColumnMapping("Priority", "Priority"), New System.Data.Common.DataColumnMapping("Recurring", "Recurring"), New System.Data.Common.DataColumnMapping("RecurrTimePeriod", "RecurrTimePeriod"), New System.Data.Common.DataColumnMapping("RaisedBy", "RaisedBy"), New System.Data.Common.DataColumnMapping("OrderType", "OrderType")})})
        Me.daOrder.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "dbo.DeleteOrder"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.conn
        Me.SqlDeleteCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@OrderNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OrderNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'conn
        '
        Me.conn.ConnectionString = CType(appReader.GetValue("conn.ConnectionString", GetType(System.String)), String)
        Me.conn.FireInfoMessageEventOnUserErrors = False
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "dbo.InsertOrder"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.conn
        Me.SqlInsertCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@CustomerNo", System.Data.SqlDbType.Int, 4, "CustomerNo"), New System.Data.SqlClient.SqlParameter("@DatePlaced", System.Data.SqlDbType.SmallDateTime, 4, "DatePlaced"), New System.Data.SqlClient.SqlParameter("@StatusId", System.Data.SqlDbType.Int, 4, "StatusId"), New System.Data.SqlClient.SqlParameter("@Paid", System.Data.SqlDbType.Bit, 1, "Paid"), New System.Data.SqlClient.SqlParameter("@Invoiced", System.Data.SqlDbType.Bit, 1, "Invoiced"), New System.Data.SqlClient.SqlParameter("@DateInvoiced", System.Data.SqlDbType.SmallDateTime, 4, "DateInvoiced"), New System.Data.SqlClient.SqlParameter("@Comments", System.Data.SqlDbType.NVarChar, 50, "Comments"), New System.Data.SqlClient.SqlParameter("@DateOrdered", System.Data.SqlDbType.SmallDateTime, 4, "DateOrdered"), New System.Data.SqlClient.SqlParameter("@DatePaid", System.Data.SqlDbType.SmallDateTime, 4, "DatePaid"), New System.Data.SqlClient.SqlParameter("@PrivateComments", System.Data.SqlDbType.NText, 1073741823, "PrivateComments"), New System.Data.SqlClient.SqlParameter("@DueDate", System.Data.SqlDbType.SmallDateTime, 4, "DueDate"), New System.Data.SqlClient.SqlParameter("@DueTime", System.Data.SqlDbType.SmallDateTime, 4, "DueTime"), New System.Data.SqlClient.SqlParameter("@Duration", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(0, Byte), "Duration", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@DueDate2", System.Data.SqlDbType.SmallDateTime, 4, "DueDate2"), New System.Data.SqlClient.SqlParameter("@DueTime2", System.Data.SqlDbType.SmallDateTime, 4, "DueTime2"), New System.Data.SqlClient.SqlParameter("@DueDuration2", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(0, Byte), "DueDuration2", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Scheduled", System.Data.SqlDbType.Bit, 1, "Scheduled"), New System.Data.SqlClient.SqlParameter("@RaisedBy", System.Data.SqlDbType.Int, 4, "RaisedBy"), New System.Data.SqlClient.SqlParameter("@Priority", System.Data.SqlDbType.Int, 4, "Priority"), New System.Data.SqlClient.SqlParameter("@Recurring", System.Data.SqlDbType.Bit, 1, "Recurring"), New System.Data.SqlClient.SqlParameter("@RecurrTimePeriod", System.Data.SqlDbType.Int, 4, "RecurrTimePeriod"), New System.Data.SqlClient.SqlParameter("@OrderType", System.Data.SqlDbType.Int, 4, "OrderType")})
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "dbo.GetOrder"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.conn
        Me.SqlSelectCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@OrderNo", System.Data.SqlDbType.Int, 4)})
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "dbo.UpdateOrder"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.conn
        Me.SqlUpdateCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@OrderNo", System.Data.SqlDbType.Int, 4, "OrderNo"), New System.Data.SqlClient.SqlParameter("@CustomerNo", System.Data.SqlDbType.Int, 4, "CustomerNo"), New System.Data.SqlClient.SqlParameter("@DatePlaced", System.Data.SqlDbType.SmallDateTime, 4, "DatePlaced"), New System.Data.SqlClient.SqlParameter("@StatusId", System.Data.SqlDbType.Int, 4, "StatusId"), New System.Data.SqlClient.SqlParameter("@Paid", System.Data.SqlDbType.Bit, 1, "Paid"), New System.Data.SqlClient.SqlParameter("@Invoiced", System.Data.SqlDbType.Bit, 1, "Invoiced"), New System.Data.SqlClient.SqlParameter("@DateInvoiced", System.Data.SqlDbType.SmallDateTime, 4, "DateInvoiced"), New System.Data.SqlClient.SqlParameter("@Comments", System.Data.SqlDbType.NVarChar, 50, "Comments"), New System.Data.SqlClient.SqlParameter("@DateOrdered", System.Data.SqlDbType.SmallDateTime, 4, "DateOrdered"), New System.Data.SqlClient.SqlParameter("@DatePaid", System.Data.SqlDbType.SmallDateTime, 4, "DatePaid"), New System.Data.SqlClient.SqlParameter("@PrivateComments", System.Data.SqlDbType.NText, 1073741823, "PrivateComments"), New System.Data.SqlClient.SqlParameter("@DueDate", System.Data.SqlDbType.SmallDateTime, 4, "DueDate"), New System.Data.SqlClient.SqlParameter("@DueTime", System.Data.SqlDbType.SmallDateTime, 4, "DueTime"), New System.Data.SqlClient.SqlParameter("@Duration", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(0, Byte), "Duration", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@DueDate2", System.Data.SqlDbType.SmallDateTime, 4, "DueDate2"), New System.Data.SqlClient.SqlParameter("@DueTime2", System.Data.SqlDbType.SmallDateTime, 4, "DueTime2"), New System.Data.SqlClient.SqlParameter("@DueDuration2", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(0, Byte), "DueDuration2", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Scheduled", System.Data.SqlDbType.Bit, 1, "Scheduled"), New System.Data.SqlClient.SqlParameter("@RaisedBy", System.Data.SqlDbType.Int, 4, "RaisedBy"), New System.Data.SqlClient.SqlParameter("@Priority", System.Data.SqlDbType.Int, 4, "Priority"), New System.Data.SqlClient.SqlParameter("@Recurring", System.Data.SqlDbType.Bit, 1, "Recurring"), New System.Data.SqlClient.SqlParameter("@RecurrTimePeriod", System.Data.SqlDbType.Int, 4, "RecurrTimePeriod"), New System.Data.SqlClient.SqlParameter("@OrderType", System.Data.SqlDbType.Int, 4, "OrderType")})
        '
        'daOrderElements
        '
        Me.daOrderElements.DeleteCommand = Me.SqlDeleteCommand2
        Me.daOrderElements.InsertCommand = Me.SqlInsertCommand2
        Me.daOrderElements.SelectCommand = Me.SqlSelectCommand2
        Me.daOrderElements.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GetOrderElementsByOrderNo", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ElementId", "ElementId"), New System.Data.Common.DataColumnMapping("StockCode", "StockCode"), New System.Data.Common.DataColumnMapping("Quantity", "Quantity"), New System.Data.Common.DataColumnMapping("OrderNo", "OrderNo"), New System.Data.Common.DataColumnMapping("UnitPrice", "UnitPrice"), New System.Data.Common.DataColumnMapping("Comments", "Comments"), New System.Data.Common.DataColumnMapping("BuyPrice", "BuyPrice"), New System.Data.Common.DataColumnMapping("ElementStatus", "ElementStatus"), New System.Data.Common.DataColumnMapping("ElementDescription", "ElementDescription"), New System.Data.Common.DataColumnMapping("Manufacturer", "Manufacturer"), New System.Data.Common.DataColumnMapping("Spare", "Spare"), New System.Data.Common.DataColumnMapping("StockLevel", "StockLevel"), New System.Data.Common.DataColumnMapping("TaxRate", "TaxRate"), New System.Data.Common.DataColumnMapping("TaxId", "TaxId"), New System.Data.Common.DataColumnMapping("TaxCode", "TaxCode")})})
        Me.daOrderElements.UpdateCommand = Me.SqlUpdateCommand2
        '
        'SqlDeleteCommand2
        '
        Me.SqlDeleteCommand2.CommandText = "dbo.DeleteOrderElement"
        Me.SqlDeleteCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand2.Connection = Me.conn
        Me.SqlDeleteCommand2.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@ElementId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ElementId", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand2
        '
        Me.SqlInsertCommand2.CommandText = "dbo.InsertOrderElement"
        Me.SqlInsertCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand2.Connection = Me.conn
        Me.SqlInsertCommand2.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@StockCode", System.Data.SqlDbType.Int, 4, "StockCode"), New System.Data.SqlClient.SqlParameter("@Quantity", System.Data.SqlDbType.Real, 4, "Quantity"), New System.Data.SqlClient.SqlParameter("@OrderNo", System.Data.SqlDbType.Int, 4, "OrderNo"), New System.Data.SqlClient.SqlParameter("@UnitPrice", System.Data.SqlDbType.Money, 8, "UnitPrice"), New System.Data.SqlClient.SqlParameter("@Comments", System.Data.SqlDbType.NVarChar, 1024, "Comments"), New System.Data.SqlClient.SqlParameter("@BuyPrice", System.Data.SqlDbType.Money, 8, "BuyPrice"), New System.Data.SqlClient.SqlParameter("@ElementStatus", System.Data.SqlDbType.NVarChar, 50, "ElementStatus"), New System.Data.SqlClient.SqlParameter("@TaxRate", System.Data.SqlDbType.Float, 8, "TaxRate"), New System.Data.SqlClient.SqlParameter("@TaxId", System.Data.SqlDbType.Int, 4, "TaxId"), New System.Data.SqlClient.SqlParameter("@Spare", System.Data.SqlDbType.NVarChar, 50, "Spare")})
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "dbo.GetOrderElementsByOrderNo"
        Me.SqlSelectCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand2.Connection = Me.conn
        Me.SqlSelectCommand2.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@OrderNo", System.Data.SqlDbType.Int, 4)})
        '
        'SqlUpdateCommand2
        '
        Me.SqlUpdateCommand2.CommandText = "dbo.UpdateOrderElement"
        Me.SqlUpdateCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand2.Connection = Me.conn
        Me.SqlUpdateCommand2.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@ElementId", System.Data.SqlDbType.Int, 4, "ElementId"), New System.Data.SqlClient.SqlParameter("@StockCode", System.Data.SqlDbType.Int, 4, "StockCode"), New System.Data.SqlClient.SqlParameter("@Quantity", System.Data.SqlDbType.Real, 4, "Quantity"), New System.Data.SqlClient.SqlParameter("@OrderNo", System.Data.SqlDbType.Int, 4, "OrderNo"), New System.Data.SqlClient.SqlParameter("@UnitPrice", System.Data.SqlDbType.Money, 8, "UnitPrice"), New System.Data.SqlClient.SqlParameter("@Comments", System.Data.SqlDbType.Text, 2147483647, "Comments"), New System.Data.SqlClient.SqlParameter("@BuyPrice", System.Data.SqlDbType.Money, 8, "BuyPrice"), New System.Data.SqlClient.SqlParameter("@ElementStatus", System.Data.SqlDbType.NVarChar, 50, "ElementStatus"), New System.Data.SqlClient.SqlParameter("@TaxRate", System.Data.SqlDbType.Float, 8, "TaxRate"), New System.Data.SqlClient.SqlParameter("@TaxId", System.Data.SqlDbType.Int, 4, "TaxId"), New System.Data.SqlClient.SqlParameter("@Spare", System.Data.SqlDbType.NVarChar, 50, "Spare")})
        '
        'daOrderStatus
        '
        Me.daOrderStatus.SelectCommand = Me.SqlSelectCommand3
        Me.daOrderStatus.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "SelectOrderStatus", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("StatusId", "StatusId"), New System.Data.Common.DataColumnMapping("OrderStatus", "OrderStatus")})})
        '
        'SqlSelectCommand3
        '
        Me.SqlSelectCommand3.CommandText = "[SelectOrderStatus]"
        Me.SqlSelectCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand3.Connection = Me.conn
        Me.SqlSelectCommand3.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing)})
        '
        'DsOrderStatus1
        '
        Me.DsOrderStatus1.DataSetName = "dsOrderStatus"
        Me.DsOrderStatus1.Locale = New System.Globalization.CultureInfo("en-GB")
        Me.DsOrderStatus1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'daGetOrderElementsBrief
        '
        Me.daGetOrderElementsBrief.SelectCommand = Me.SqlSelectCommand4
        Me.daGetOrderElementsBrief.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GetOrderElementsBrief", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Item_Id", "Item_Id"), New System.Data.Common.DataColumnMapping("Stock_Code", "Stock_Code"), New System.Data.Common.DataColumnMapping("DESCRIPTION", "DESCRIPTION"), New System.Data.Common.DataColumnMapping("ExVatPrice", "ExVatPrice"), New System.Data.Common.DataColumnMapping("IncVatPrice", "IncVatPrice"), New System.Data.Common.DataColumnMapping("Comments", "Comments"), New System.Data.Common.DataColumnMapping("Quantity", "Quantity")})})
        '
        'SqlSelectCommand4
        '
        Me.SqlSelectCommand4.CommandText = "[GetOrderElementsBrief]"
        Me.SqlSelectCommand4.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand4.Connection = Me.conn
        Me.SqlSelectCommand4.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@OrderNo", System.Data.SqlDbType.Int, 4)})
        '
        'DsGetOrderElementsBrief1
        '
        Me.DsGetOrderElementsBrief1.DataSetName = "dsGetOrderElementsBrief"
        Me.DsGetOrderElementsBrief1.Locale = New System.Globalization.CultureInfo("en-GB")
        Me.DsGetOrderElementsBrief1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'daGetOrdersBrief
        '
        Me.daGetOrdersBrief.SelectCommand = Me.SqlSelectCommand5
        Me.daGetOrdersBrief.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GetOrdersBrief", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Order_No", "Order_No"), New System.Data.Common.DataColumnMapping("FullName", "FullName"), New System.Data.Common.DataColumnMapping("Date_Placed", "Date_Placed"), New System.Data.Common.DataColumnMapping("Order_Status", "Order_Status"), New System.Data.Common.DataColumnMapping("Username", "Username")})})
        '
        'SqlSelectCommand5
        '
        Me.SqlSelectCommand5.CommandText = "dbo.GetOrdersBrief"
        Me.SqlSelectCommand5.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand5.Connection = Me.conn
        Me.SqlSelectCommand5.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@SearchTerm", System.Data.SqlDbType.VarChar, 50)})
        '
        'DsGetOrdersBrief1
        '
        Me.DsGetOrdersBrief1.DataSetName = "dsGetOrdersBrief"
        Me.DsGetOrdersBrief1.Locale = New System.Globalization.CultureInfo("en-GB")
        Me.DsGetOrdersBrief1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsOrder1
        '
        Me.DsOrder1.DataSetName = "dsOrder"
        Me.DsOrder1.Locale = New System.Globalization.CultureInfo("en-GB")
        Me.DsOrder1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'daOrderType
        '
        Me.daOrderType.SelectCommand = Me.SqlCommand1
        Me.daOrderType.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "OrderTypes", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("OrderTypeId", "OrderTypeId"), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        '
        'SqlCommand1
        '
        Me.SqlCommand1.CommandText = "[GetOrderTypesLookup]"
        Me.SqlCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlCommand1.Connection = Me.conn
        Me.SqlCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing)})
        '
        'DsOrderTypesLookup1
        '
        Me.DsOrderTypesLookup1.DataSetName = "dsOrderTypesLookup"
        Me.DsOrderTypesLookup1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsOrderElements1
        '
        Me.DsOrderElements1.DataSetName = "dsOrderElements"
        Me.DsOrderElements1.Locale = New System.Globalization.CultureInfo("en-GB")
        Me.DsOrderElements1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        CType(Me.DsOrderStatus1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetOrderElementsBrief1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetOrdersBrief1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsOrder1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsOrderTypesLookup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsOrderElements1, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

    ''' <summary>
    ''' Feeds FillOrderTypeDataset from GetOrderTypesLookup into a table named OrderTypes. Unlike
    ''' the other typed datasets here, DsOrderTypesLookup1 is given no en-GB Locale in
    ''' InitializeComponent.
    ''' </summary>
    Friend WithEvents daOrderType As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DsOrderTypesLookup1 As RenreTo.dsOrderTypesLookup
    ''' <summary>
    ''' The row behind the property getters, set only by New(OrderNo). It is a reference into
    ''' DsOrder1, so each getter reads the row's value at the time of the call rather than a value
    ''' copied at construction.
    ''' </summary>
    Private dr As dsOrder.GetOrderRow
    ''' <summary>
    ''' Current order number. 0 marks an order not yet saved: UpdateDataset(dsOrderElements) refuses
    ''' to save lines while it is 0, and UpdateDataset(dsOrder) sets it once an order is saved.
    ''' </summary>
    Private _OrderNo As Integer


    ''' <summary>
    ''' Read by GetOrderElements, FillOrderElementsDataset and both UpdateDataset overloads. Setting
    ''' it does not reload dr or DsOrder1, so the getters keep reporting the order loaded by the
    ''' constructor.
    ''' </summary>
    Public Property OrderNo() As Integer
        Get
            Return _OrderNo
        End Get
        Set(ByVal Value As Integer)
            _OrderNo = Value
        End Set
    End Property

    ''' <summary>
    ''' Reads the order row loaded by New(OrderNo). Non-nullable columns throw if they hold NULL.
    ''' </summary>
    Public Property CustomerNo() As Integer
        Get
            Return dr.CustomerNo
        End Get
        Set(ByVal Value As Integer)

        End Set
    End Property

    Public Property DatePlaced() As DateTime
        Get
            Return dr.DatePlaced
        End Get
        Set(ByVal Value As DateTime)

        End Set
    End Property

    Public Property StatusId() As Integer
        Get
            Return dr.StatusId
        End Get
        Set(ByVal Value As Integer)

        End Set
    End Property

    Public Property Paid() As Boolean
        Get
            Return dr.Paid
        End Get
        Set(ByVal Value As Boolean)

        End Set
    End Property

    Public Property CustomerRef() As String
        Get
            ' CustomerRef is read from the GetOrder result only. daOrder's insert and update
            ' commands take no parameter for it, so it cannot be saved through this class.
            Return dr.CustomerRef
        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    Public Property Invoiced() As Boolean
        Get
            Return dr.Invoiced
        End Get
        Set(ByVal Value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' RaiseOrder and CopyOrder leave this column unset; ClosePosOrder or CloseBackendOrder fill
    ''' it. Reading it on an order that has not been closed can therefore hit a NULL.
    ''' </summary>
    Public Property DateInvoiced() As System.DateTime
        Get
            Return dr.DateInvoiced
        End Get
        Set(ByVal Value As DateTime)

        End Set
    End Property

    Public Property Comments() As String
        Get
            ' A NULL comment is returned as an empty string instead of throwing.
            If Not dr.IsCommentsNull Then Return dr.Comments
            Return String.Empty
        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    Public Property DateOrdered() As DateTime
        Get
            Return dr.DateOrdered
        End Get
        Set(ByVal Value As DateTime)

        End Set
    End Property

    ''' <summary>
    ''' Like DateInvoiced, this is left unset on new orders and written by the close methods, which
    ''' overwrite it each time they run.
    ''' </summary>
    Public Property DatePaid() As System.DateTime
        Get
            Return dr.DatePaid
        End Get
        Set(ByVal Value As DateTime)

        End Set
    End Property

    Public Property OrderStatus() As String
        Get
            ' The status text arrives with the row from GetOrder, but StatusId is the column the
            ' update command saves. A changed status therefore appears here only after the order
            ' is loaded again.
            Return dr.OrderStatus
        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    Public Property CustomerFirstName() As String
        Get
            ' FirstName, Surname and Company arrive with the GetOrder row, and daOrder never
            ' writes them. After SetCustomer they keep their old values until a new Order is built
            ' for the order.
            Return dr.FirstName
        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    Public Property CustomerSurname() As String
        Get
            Return dr.Surname
        End Get
        Set(ByVal Value As String)

        End Set
    End Property


    Public Property Company() As String
        Get
            Return dr.Company
        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    ''' <summary>
    ''' Returns the shared DsGetOrderElementsBrief1 itself, cleared before each fill. A dataset
    ''' returned by an earlier call on this instance therefore changes to show the new order's
    ''' lines.
    ''' </summary>
    Public Function GetOrderElementsBrief(ByVal OrderNo As Integer) As dsGetOrderElementsBrief
        Try
            ' conn is shared by every method, and its ConnectionString cannot be changed while it
            ' is open. Each method therefore closes it when it finishes, in a Finally block or by
            ' an explicit Close.
            conn.ConnectionString = GetConnString()
            daGetOrderElementsBrief.SelectCommand.Parameters("@OrderNo").Value = OrderNo
            DsGetOrderElementsBrief1.Clear()
            ' Fill opens conn when it is closed and closes it again afterwards, so the Close in
            ' Finally matters only when conn was already open.
            daGetOrderElementsBrief.Fill(DsGetOrderElementsBrief1, "GetOrderElementsBrief")
            Return DsGetOrderElementsBrief1
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Loads the order into DsOrder1, changes only CustomerNo, and saves through dbo.UpdateOrder.
    ''' That call sends every saved column of the row back with the values just read.
    ''' </summary>
    Public Sub SetCustomer(ByVal OrderNo As Integer, ByVal CustomerId As Integer)
        Try
            conn.ConnectionString = GetConnString()
            daOrder.SelectCommand.Parameters("@OrderNo").Value = OrderNo
            daOrder.Fill(DsOrder1)
            ' Throws if the order number is not found, because Select returns no row then.
            Dim OrderRow As dsOrder.GetOrderRow = CType(DsOrder1.GetOrder.Select("OrderNo = " & CStr(OrderNo))(0), dsOrder.GetOrderRow)
            OrderRow.CustomerNo = CustomerId
            ' Update sends every pending change in DsOrder1's GetOrder table, including any left
            ' there by an earlier call on this instance that failed before its own save.
            daOrder.Update(DsOrder1)
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Sub

    Public Sub AddItemToOrder(ByVal SKU As Integer, ByVal OrderNo As Integer)
        Try
            conn.ConnectionString = GetConnString()
            Dim AddItemCommand As New SqlCommand
            Dim OrderNoParam As SqlParameter
            Dim SkuParam As SqlParameter
            AddItemCommand.Connection = conn
            AddItemCommand.CommandType = CommandType.StoredProcedure
            AddItemCommand.CommandText = "[InsertPosOrderItem]"
            OrderNoParam = New SqlParameter("@OrderNo", OrderNo)
            SkuParam = New SqlParameter("@ItemId", SKU)
            AddItemCommand.Parameters.Add(OrderNoParam)
            AddItemCommand.Parameters.Add(SkuParam)
            ' conn is normally closed here, because each method closes it when it ends, so this
            ' opens it for the ExecuteNonQuery that follows.
            If Not conn.State = ConnectionState.Open Then conn.Open()
            AddItemCommand.ExecuteNonQuery()
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Creates a shop-sale order and returns its new number. GetOrderStatusDefault and
    ''' GetOrderTypeShopSale each open and close conn before the row is added, and daOrder.Update
    ''' then reopens it for the insert.
    ''' </summary>
    Public Function RaiseOrder(ByVal UserId As Integer) As Integer
        Try
            conn.ConnectionString = GetConnString()
            ' The new order has CustomerNo -1 and the default status. The caller uses the returned
            ' OrderNo to add items.
            Dim OrderRow As dsOrder.GetOrderRow = CType(DsOrder1.GetOrder.NewRow, dsOrder.GetOrderRow)
            ' The @DatePlaced parameter is SmallDateTime, so the stored time is kept only to the
            ' minute.
            OrderRow.DatePlaced = Now
            OrderRow.StatusId = GetOrderStatusDefault()
            OrderRow.CustomerNo = -1 'Shop Sale
            OrderRow.Invoiced = False
            OrderRow.Comments = "Shop Sale"
            OrderRow.Paid = False
            OrderRow.RaisedBy = UserId
            ' This type comes from a stored procedure, whereas ClosePosOrder sets the type from
            ' Config.SysDbOrderTypeShopSaleId.
            OrderRow.OrderType = GetOrderTypeShopSale()
            ' If the Update below throws, this row stays in DsOrder1 as an added row and is sent
            ' again by the next save of DsOrder1 on this instance.
            DsOrder1.GetOrder.Rows.Add(OrderRow)
            ' OrderNo is read from the row after this insert, so the insert must complete before
            ' the return.
            daOrder.Update(DsOrder1.GetOrder)
            ' dbo.InsertOrder's only non-input parameter is @RETURN_VALUE, which has no source
            ' column. OrderNo can therefore reach this row only from a result row the procedure
            ' returns.
            Return OrderRow.OrderNo
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Loads one order for the property getters. MyClass.New runs first so that conn and daOrder
    ''' exist before they are used.
    ''' </summary>
    Public Sub New(ByVal OrderNo As Integer)
        MyClass.New()
        conn.ConnectionString = GetConnString()
        Me.OrderNo = OrderNo
        daOrder.SelectCommand.Parameters("@OrderNo").Value = OrderNo
        daOrder.Fill(DsOrder1)
        ' Fill has already closed conn if it opened it, so this only closes a connection that was
        ' open before the fill.
        If conn.State <> ConnectionState.Closed Then conn.Close()
        ' Throws if no order exists with this number. The property getters below read dr, so they
        ' only work on an instance built through this constructor.
        dr = CType(DsOrder1.GetOrder.Rows(0), dsOrder.GetOrderRow)
    End Sub

    ''' <summary>
    ''' Returns the DsOrder1 instance itself, not a copy. A caller's edits change the same row that
    ''' dr reads, and they are saved by passing the dataset to UpdateDataset.
    ''' </summary>
    Public Function GetDataset() As dsOrder
        Return DsOrder1
    End Function

    ''' <summary>
    ''' Creates a new order with the source order's lines. Prices come from the source lines when
    ''' UseOriginalPrices is set, else from the current stock data; buy prices and stock statuses
    ''' always come from the current stock data.
    ''' </summary>
    Public Function CopyOrder(ByVal SourceOrderNo As Integer, ByVal UseOriginalPrices As Boolean) As Integer
        'Returns Order No of newly created order
        Dim OrderRow As dsOrder.GetOrderRow
        Dim NewOrderNo As Integer
        Dim OrderElementsDs As dsOrderElements
        Dim NewOrderElementsRow As dsOrderElements.GetOrderElementsByOrderNoRow
        Dim StockItem As Stock
        Try
            conn.ConnectionString = GetConnString()
            daOrder.SelectCommand.Parameters("@OrderNo").Value = SourceOrderNo
            daOrder.Fill(DsOrder1)
            OrderRow = CType(DsOrder1.GetOrder.NewRow, dsOrder.GetOrderRow)
            Dim Config As New Config
            ' A copied order always starts with the quote-in-progress status from Config, whatever
            ' the source status was.
            OrderRow.StatusId = CType(Config.SysDefaultQuoteInProgressStatus, Integer)
            OrderRow.DatePlaced = Now
            OrderRow.Invoiced = False
            OrderRow.Paid = False
            OrderRow.Comments = "Copy of " + CStr(SourceOrderNo)
            ' GetOrderCustomerNo fills DsOrder1 with the source order again and closes conn, all
            ' before the new row is added.
            OrderRow.CustomerNo = GetOrderCustomerNo(SourceOrderNo)
            DsOrder1.GetOrder.Rows.Add(OrderRow)
            ' The new row leaves OrderType, RaisedBy, Priority, the due dates and the recurrence
            ' fields unset, so none of them are copied from the source order.
            daOrder.Update(DsOrder1)
            ' The lines below are attached to this number, so the order row must be inserted
            ' before any line is added.
            NewOrderNo = OrderRow.OrderNo

            ' A separate dataset holds the source lines, so they are never sent by the Update at
            ' the end, which only saves DsOrderElements1.
            OrderElementsDs = New dsOrderElements
            daOrderElements.SelectCommand.Parameters("@OrderNo").Value = SourceOrderNo
            daOrderElements.Fill(OrderElementsDs)
            ' Cleared so that only the copied lines are sent by the Update at the end.
            DsOrderElements1.Clear()
            'For each line...
            StockItem = New Stock
            For Each ELe As dsOrderElements.GetOrderElementsByOrderNoRow In OrderElementsDs.GetOrderElementsByOrderNo.Rows
                NewOrderElementsRow = CType(DsOrderElements1.GetOrderElementsByOrderNo.NewRow, dsOrderElements.GetOrderElementsByOrderNoRow)
                Try
                    NewOrderElementsRow.BuyPrice = StockItem.GetStockBuyPrice(ELe.StockCode)
                Catch err As Exception
                    Throw err
                End Try

                If Not ELe.IsCommentsNull Then NewOrderElementsRow.Comments = ELe.Comments
                Try
                    ' For a discontinued item this warning replaces any comment copied from the
                    ' source line.
                    If StockItem.GetStockDiscontinued(ELe.StockCode) Then NewOrderElementsRow.Comments = "WARNING! Item Discontinued!"
                Catch err As Exception
                    Throw err
                End Try


                ' Nullable source fields are copied only when set. A NULL there stays unset on the
                ' new line instead of throwing on read.
                If Not ELe.IsElementDescriptionNull Then NewOrderElementsRow.ElementDescription = ELe.ElementDescription
                If Not ELe.IsQuantityNull Then NewOrderElementsRow.Quantity = ELe.Quantity
                If Not ELe.IsTaxRateNull Then NewOrderElementsRow.TaxRate = ELe.TaxRate
                If Not ELe.IsTaxIdNull Then NewOrderElementsRow.TaxId = ELe.TaxId
                If Not ELe.IsSpareNull Then NewOrderElementsRow.Spare = ELe.Spare

                Try

                    ' Because of AndAlso, a line with no price falls back to the current sell
                    ' price even when UseOriginalPrices is True. For example, a source price of
                    ' 9.99 is kept when the flag is set, while a NULL price is replaced by
                    ' GetStockSellPrice for that stock code.
                    If UseOriginalPrices AndAlso Not ELe.IsUnitPriceNull Then
                        NewOrderElementsRow.UnitPrice = ELe.UnitPrice
                    Else
                        NewOrderElementsRow.UnitPrice = StockItem.GetStockSellPrice(ELe.StockCode)
                    End If
                Catch err As Exception
                    Throw err
                End Try
                Try
                    ' Only a level of exactly 0 counts as out of stock. Any other level, including
                    ' a negative one, is marked "In stock".
                    If StockItem.GetStockLevel(ELe.StockCode) = 0 Then
                        NewOrderElementsRow.ElementStatus = "Out of stock"
                    Else
                        NewOrderElementsRow.ElementStatus = "In stock"
                    End If
                Catch err As Exception
                    Throw err
                End Try
                ' ElementId is not copied, so each new line gets its own id from
                ' dbo.InsertOrderElement. OrderNo and StockCode are set on every line regardless
                ' of nulls.
                NewOrderElementsRow.OrderNo = NewOrderNo
                NewOrderElementsRow.StockCode = ELe.StockCode
                ' Rows added here are in the Added state, so the Update after the loop runs the
                ' insert command once per line.
                DsOrderElements1.GetOrderElementsByOrderNo.Rows.Add(NewOrderElementsRow)
            Next
            ' All lines are inserted in a single Update after the loop. A failure inside the loop
            ' leaves the new order saved with no lines.
            daOrderElements.Update(DsOrderElements1)
            Return NewOrderNo
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Saves an edited order dataset through daOrder and returns the order number. Only the changes
    ''' extracted by GetChanges are sent, so key values filled in by the insert appear on ChangedDs.
    ''' That is why the number is read from ChangedDs and not from OrderDataSet.
    ''' </summary>
    Public Function UpdateDataset(ByVal OrderDataSet As dsOrder) As Integer
        conn.ConnectionString = GetConnString()
        ' When nothing has changed, nothing is written and the function returns 0.
        If OrderDataSet.HasChanges Then
            ' Writes the whole dataset, and on the next lines its changed rows, as XML to standard
            ' output.
            OrderDataSet.WriteXml(Console.Out)
            ' GetChanges returns a copy holding only the added, modified and deleted rows.
            Dim ChangedDs As dsOrder = CType(OrderDataSet.GetChanges, dsOrder)
            ChangedDs.WriteXml(Console.Out)
            ' Only the first changed row is checked. A DBNull in column 7, or a value matching
            ' "#12:00:00 AM#", is written to the database as NULL.
            If (ChangedDs.Tables(0).Rows(0).RowState <> DataRowState.Deleted) AndAlso ((ChangedDs.Tables(0).Rows(0).Item(7) Is System.DBNull.Value) OrElse (ChangedDs.Tables(0).Rows(0).Item(7) = "#12:00:00 AM#")) Then
                ChangedDs.Tables(0).Rows(0).Item(7) = DBNull.Value
            End If
            daOrder.Update(ChangedDs)
            ' Reached only if Update did not throw, so a failed save leaves the caller's changes
            ' pending. Afterwards OrderDataSet still lacks any OrderNo the insert produced, so
            ' callers should take the number from the return value.
            OrderDataSet.AcceptChanges()
            ' A save of deleted rows alone leaves no row to read the number from.
            If ChangedDs.GetOrder.Count = 0 Then Return Me.OrderNo
            Dim OrderRow As dsOrder.GetOrderRow = CType(ChangedDs.GetOrder.Rows(0), dsOrder.GetOrderRow)
            ' Changes the instance's order number, which later calls such as GetOrderElements and
            ' UpdateDataset(dsOrderElements) then use.
            Me.OrderNo = OrderRow.OrderNo
            ' If the insert did not leave an OrderNo on the row, the number is read back from the
            ' last identity value on this connection.
            If Me.OrderNo = 0 Then
                Dim IdentityCommand As New SqlCommand("SELECT @@IDENTITY", conn)
                Me.OrderNo = CInt(IdentityCommand.ExecuteScalar())
            End If
            Return Me.OrderNo
        Else
        End If
    End Function

    ''' <summary>
    ''' Saves the caller's line dataset in one Update of its extracted changes. Inserts, updates and
    ''' deletes all go through daOrderElements' stored procedures.
    ''' </summary>
    Public Sub UpdateDataset(ByVal ElementsDataSet As dsOrderElements)
        conn.ConnectionString = GetConnString()
        If ElementsDataSet.HasChanges Then
            ' Lines cannot be saved until the order itself has a number. In that case nothing is
            ' written and the changes stay pending in ElementsDataSet.
            If Me.OrderNo = 0 Then Return ' Need to return order no after order has been added to db
            Dim ChangedDs As dsOrderElements = CType(ElementsDataSet.GetChanges, dsOrderElements)
            For Each ELe As dsOrderElements.GetOrderElementsByOrderNoRow In ChangedDs.GetOrderElementsByOrderNo
                ' Fields of a deleted row cannot be read, so deleted rows are passed through
                ' unchanged. Their delete command only uses the original ElementId.
                If Not (ELe.RowState = DataRowState.Deleted) Then
                    ' New lines added before the order was saved carry OrderNo 0 and are attached
                    ' to the current order here.
                    If ELe.OrderNo = 0 Then ELe.OrderNo = Me.OrderNo
                End If

            Next
            ' Writes the changed lines as XML to standard output before they are saved.
            ChangedDs.WriteXml(Console.Out)
            daOrderElements.Update(ChangedDs)
            ' As with the order overload, ids given to new lines by dbo.InsertOrderElement land
            ' only on ChangedDs. A caller must reload, for example with FillOrderElementsDataset,
            ' to see them.
            ElementsDataSet.AcceptChanges()
        End If
    End Sub

    Public Sub FillDataSet(ByRef OrderDataSet As dsOrder)
        conn.ConnectionString = GetConnString()
        daOrder.Fill(OrderDataSet)
    End Sub

    ''' <summary>
    ''' Fills and returns DsOrderElements1 itself, without clearing the rows already in it.
    ''' </summary>
    Public Function GetOrderElements() As dsOrderElements
        conn.ConnectionString = GetConnString()
        ' Uses Me.OrderNo, so OrderNo must be set or the instance built with New(OrderNo) first.
        daOrderElements.SelectCommand.Parameters("@OrderNo").Value = Me.OrderNo
        daOrderElements.Fill(DsOrderElements1)
        If conn.State <> ConnectionState.Closed Then conn.Close()
        Return DsOrderElements1
    End Function

    ''' <summary>
    ''' Fills a caller-supplied dataset instead of DsOrderElements1, so the instance's own line
    ''' dataset is not touched.
    ''' </summary>
    Public Sub FillOrderElementsDataset(ByRef Dataset As dsOrderElements)
        conn.ConnectionString = GetConnString()
        ' Uses Me.OrderNo, not an order number taken from Dataset.
        daOrderElements.SelectCommand.Parameters("@OrderNo").Value = Me.OrderNo
        daOrderElements.Fill(Dataset)
        If conn.State <> ConnectionState.Closed Then conn.Close()
    End Sub

    ''' <summary>
    ''' Loads the full status list from SelectOrderStatus, which takes no arguments.
    ''' </summary>
    Public Sub FillOrderStatusDataset(ByRef Dataset As dsOrderStatus)
        conn.ConnectionString = GetConnString()
        daOrderStatus.Fill(Dataset)
        If conn.State <> ConnectionState.Closed Then conn.Close()
    End Sub

    ''' <summary>
    ''' Loads the order type list and also writes it as XML to standard output.
    ''' </summary>
    Public Sub FillOrderTypeDataset(ByRef Dataset As dsOrderTypesLookup)
        conn.ConnectionString = GetConnString()
        daOrderType.Fill(Dataset)
        Dataset.WriteXml(Console.Out)
        If conn.State <> ConnectionState.Closed Then conn.Close()
    End Sub

    ''' <summary>
    ''' Each of the four functions from here calls one stored procedure and reads the amount from an
    ''' output parameter. They read only what is saved in the database, so unsaved changes in any
    ''' dataset of this class are not counted.
    ''' </summary>
    Public Function GetOrderSubTotal(ByVal OrderNo As Integer) As Decimal
        Try
            conn.ConnectionString = GetConnString()
            Dim cmd As New SqlCommand
            Dim OrderNoParam As SqlParameter
            Dim SubTotalParam As SqlParameter
            cmd.Connection = conn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[GetOrderSubTotal]"
            OrderNoParam = New SqlParameter("@OrderNo", OrderNo)
            SubTotalParam = New SqlParameter("@SubTotal", SqlDbType.Money, 4)
            SubTotalParam.Direction = ParameterDirection.Output
            cmd.Parameters.Add(OrderNoParam)
            cmd.Parameters.Add(SubTotalParam)
            If Not conn.State = ConnectionState.Open Then conn.Open()
            cmd.ExecuteNonQuery()
            ' CDec throws if the procedure leaves @SubTotal NULL.
            Return CDec(SubTotalParam.Value)
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try

    End Function

    Public Function GetOrderVAT(ByVal OrderNo As Integer) As Decimal
        Try
            conn.ConnectionString = GetConnString()
            Dim cmd As New SqlCommand
            Dim OrderNoParam As SqlParameter
            Dim VATParam As SqlParameter
            cmd.Connection = conn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[GetOrderVat]"
            OrderNoParam = New SqlParameter("@OrderNo", OrderNo)
            VATParam = New SqlParameter("@VAT", SqlDbType.Money, 4)
            VATParam.Direction = ParameterDirection.Output
            cmd.Parameters.Add(OrderNoParam)
            cmd.Parameters.Add(VATParam)
            If Not conn.State = ConnectionState.Open Then conn.Open()
            cmd.ExecuteNonQuery()
            Return CDec(VATParam.Value)
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try

    End Function

    Public Function GetOrderTotal(ByVal OrderNo As Integer) As Decimal
        Try
            conn.ConnectionString = GetConnString()
            Dim cmd As New SqlCommand
            Dim OrderNoParam As SqlParameter
            Dim TotalParam As SqlParameter
            cmd.Connection = conn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[GetOrderTotal]"
            OrderNoParam = New SqlParameter("@OrderNo", OrderNo)
            ' Unlike the other amount parameters, @Total is declared without a size; Money has a
            ' fixed length either way.
            TotalParam = New SqlParameter("@Total", SqlDbType.Money)
            TotalParam.Direction = ParameterDirection.Output
            cmd.Parameters.Add(OrderNoParam)
            cmd.Parameters.Add(TotalParam)
            If Not conn.State = ConnectionState.Open Then conn.Open()
            cmd.ExecuteNonQuery()
            Return CDec(TotalParam.Value)
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try

    End Function

    Public Function GetOrderDeposit(ByVal OrderNo As Integer) As Decimal
        Try
            conn.ConnectionString = GetConnString()
            Dim cmd As New SqlCommand
            Dim OrderNoParam As SqlParameter
            ' VATParam here carries the @Deposit output.
            Dim VATParam As SqlParameter
            cmd.Connection = conn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[GetOrderDeposit]"
            OrderNoParam = New SqlParameter("@OrderNo", OrderNo)
            VATParam = New SqlParameter("@Deposit", SqlDbType.Money, 4)
            VATParam.Direction = ParameterDirection.Output
            cmd.Parameters.Add(OrderNoParam)
            cmd.Parameters.Add(VATParam)
            If Not conn.State = ConnectionState.Open Then conn.Open()
            cmd.ExecuteNonQuery()
            Return CDec(VATParam.Value)
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Function


    Public Sub DeleteItemFromOrder(ByVal OrderDetailsId As Integer)
        Try
            conn.ConnectionString = GetConnString()
            Dim DelCommand As New SqlCommand
            Dim OrderDetailcParam As SqlParameter

            DelCommand.Connection = conn
            DelCommand.CommandType = CommandType.StoredProcedure
            DelCommand.CommandText = "[DeleteOrderElement]"
            OrderDetailcParam = New SqlParameter("@ElementId", OrderDetailsId)
            DelCommand.Parameters.Add(OrderDetailcParam)
            If Not conn.State = ConnectionState.Open Then conn.Open()
            DelCommand.ExecuteNonQuery()
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The quantity is an Integer here, while the adapters hold Quantity as a Real, so only whole
    ''' quantities can be set through this method.
    ''' </summary>
    Public Sub UpdateOrderElementQuantity(ByVal OrderDetailsId As Integer, ByVal Quantity As Integer)
        Try
            conn.ConnectionString = GetConnString()
            Dim UpdateCommand As New SqlCommand
            Dim OrderDetailcParam As SqlParameter
            Dim QtyParam As SqlParameter

            UpdateCommand.Connection = conn
            UpdateCommand.CommandType = CommandType.StoredProcedure
            UpdateCommand.CommandText = "[UpdateOrderElementQty]"
            OrderDetailcParam = New SqlParameter("@OrderDetailsId", OrderDetailsId)
            QtyParam = New SqlParameter("@Quantity", Quantity)
            UpdateCommand.Parameters.Add(OrderDetailcParam)
            UpdateCommand.Parameters.Add(QtyParam)
            If Not conn.State = ConnectionState.Open Then conn.Open()
            UpdateCommand.ExecuteNonQuery()
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Refills DsOrder1 and picks the row by OrderNo. For an unknown number Select returns an empty
    ''' array, so indexing it throws.
    ''' </summary>
    Public Function GetOrderCustomerNo(ByVal OrderNo As Integer) As Integer
        Try
            conn.ConnectionString = GetConnString()
            daOrder.SelectCommand.Parameters("@OrderNo").Value = OrderNo
            daOrder.Fill(DsOrder1)
            Dim OrderRow As dsOrder.GetOrderRow = CType(DsOrder1.GetOrder.Select("OrderNo = " & CStr(OrderNo))(0), dsOrder.GetOrderRow)
            Return OrderRow.CustomerNo
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Keyed by an order line id, not a stock item; ChangeLineItemPrice passes its LineItemId here.
    ''' </summary>
    Public Function GetOrderElementTaxRate(ByVal ItemId As Integer) As Decimal
        Try
            conn.ConnectionString = GetConnString()
            Dim cmd As New SqlCommand
            Dim ItemIdParam As SqlParameter

            cmd.Connection = conn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[GetOrderElementTaxRate]"
            ItemIdParam = New SqlParameter("@ItemId", ItemId)
            cmd.Parameters.Add(ItemIdParam)
            If Not conn.State = ConnectionState.Open Then conn.Open()
            ' When no row comes back, ExecuteScalar returns Nothing and CDec gives 0. A NULL value
            ' throws instead.
            Return CDec(cmd.ExecuteScalar())
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Function

    Public Function GetOrderStatusDefault() As Integer
        Try
            conn.ConnectionString = GetConnString()
            Dim cmd As New SqlCommand

            cmd.Connection = conn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[GetOrderStatusDefault]"
            If Not conn.State = ConnectionState.Open Then conn.Open()
            ' When no row comes back, CInt gives 0. A NULL value throws.
            Return CInt(cmd.ExecuteScalar())
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Same shape as GetOrderStatusDefault: no parameters, and a CInt conversion of the single
    ''' value returned.
    ''' </summary>
    Public Function GetOrderStatusNewOrder() As Integer
        Try
            conn.ConnectionString = GetConnString()
            Dim cmd As New SqlCommand

            cmd.Connection = conn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[GetOrderStatusNewOrder]"
            If Not conn.State = ConnectionState.Open Then conn.Open()
            Return CInt(cmd.ExecuteScalar())
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Function

    ''' <summary>
    ''' RaiseOrder calls this for every new order it creates.
    ''' </summary>
    Public Function GetOrderTypeShopSale() As Integer
        Try
            conn.ConnectionString = GetConnString()
            Dim cmd As New SqlCommand

            cmd.Connection = conn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[GetOrderTypeShopSale]"
            If Not conn.State = ConnectionState.Open Then conn.Open()
            Dim o As String = CType(cmd.ExecuteScalar, String)
            Return CInt(cmd.ExecuteScalar())
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Called by both close methods between their fill and their update of DsOrder1. It closes
    ''' conn, which daOrder.Update then reopens.
    ''' </summary>
    Public Function GetOrderStatusComplete() As Integer
        Try
            conn.ConnectionString = GetConnString()
            Dim cmd As New SqlCommand

            cmd.Connection = conn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[GetOrderStatusComplete]"
            If Not conn.State = ConnectionState.Open Then conn.Open()
            Return CInt(cmd.ExecuteScalar())
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Function

    Public Function FindOrdersBrief(ByVal SearchTerm As String) As dsGetOrdersBrief
        Try
            conn.ConnectionString = GetConnString()
            ' Cleared first so that rows from an earlier search do not remain in the result.
            DsGetOrdersBrief1.Clear()
            daGetOrdersBrief.SelectCommand.Parameters("@SearchTerm").Value = SearchTerm
            daGetOrdersBrief.Fill(DsGetOrdersBrief1.GetOrdersBrief1)
            Return DsGetOrdersBrief1
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Function


    Public Sub ChangeLineItemPrice(ByVal LineItemId As Integer, ByVal NewPrice As Decimal)
        Try
            conn.ConnectionString = GetConnString()
            Dim SellPriceCommand As SqlCommand
            Dim LineItemParameter As SqlParameter
            Dim NewSellPriceParameter As SqlParameter

            ' Rate is a percentage read for this line before conn is used below.
            ' GetOrderElementTaxRate closes conn in its own Finally, so the update opens it again.
            Dim Rate As Decimal = GetOrderElementTaxRate(LineItemId)
            SellPriceCommand = New SqlCommand
            SellPriceCommand.Connection = conn
            SellPriceCommand.CommandType = CommandType.StoredProcedure
            SellPriceCommand.CommandText = "[UpdateOrderElementSellPrice]"

            LineItemParameter = New SqlParameter("@OrderDetailsId", LineItemId)
            ' The price passed in includes tax, and this reduces to NewPrice / (1 + Rate / 100),
            ' the price before tax. For example, 120 at a rate of 20 stores 100.
            NewSellPriceParameter = New SqlParameter("@SellPrice", NewPrice - (NewPrice - (NewPrice / (1 + Rate / 100))))
            ' Parameters of a stored procedure call are matched by name, so adding @SellPrice
            ' before @OrderDetailsId does not matter.
            SellPriceCommand.Parameters.Add(NewSellPriceParameter)
            SellPriceCommand.Parameters.Add(LineItemParameter)

            If Not conn.State = ConnectionState.Open Then conn.Open()
            SellPriceCommand.ExecuteNonQuery()
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Marks an order paid and complete. All field changes on the row are made in memory and sent
    ''' together in the single daOrder.Update at the end.
    ''' </summary>
    Public Sub ClosePosOrder(ByVal OrderNo As Integer)
        Try
            conn.ConnectionString = GetConnString()
            daOrder.SelectCommand.Parameters("@OrderNo").Value = OrderNo
            daOrder.Fill(DsOrder1)
            Dim OrderRow As dsOrder.GetOrderRow = CType(DsOrder1.GetOrder.Select("OrderNo = " & CStr(OrderNo))(0), dsOrder.GetOrderRow)
            ' The invoice date is set only the first time an order is closed. Closing it again
            ' keeps the original invoice date but overwrites DatePaid.
            If OrderRow.IsDateInvoicedNull Then
                OrderRow.Invoiced = True
                ' ToShortDateString drops the time, so the stored date is midnight of today in the
                ' current culture.
                OrderRow.DateInvoiced = Now.ToShortDateString
            End If
            OrderRow.DatePaid = Now.ToShortDateString
            OrderRow.Paid = True
            OrderRow.StatusId = GetOrderStatusComplete()
            Dim Config As New Config
            ' Unlike CloseBackendOrder, this also forces the order type to the shop sale type
            ' taken from Config.
            OrderRow.OrderType = CInt(Config.SysDbOrderTypeShopSaleId)
            ' A comment already set is kept; only a NULL or empty one becomes "Shop Sale".
            If OrderRow.IsCommentsNull OrElse OrderRow.Comments = String.Empty Then OrderRow.Comments = "Shop Sale"
            daOrder.Update(DsOrder1)

        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same as ClosePosOrder, except that the order type is left unchanged. An empty comment is
    ''' still set to "Shop Sale".
    ''' </summary>
    Public Sub CloseBackendOrder(ByVal OrderNo As Integer)
        Try
            conn.ConnectionString = GetConnString()
            daOrder.SelectCommand.Parameters("@OrderNo").Value = OrderNo
            daOrder.Fill(DsOrder1)
            Dim OrderRow As dsOrder.GetOrderRow = CType(DsOrder1.GetOrder.Select("OrderNo = " & CStr(OrderNo))(0), dsOrder.GetOrderRow)
            If OrderRow.IsDateInvoicedNull Then
                OrderRow.Invoiced = True
                OrderRow.DateInvoiced = Now.ToShortDateString
            End If
            OrderRow.DatePaid = Now.ToShortDateString
            OrderRow.Paid = True
            OrderRow.StatusId = GetOrderStatusComplete()
            If OrderRow.IsCommentsNull OrElse OrderRow.Comments = String.Empty Then OrderRow.Comments = "Shop Sale"
            daOrder.Update(DsOrder1)

        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try

    End Sub

    Public Sub UpdateOrderElementStatus(ByVal OrderNo As Integer, ByVal ElementStatus As String)
        Try
            conn.ConnectionString = GetConnString()
            Dim StatusCommand As SqlCommand
            Dim OrderNoParameter As SqlParameter
            Dim ElementStatusParameter As SqlParameter

            StatusCommand = New SqlCommand
            StatusCommand.Connection = conn
            StatusCommand.CommandType = CommandType.StoredProcedure
            StatusCommand.CommandText = "[UpdateOrderElementStatus]"

            OrderNoParameter = New SqlParameter("@OrderNo", OrderNo)
            ElementStatusParameter = New SqlParameter("@ElementStatus", ElementStatus)
            StatusCommand.Parameters.Add(OrderNoParameter)
            StatusCommand.Parameters.Add(ElementStatusParameter)

            If Not conn.State = ConnectionState.Open Then conn.Open()
            StatusCommand.ExecuteNonQuery()
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Marks every undelivered line "Delivered" and lowers stock for those not marked "Waiting to
    ''' Go". There is no Close in Finally. GetOrderElements closes conn after its fill, and
    ''' UpdateDataset leaves opening and closing to daOrderElements.Update.
    ''' </summary>
    Public Sub KnockOffStock(ByVal OrderNo As Integer)
        Try
            conn.ConnectionString = GetConnString()
            Dim OrderElementRow As dsOrderElements.GetOrderElementsByOrderNoRow
            Dim StockItem As Stock
            Dim RemainingStock As Integer
            ' GetOrderElements reads Me.OrderNo, so it must be set before the elements are loaded.
            Me.OrderNo = OrderNo
            DsOrderElements1 = GetOrderElements()
            For Each OrderElementRow In DsOrderElements1.GetOrderElementsByOrderNo.Rows
                ' Lines already marked "Delivered" are skipped entirely, so running this twice on
                ' one order does not reduce stock twice. A NULL status counts as not delivered.
                If Not (Not OrderElementRow.IsElementStatusNull AndAlso OrderElementRow.ElementStatus = "Delivered") Then
                    ' Lines marked "Waiting to Go" are marked "Delivered" without touching the
                    ' stock level. Every other line has its quantity taken off stock first.
                    If Not (Not OrderElementRow.IsElementStatusNull AndAlso OrderElementRow.ElementStatus = "Waiting to Go") Then
                        ' A fresh Stock is created for each line that changes stock, and it is
                        ' disposed once that line's level is written.
                        StockItem = New Stock
                        RemainingStock = StockItem.GetStockLevel(OrderElementRow.StockCode)
                        ' Stock never goes below zero. A level of 3 with a quantity of 5 becomes
                        ' 0, and a level of 10 with a quantity of 4 becomes 6. Quantity is a Real
                        ' column, so the difference is rounded when it is stored in the Integer.
                        If OrderElementRow.Quantity > RemainingStock Then
                            RemainingStock = 0
                        Else
                            RemainingStock = RemainingStock - OrderElementRow.Quantity
                        End If
                        ' Each level is written at once through Stock, separately from the line
                        ' statuses saved at the end.
                        StockItem.SetStockLevel(OrderElementRow.StockCode, RemainingStock)
                        StockItem.Dispose()
                    End If
                    OrderElementRow.ElementStatus = "Delivered"
                End If
            Next
            ' The new statuses are only saved if Me.OrderNo is not 0, because UpdateDataset
            ' returns early otherwise. Setting OrderNo above ensures that. Stock levels are
            ' written line by line before this point, so a failure here leaves stock reduced while
            ' the lines stay undelivered.
            UpdateDataset(DsOrderElements1)

        Catch err As Exception
            Throw err

        Finally
        End Try
    End Sub



    ''' <summary>
    ''' Performs the same steps as KnockOffStock, with the same skip rules for "Delivered" and
    ''' "Waiting to Go" lines.
    ''' </summary>
    Public Sub ChangeStockStatus(ByVal OrderNo As Integer)
        'Mark all lines as delivered and knock off stock
        Try
            conn.ConnectionString = GetConnString()
            Dim OrderElementRow As dsOrderElements.GetOrderElementsByOrderNoRow
            Dim StockItem As Stock
            Dim RemainingStock As Integer
            Me.OrderNo = OrderNo
            DsOrderElements1 = GetOrderElements()
            For Each OrderElementRow In DsOrderElements1.GetOrderElementsByOrderNo.Rows
                If Not (Not OrderElementRow.IsElementStatusNull AndAlso OrderElementRow.ElementStatus = "Delivered") Then
                    If Not (Not OrderElementRow.IsElementStatusNull AndAlso OrderElementRow.ElementStatus = "Waiting to Go") Then
                        StockItem = New Stock
                        RemainingStock = StockItem.GetStockLevel(OrderElementRow.StockCode)
                        If OrderElementRow.Quantity > RemainingStock Then
                            RemainingStock = 0
                        Else
                            RemainingStock = RemainingStock - OrderElementRow.Quantity
                        End If
                        StockItem.SetStockLevel(OrderElementRow.StockCode, RemainingStock)
                        StockItem.Dispose()
                    End If
                    OrderElementRow.ElementStatus = "Delivered"
                End If
            Next
            UpdateDataset(DsOrderElements1)

        Catch err As Exception
            Throw err

        Finally
        End Try
    End Sub

    Public Function GetOrderNumColumns() As Integer
        Try
            conn.ConnectionString = GetConnString()
            Dim cmd As New SqlCommand
            Dim ListViewIdParameter As SqlParameter

            cmd.Connection = conn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[GetOrderNumColumns]"
            ListViewIdParameter = New SqlParameter("@ListViewId", 2)
            cmd.Parameters.Add(ListViewIdParameter)
            If Not conn.State = ConnectionState.Open Then conn.Open()
            Return CInt(cmd.ExecuteScalar())
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Writes the status directly, bypassing DsOrder1, so dr and any loaded order dataset keep the
    ''' old StatusId until they are reloaded.
    ''' </summary>
    Public Sub UpdateOrderStatus(ByVal OrderNo As Integer, ByVal StatusId As Integer)
        Try
            conn.ConnectionString = GetConnString()
            Dim cmd As New SqlCommand
            Dim OrderNoParameter As SqlParameter
            Dim StatusIdParameter As SqlParameter

            cmd.Connection = conn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[UpdateOrderStatus]"
            OrderNoParameter = New SqlParameter("@OrderNo", OrderNo)
            StatusIdParameter = New SqlParameter("@StatusId", StatusId)
            cmd.Parameters.Add(OrderNoParameter)
            cmd.Parameters.Add(StatusIdParameter)
            If Not conn.State = ConnectionState.Open Then conn.Open()
            cmd.ExecuteNonQuery()
            ' This Return exits inside the Try, so the Finally still closes conn.
            Return
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' No time value is sent, so the procedure decides what is stored as the last-modified value.
    ''' </summary>
    Public Sub UpdateLastModified(ByVal OrderNo As Integer)
        Try
            conn.ConnectionString = GetConnString()
            Dim cmd As New SqlCommand
            Dim OrderNoParameter As SqlParameter

            cmd.Connection = conn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[UpdateOrderLastModified]"
            OrderNoParameter = New SqlParameter("@OrderNo", OrderNo)
            cmd.Parameters.Add(OrderNoParameter)

            If Not conn.State = ConnectionState.Open Then conn.Open()
            cmd.ExecuteNonQuery()
            Return
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The value is returned as text, not as a DateTime, so callers must parse it themselves if
    ''' they need a date.
    ''' </summary>
    Public Function GetLastModified(ByVal OrderNo As Integer) As String
        Try
            conn.ConnectionString = GetConnString()
            Dim cmd As New SqlCommand
            Dim OrderNoParameter As SqlParameter

            cmd.Connection = conn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[GetOrderLastModified]"
            OrderNoParameter = New SqlParameter("@OrderNo", OrderNo)
            cmd.Parameters.Add(OrderNoParameter)

            If Not conn.State = ConnectionState.Open Then conn.Open()
            Dim TimeStr As String = ""
            ' Returns an empty string when the value is NULL or the query fails, and Nothing when
            ' no row comes back.
            Try
                TimeStr = CType(cmd.ExecuteScalar, String)
            Catch
            End Try
            Return TimeStr
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Reads PrivateComments through its own procedure rather than from DsOrder1, so it returns the
    ''' saved value even when a loaded order row has unsaved edits.
    ''' </summary>
    Public Function GetOrderPrivateComments(ByVal OrderNo As Integer) As String
        Try
            conn.ConnectionString = GetConnString()
            Dim cmd As New SqlCommand
            Dim OrderNoParameter As SqlParameter

            cmd.Connection = conn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[GetOrderPrivateComments]"
            OrderNoParameter = New SqlParameter("@OrderNo", OrderNo)
            cmd.Parameters.Add(OrderNoParameter)

            If Not conn.State = ConnectionState.Open Then conn.Open()
            Dim Comments As String = ""
            ' Returns an empty string when the comment is NULL or the query fails, and Nothing
            ' when no row comes back.
            Try
                Comments = CType(cmd.ExecuteScalar, String)
            Catch
            End Try
            Return Comments
        Catch err As Exception
            Throw err
        Finally
            conn.Close()
        End Try
    End Function

End Class

Imports System.Data.SqlClient
Imports System.Configuration

''' <summary>
''' Data access for orders. Each method opens the shared connection as it needs to, and closes it
''' before returning, unless it returns a reader.
''' </summary>
Public Class Orders
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    ''' <summary>
    ''' Adding the component to the container lets the container dispose it.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' MyClass.New runs this class's own parameterless constructor, so every adapter, command
        ' and dataset exists before the component is handed to the container.
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    ''' <summary>
    ''' InitializeComponent gives conn a connection string read from the application settings under
    ''' the key conn.ConnectionString; each data method below replaces it with GetConnString before
    ''' use.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only a call through Dispose() passes True, so the owned container is released then and
        ' not when the finalizer runs; the check skips the call while components is Nothing.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base component is disposed on both paths, whatever the value of disposing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' GetOrders runs this adapter's select command directly through ExecuteReader, so its table
    ''' mappings apply only if the adapter is used to Fill a table.
    ''' </summary>
    Friend WithEvents daGetOrders As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' This one connection is shared by every method, and each method sets its ConnectionString
    ''' first. SqlConnection only allows that while it is closed, so any reader still open on it
    ''' makes the next call throw.
    ''' </summary>
    Friend WithEvents conn As System.Data.SqlClient.SqlConnection
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Maps the SelectOrderStatus result's StatusId and OrderStatus columns into a table of the
    ''' same name.
    ''' </summary>
    Friend WithEvents daOrderStatus As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents daOrder As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DsGetOrders1 As RenreTo.dsGetOrders
    ''' <summary>
    ''' DsOrder1 is a shared buffer for GetOrderByNumberDr and SetCustomer; a row handed out by one
    ''' call is removed when the next call clears the table.
    ''' </summary>
    Friend WithEvents DsOrder1 As RenreTo.dsOrder
    Friend WithEvents DsGetOrderElementComments1 As RenreTo.dsGetOrderElementComments
    Friend WithEvents daGetOrderElementComments As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand8 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Configuration.AppSettingsReader = New System.Configuration.AppSettingsReader
        Me.daGetOrders = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.conn = New System.Data.SqlClient.SqlConnection
        Me.daOrderStatus = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
        Me.daOrder = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.DsGetOrders1 = New RenreTo.dsGetOrders
        Me.DsOrder1 = New RenreTo.dsOrder
        Me.DsGetOrderElementComments1 = New RenreTo.dsGetOrderElementComments
        Me.daGetOrderElementComments = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand8 = New System.Data.SqlClient.SqlCommand
        CType(Me.DsGetOrders1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsOrder1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetOrderElementComments1, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'daGetOrders
        '
        Me.daGetOrders.SelectCommand = Me.SqlSelectCommand1
        Me.daGetOrders.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GetOrders", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ORDER_NO", "ORDER_NO"), New System.Data.Common.DataColumnMapping("DATE_PLACED", "DATE_PLACED"), New System.Data.Common.DataColumnMapping("Company", "Company"), New System.Data.Common.DataColumnMapping("FIRST_NAME", "FIRST_NAME"), New System.Data.Common.DataColumnMapping("Surname", "Surname"), New System.Data.Common.DataColumnMapping("ORDER_STATUS", "ORDER_STATUS"), New System.Data.Common.DataColumnMapping("COMMENTS", "COMMENTS"), New System.Data.Common.DataColumnMapping("PAID", "PAID"), New System.Data.Common.DataColumnMapping("INVOICED", "INVOICED"), New System.Data.Common.DataColumnMapping("DueDate", "DueDate"), New System.Data.Common.DataColumnMapping("DueTime", "DueTime"), New System.Data.Common.DataColumnMapping("Scheduled", "Scheduled"), New System.Data.Common.DataColumnMapping("Duration", "Duration"), New System.Data.Common.DataColumnMapping("DueDate2", "DueDate2"), New System.Data.Common.DataColumnMapping("DueTime2", "DueTime2"), New System.Data.Common.DataColumnMapping("DueDuration2", "DueDuration2"), New System.Data.Common.DataColumnMapping("Priority", "Priority"), New System.Data.Common.DataColumnMapping("Recurring", "Recurring"), New System.Data.Common.DataColumnMapping("RecurrTimePeriod", "RecurrTimePeriod")}), New System.Data.Common.DataTableMapping("Table1", "Table1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ORDER_NO", "ORDER_NO"), New System.Data.Common.DataColumnMapping("DATE_PLACED", "DATE_PLACED"), New System.Data.Common.DataColumnMapping("Company", "Company"), New System.Data.Common.DataColumnMapping("FIRST_NAME", "FIRST_NAME"), New System.Data.Common.DataColumnMapping("Surname", "Surname"), New System.Data.Common.DataColumnMapping("ORDER_STATUS", "ORDER_STATUS"), New System.Data.Common.DataColumnMapping("COMMENTS", "COMMENTS"), New System.Data.Common.DataColumnMapping("PAID", "PAID"), New System.Data.Common.DataColumnMapping("INVOICED", "INVOICED"), New System.Data.Common.DataColumnMapping("DueDate", "DueDate"), New System.Data.Common.DataColumnMapping("DueTime", "DueTime"), New System.Data.Common.DataColumnMapping("Scheduled", "Scheduled"), New System.Data.Common.DataColumnMapping("Duration", "Duration"), New System.Data.Common.DataColumnMapping("DueDate2", "DueDate2"), New System.Data.Common.DataColumnMapping("DueTime2", "DueTime2"), New System.Data.Common.DataColumnMapping("DueDuration2", "DueDuration2"), New System.Data.Common.DataColumnMapping("Priority", "Priority"), New System.Data.Common.DataColumnMapping("Recurring", "Recurring"), New System.Data.Common.DataColumnMapping("RecurrTimePeriod", "RecurrTimePeriod")})})
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "dbo.GetOrders"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.conn
        Me.SqlSelectCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@SearchStr", System.Data.SqlDbType.NVarChar, 50), New System.Data.SqlClient.SqlParameter("@Status", System.Data.SqlDbType.NVarChar, 50), New System.Data.SqlClient.SqlParameter("@Paid", System.Data.SqlDbType.NVarChar, 50), New System.Data.SqlClient.SqlParameter("@Invoiced", System.Data.SqlDbType.NVarChar, 50), New System.Data.SqlClient.SqlParameter("@YearStr", System.Data.SqlDbType.NVarChar, 50)})
        '
        'conn
        '
        Me.conn.ConnectionString = CType(resources.GetValue("conn.ConnectionString", GetType(System.String)), String)
        Me.conn.FireInfoMessageEventOnUserErrors = False
        '
        'daOrderStatus
        '
        Me.daOrderStatus.SelectCommand = Me.SqlSelectCommand2
        Me.daOrderStatus.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "SelectOrderStatus", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("StatusId", "StatusId"), New System.Data.Common.DataColumnMapping("OrderStatus", "OrderStatus")})})
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "[SelectOrderStatus]"
        Me.SqlSelectCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand2.Connection = Me.conn
        Me.SqlSelectCommand2.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing)})
        '
        'daOrder
        '
        Me.daOrder.DeleteCommand = Me.SqlDeleteCommand1
        Me.daOrder.InsertCommand = Me.SqlInsertCommand1
        Me.daOrder.SelectCommand = Me.SqlSelectCommand3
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
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "dbo.InsertOrder"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.conn
        Me.SqlInsertCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@CustomerNo", System.Data.SqlDbType.Int, 4, "CustomerNo"), New System.Data.SqlClient.SqlParameter("@DatePlaced", System.Data.SqlDbType.SmallDateTime, 4, "DatePlaced"), New System.Data.SqlClient.SqlParameter("@StatusId", System.Data.SqlDbType.Int, 4, "StatusId"), New System.Data.SqlClient.SqlParameter("@Paid", System.Data.SqlDbType.Bit, 1, "Paid"), New System.Data.SqlClient.SqlParameter("@Invoiced", System.Data.SqlDbType.Bit, 1, "Invoiced"), New System.Data.SqlClient.SqlParameter("@DateInvoiced", System.Data.SqlDbType.SmallDateTime, 4, "DateInvoiced"), New System.Data.SqlClient.SqlParameter("@Comments", System.Data.SqlDbType.NVarChar, 50, "Comments"), New System.Data.SqlClient.SqlParameter("@DateOrdered", System.Data.SqlDbType.SmallDateTime, 4, "DateOrdered"), New System.Data.SqlClient.SqlParameter("@DatePaid", System.Data.SqlDbType.SmallDateTime, 4, "DatePaid"), New System.Data.SqlClient.SqlParameter("@PrivateComments", System.Data.SqlDbType.NText, 1073741823, "PrivateComments"), New System.Data.SqlClient.SqlParameter("@DueDate", System.Data.SqlDbType.SmallDateTime, 4, "DueDate"), New System.Data.SqlClient.SqlParameter("@DueTime", System.Data.SqlDbType.SmallDateTime, 4, "DueTime"), New System.Data.SqlClient.SqlParameter("@Duration", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(0, Byte), "Duration", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@DueDate2", System.Data.SqlDbType.SmallDateTime, 4, "DueDate2"), New System.Data.SqlClient.SqlParameter("@DueTime2", System.Data.SqlDbType.SmallDateTime, 4, "DueTime2"), New System.Data.SqlClient.SqlParameter("@DueDuration2", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(0, Byte), "DueDuration2", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Scheduled", System.Data.SqlDbType.Bit, 1, "Scheduled"), New System.Data.SqlClient.SqlParameter("@RaisedBy", System.Data.SqlDbType.Int, 4, "RaisedBy"), New System.Data.SqlClient.SqlParameter("@Priority", System.Data.SqlDbType.Int, 4, "Priority"), New System.Data.SqlClient.SqlParameter("@Recurring", System.Data.SqlDbType.Bit, 1, "Recurring"), New System.Data.SqlClient.SqlParameter("@RecurrTimePeriod", System.Data.SqlDbType.Int, 4, "RecurrTimePeriod"), New System.Data.SqlClient.SqlParameter("@OrderType", System.Data.SqlDbType.Int, 4, "OrderType")})
        '
        'SqlSelectCommand3
        '
        Me.SqlSelectCommand3.CommandText = "dbo.GetOrder"
        Me.SqlSelectCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand3.Connection = Me.conn
        Me.SqlSelectCommand3.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@OrderNo", System.Data.SqlDbType.Int, 4)})
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "dbo.UpdateOrder"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.conn
        Me.SqlUpdateCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@OrderNo", System.Data.SqlDbType.Int, 4, "OrderNo"), New System.Data.SqlClient.SqlParameter("@CustomerNo", System.Data.SqlDbType.Int, 4, "CustomerNo"), New System.Data.SqlClient.SqlParameter("@DatePlaced", System.Data.SqlDbType.SmallDateTime, 4, "DatePlaced"), New System.Data.SqlClient.SqlParameter("@StatusId", System.Data.SqlDbType.Int, 4, "StatusId"), New System.Data.SqlClient.SqlParameter("@Paid", System.Data.SqlDbType.Bit, 1, "Paid"), New System.Data.SqlClient.SqlParameter("@Invoiced", System.Data.SqlDbType.Bit, 1, "Invoiced"), New System.Data.SqlClient.SqlParameter("@DateInvoiced", System.Data.SqlDbType.SmallDateTime, 4, "DateInvoiced"), New System.Data.SqlClient.SqlParameter("@Comments", System.Data.SqlDbType.NVarChar, 50, "Comments"), New System.Data.SqlClient.SqlParameter("@DateOrdered", System.Data.SqlDbType.SmallDateTime, 4, "DateOrdered"), New System.Data.SqlClient.SqlParameter("@DatePaid", System.Data.SqlDbType.SmallDateTime, 4, "DatePaid"), New System.Data.SqlClient.SqlParameter("@PrivateComments", System.Data.SqlDbType.NText, 1073741823, "PrivateComments"), New System.Data.SqlClient.SqlParameter("@DueDate", System.Data.SqlDbType.SmallDateTime, 4, "DueDate"), New System.Data.SqlClient.SqlParameter("@DueTime", System.Data.SqlDbType.SmallDateTime, 4, "DueTime"), New System.Data.SqlClient.SqlParameter("@Duration", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(0, Byte), "Duration", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@DueDate2", System.Data.SqlDbType.SmallDateTime, 4, "DueDate2"), New System.Data.SqlClient.SqlParameter("@DueTime2", System.Data.SqlDbType.SmallDateTime, 4, "DueTime2"), New System.Data.SqlClient.SqlParameter("@DueDuration2", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(0, Byte), "DueDuration2", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Scheduled", System.Data.SqlDbType.Bit, 1, "Scheduled"), New System.Data.SqlClient.SqlParameter("@RaisedBy", System.Data.SqlDbType.Int, 4, "RaisedBy"), New System.Data.SqlClient.SqlParameter("@Priority", System.Data.SqlDbType.Int, 4, "Priority"), New System.Data.SqlClient.SqlParameter("@Recurring", System.Data.SqlDbType.Bit, 1, "Recurring"), New System.Data.SqlClient.SqlParameter("@RecurrTimePeriod", System.Data.SqlDbType.Int, 4, "RecurrTimePeriod"), New System.Data.SqlClient.SqlParameter("@OrderType", System.Data.SqlDbType.Int, 4, "OrderType")})
        '
        'DsGetOrders1
        '
        Me.DsGetOrders1.DataSetName = "dsGetOrders"
        Me.DsGetOrders1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsOrder1
        '
        Me.DsOrder1.DataSetName = "dsOrder"
        Me.DsOrder1.Locale = New System.Globalization.CultureInfo("en-GB")
        Me.DsOrder1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsGetOrderElementComments1
        '
        Me.DsGetOrderElementComments1.DataSetName = "dsGetOrderElementComments"
        Me.DsGetOrderElementComments1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'daGetOrderElementComments
        '
        Me.daGetOrderElementComments.SelectCommand = Me.SqlSelectCommand8
        Me.daGetOrderElementComments.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GetOrderElementComment", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("COMMENTS", "COMMENTS")})})
        '
        'SqlSelectCommand8
        '
        Me.SqlSelectCommand8.CommandText = "dbo.GetOrderElementComment"
        Me.SqlSelectCommand8.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand8.Connection = Me.conn
        Me.SqlSelectCommand8.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@ItemId", System.Data.SqlDbType.Int, 4)})
        CType(Me.DsGetOrders1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsOrder1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetOrderElementComments1, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

    ''' <summary>
    ''' Runs CopyCustomerForOrder for one customer and returns the procedure's first value as an
    ''' Integer; with no rows, Nothing converts to 0.
    ''' </summary>
    Function CopyCustomer(ByVal CustId As Integer) As Integer

        Try
            conn.ConnectionString = GetConnString()
            Dim Command As New System.Data.SqlClient.SqlCommand
            Command.Connection = conn
            Command.CommandType = CommandType.StoredProcedure
            Command.CommandText = "[CopyCustomerForOrder]"


            Dim CustIdParam As New SqlParameter("@CustId", CustId)
            Command.Parameters.Add(CustIdParam)

            ' The connection string was set above while the connection was closed; it is opened
            ' only at this point, right before execution.
            If conn.State <> ConnectionState.Open Then conn.Open()

            ' ExecuteScalar returns the first column of the first row from CopyCustomerForOrder,
            ' converted here to Integer.
            Return Command.ExecuteScalar()
        Catch ex As Exception
            Throw ex
        Finally
            ' The Finally block runs after ExecuteScalar has produced the value, so closing here
            ' does not affect the returned number.
            conn.Close()
        End Try

    End Function


    ''' <summary>
    ''' Returns an open reader over the GetSingleOrder result; the caller owns it, and closing it
    ''' closes the shared connection.
    ''' </summary>
    Function GetSingleOrder(ByVal OrderNo As Integer) As SqlClient.SqlDataReader

        Try
            conn.ConnectionString = GetConnString()
            If conn.State <> ConnectionState.Open Then conn.Open()
            Dim Command As New System.Data.SqlClient.SqlCommand
            Command.Connection = conn
            Command.CommandType = CommandType.StoredProcedure
            Command.CommandText = "[GetSingleOrder]"

            ' The type is set to Int explicitly here, rather than being inferred from the value.
            Dim OrderNoParam As New SqlParameter("@OrderNo", SqlDbType.Int)
            OrderNoParam.Value = OrderNo
            Command.Parameters.Add(OrderNoParam)
            ' The connection stays open for the returned reader and closes when the reader is
            ' closed.
            Return Command.ExecuteReader(CommandBehavior.CloseConnection)

        Catch ex As Exception
            ' On any failure the connection is closed and Nothing is returned, so callers must
            ' check for Nothing before reading.
            conn.Close()
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Runs GetOrderCount with no parameters and returns its first value as an Integer.
    ''' </summary>
    Function GetOrderCount() As Integer
        Try
            conn.ConnectionString = GetConnString()
            If conn.State <> ConnectionState.Open Then conn.Open()
            Dim Command As New System.Data.SqlClient.SqlCommand
            Command.Connection = conn
            Command.CommandType = CommandType.StoredProcedure
            Command.CommandText = "[GetOrderCount]"

            ' If the procedure returns no row, ExecuteScalar yields Nothing, which converts to 0.
            Return Command.ExecuteScalar

        Catch ex As Exception
            ' Nothing converts to 0 for an Integer result, so a failed count looks the same as
            ' zero orders.
            Return Nothing
        Finally
            ' Finally also runs after the Catch returns, so the connection is closed on both
            ' paths.
            conn.Close()
        End Try

    End Function


    ''' <summary>
    ''' All filters are passed as strings of up to 50 characters, and GetOrders reads their meaning.
    ''' </summary>
    Function GetOrders(ByVal FindFilter As String, ByVal StatusFilter As String, ByVal InvoicedFilter As String, ByVal PaidFilter As String, ByVal YearFilter As String) As SqlClient.SqlDataReader

        ' This function returns a datareader of all orders matching the search string.
        ' -------------------------------------------------------------
        Try

            ' If a reader from an earlier call is still open, this assignment throws; the Catch
            ' below then closes the connection under that reader.
            conn.ConnectionString = GetConnString()

            If conn.State <> ConnectionState.Open Then conn.Open()

            ' Values persist on the designer command between calls, and each call overwrites all
            ' five; a Nothing filter leaves that parameter without a value, so it is not sent.
            Me.daGetOrders.SelectCommand.Parameters("@SearchStr").Value = FindFilter
            Me.daGetOrders.SelectCommand.Parameters("@Status").Value = StatusFilter
            ' The arguments arrive as Invoiced then Paid, but each one is assigned to its
            ' parameter by name, so the order does not matter.
            Me.daGetOrders.SelectCommand.Parameters("@Paid").Value = PaidFilter
            Me.daGetOrders.SelectCommand.Parameters("@Invoiced").Value = InvoicedFilter
            Me.daGetOrders.SelectCommand.Parameters("@YearStr").Value = YearFilter
            ' The reader owns the connection through CloseConnection, so nothing here closes it.
            ' The caller must close the reader, or later calls fail when they reset the connection
            ' string.
            Return Me.daGetOrders.SelectCommand.ExecuteReader(CommandBehavior.CloseConnection)

        Catch ex As Exception
            conn.Close()
            ' Rethrows after closing, so callers get the exception instead of Nothing, unlike
            ' GetSingleOrder.
            Throw ex
        Finally
        End Try

    End Function

    ''' <summary>
    ''' No query runs here and the connection is not opened.
    ''' </summary>
    Function GetOrder(ByVal OrderNo As Integer) As Order

        conn.ConnectionString = GetConnString()
        ' Only the connection string is set here. The Order is built from the order number alone.
        Return New Order(OrderNo)

    End Function


    ''' <summary>
    ''' Fill opens the connection itself when it is closed and closes it again afterwards, so the
    ''' Close in Finally has nothing left to do on success.
    ''' </summary>
    Public Function GetOrderByNumberDr(ByVal OrderNo As Integer) As dsOrder.GetOrderRow
        'This function takes an order number and returns the order row for this order. 
        '-----------------------------------------------------------------------------
        Try
            conn.ConnectionString = GetConnString()
            ' The parameter lives on the shared select command, which SetCustomer also sets.
            Me.daOrder.SelectCommand.Parameters("@OrderNo").Value = OrderNo
            ' The table is cleared before Fill, so rows from earlier calls do not stay in it. Rows(0)
            ' is the first row in that shared table, and it throws when the table is empty.
            Me.DsOrder1.GetOrder.Clear()
            Me.daOrder.Fill(Me.DsOrder1.GetOrder)
            ' Rows(0) is a plain DataRow that converts to the typed GetOrderRow.
            Return Me.DsOrder1.GetOrder.Rows(0)

        Catch ex As Exception
            Throw ex
        Finally
            conn.Close()
        End Try

    End Function

    Sub SetCustomer(ByVal OrderNo As Integer, ByVal CustomerId As Integer)

        Try
            conn.ConnectionString = GetConnString()
            Me.daOrder.SelectCommand.Parameters("@OrderNo").Value = OrderNo
            Me.DsOrder1.GetOrder.Clear()
            Me.daOrder.Fill(Me.DsOrder1.GetOrder)
            ' An unknown order number throws here, before any change is written.
            Dim OrderRow As RenreTo.dsOrder.GetOrderRow = Me.DsOrder1.GetOrder.Rows(0)
            OrderRow.CustomerNo = CustomerId
            ' Update only sends rows whose state has changed, through UpdateOrder with every
            ' mapped column of the row. Only CustomerNo is changed here.
            Me.daOrder.Update(Me.DsOrder1.GetOrder)


        Catch ex As Exception
            Throw ex
        Finally
            conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Looks up the comments of one order element by its id and returns them as a string.
    ''' </summary>
    Function GetOrderElementComments(ByVal OrderDetailsId As Integer) As String
        ' This function takes an order element and returns its comments
        '-----------------------------------------------------------------------------
        Try
            conn.ConnectionString = GetConnString()

            'Populate the dataset
            Me.daGetOrderElementComments.SelectCommand.Parameters("@ItemId").Value = OrderDetailsId
            ' The whole dataset is cleared, not just the one table.
            Me.DsGetOrderElementComments1.Clear()
            Me.daGetOrderElementComments.Fill(Me.DsGetOrderElementComments1)

            ' Rows(0) throws when the procedure returns no row. The dataset is cleared before each
            ' fill.
            Dim OrderRow As dsGetOrderElementComments.GetOrderElementCommentRow = Me.DsGetOrderElementComments1.GetOrderElementComment.Rows(0)
            ' A NULL comment comes back as an empty string, never Nothing.
            If OrderRow.IsCOMMENTSNull() Then
                Return String.Empty
            Else
                Return OrderRow.COMMENTS
            End If

        Catch ex As Exception
            Throw ex
        Finally
            conn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Writes one element's comments through UpdateOrderElementComments; AddWithValue infers
    ''' NVarChar from the String, and a Nothing comment leaves the parameter without a value.
    ''' </summary>
    Sub SetOrderElementComments(ByVal OrderDetailsId As Integer, ByVal Comments As String)
        Try
            conn.ConnectionString = GetConnString()
            Dim Command As New System.Data.SqlClient.SqlCommand
            Command.Connection = conn
            Command.CommandType = CommandType.StoredProcedure
            Command.CommandText = "[UpdateOrderElementComments]"


            Command.Parameters.AddWithValue("@ItemId", OrderDetailsId)
            Command.Parameters.AddWithValue("@Comments", Comments)

            If conn.State <> ConnectionState.Open Then conn.Open()
            Command.ExecuteNonQuery()
        Catch ex As Exception
            Throw ex
        Finally
            conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' The inner Try handles errors from running the procedure; the outer Catch sees only failures
    ''' to set the connection string or to open the connection.
    ''' </summary>
    Function GetOrderElementSpare(ByVal OrderDetailsId As Integer) As String
        Dim Spare As String
        ' This function takes an order element and returns its spare information
        '-----------------------------------------------------------------------------
        Try
            conn.ConnectionString = GetConnString()
            Dim Command As New System.Data.SqlClient.SqlCommand
            Command.Connection = conn
            Command.CommandType = CommandType.StoredProcedure
            Command.CommandText = "[GetOrderElementSpare]"

            Command.Parameters.AddWithValue("@ItemId", OrderDetailsId)

            If conn.State <> ConnectionState.Open Then conn.Open()
            ' Results differ by case. With no row, ExecuteScalar gives Nothing and that is
            ' returned. A NULL value fails the conversion to String and gives an empty string, as
            ' does any error running the procedure.
            Try
                Spare = Command.ExecuteScalar()
            Catch ex As Exception
                Spare = String.Empty
            End Try
            Return Spare
        Catch ex As Exception
            Throw ex
        Finally
            conn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Writes one element's spare text through UpdateOrderElementSpare, with parameter types
    ''' inferred from the values.
    ''' </summary>
    Sub SetOrderElementSpare(ByVal OrderDetailsId As Integer, ByVal Spare As String)
        Try
            conn.ConnectionString = GetConnString()
            Dim Command As New System.Data.SqlClient.SqlCommand
            Command.Connection = conn
            Command.CommandType = CommandType.StoredProcedure
            Command.CommandText = "[UpdateOrderElementSpare]"

            Command.Parameters.AddWithValue("@ItemId", OrderDetailsId)
            Command.Parameters.AddWithValue("@Spare", Spare)

            If conn.State <> ConnectionState.Open Then conn.Open()
            Command.ExecuteNonQuery()
        Catch ex As Exception
            Throw ex
        Finally
            conn.Close()
        End Try

    End Sub

    Sub SetDueDate(ByVal DueDate As DateTime, ByVal OrderNo As Integer)
        Try
            conn.ConnectionString = GetConnString()
            Dim Command As New System.Data.SqlClient.SqlCommand
            Command.Connection = conn
            Command.CommandType = CommandType.StoredProcedure
            Command.CommandText = "[UpdateDueDateByOrderNo]"
            Dim OrderNoParam As New SqlParameter("@OrderNo", OrderNo)
            ' A DateTime cannot be Nothing, so this compares with DateTime.MinValue. Passing
            ' Nothing or the default date clears the due date to NULL.
            If DueDate = Nothing Then
                ' DBNull.Value is passed explicitly, because a parameter whose value is Nothing is
                ' not sent at all.
                Dim DueDateParam As New SqlParameter("@DueDate", System.DBNull.Value)
                Command.Parameters.Add(DueDateParam)
            Else
                ' DateTime.MinValue lies outside the range of SQL Server's datetime type, so the
                ' check above also keeps that value from reaching the server.
                Dim DueDateParam As New SqlParameter("@DueDate", DueDate)
                Command.Parameters.Add(DueDateParam)
            End If

            ' Stored procedure parameters bind by name, so adding @OrderNo after @DueDate does not
            ' matter.
            Command.Parameters.Add(OrderNoParam)

            If conn.State <> ConnectionState.Open Then conn.Open()
            Command.ExecuteNonQuery()
        Catch ex As Exception
            Throw ex
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Works like SetDueDate, but for the second due date, through UpdateDueDate2ByOrderNo.
    ''' </summary>
    Sub SetDueDate2(ByVal DueDate2 As DateTime, ByVal OrderNo As Integer)
        Try
            conn.ConnectionString = GetConnString()
            Dim Command As New System.Data.SqlClient.SqlCommand
            Command.Connection = conn
            Command.CommandType = CommandType.StoredProcedure
            Command.CommandText = "[UpdateDueDate2ByOrderNo]"
            Dim OrderNoParam As New SqlParameter("@OrderNo", OrderNo)
            ' Same rule as SetDueDate: the default DateTime value is sent as NULL.
            If DueDate2 = Nothing Then
                Dim DueDate2Param As New SqlParameter("@DueDate2", System.DBNull.Value)
                Command.Parameters.Add(DueDate2Param)
            Else
                Dim DueDate2Param As New SqlParameter("@DueDate2", DueDate2)
                Command.Parameters.Add(DueDate2Param)
            End If

            Command.Parameters.Add(OrderNoParam)

            If conn.State <> ConnectionState.Open Then conn.Open()
            Command.ExecuteNonQuery()
        Catch ex As Exception
            Throw ex
        Finally
            ' The connection is closed whether the update succeeds or throws.
            conn.Close()
        End Try
    End Sub

End Class

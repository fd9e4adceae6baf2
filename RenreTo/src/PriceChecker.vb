Imports System.ComponentModel
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient

Public Class PriceChecker
    Inherits System.ComponentModel.Component
    Friend WithEvents daPriceChecker As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents conn As System.Data.SqlClient.SqlConnection
    ''' <summary>
    ''' Set up in InitializeComponent, but both public methods fill and save a dataset passed in by
    ''' the caller instead.
    ''' </summary>
    Friend WithEvents DsPriceChecker1 As dsPriceChecker

    Public Sub New(ByVal container As IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim ar As System.Configuration.AppSettingsReader
        ar = New System.Configuration.AppSettingsReader
        Me.daPriceChecker = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.conn = New System.Data.SqlClient.SqlConnection
        Me.DsPriceChecker1 = New RenreTo.dsPriceChecker
        CType(Me.DsPriceChecker1, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'daPriceChecker
        '
        Me.daPriceChecker.DeleteCommand = Me.SqlDeleteCommand1
        Me.daPriceChecker.InsertCommand = Me.SqlInsertCommand1
        Me.daPriceChecker.SelectCommand = Me.SqlSelectCommand1
        Me.daPriceChecker.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ITEMS", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("STOCK_CODE", "STOCK_CODE"), New System.Data.Common.DataColumnMapping("COST_PRICE", "COST_PRICE"), New System.Data.Common.DataColumnMapping("PRICE_CHANGE_DATE", "PRICE_CHANGE_DATE"), New System.Data.Common.DataColumnMapping("VENDOR_STOCK_CODE", "VENDOR_STOCK_CODE"), New System.Data.Common.DataColumnMapping("VendorId", "VendorId")})})
        Me.daPriceChecker.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[pcSelectItemsByVendorId]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.conn
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, System.Byte), CType(0, System.Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@VendorId", System.Data.SqlDbType.Int, 4, "VendorId"))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[pcInsertItemsByVendorId]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.conn
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, System.Byte), CType(0, System.Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@COST_PRICE", System.Data.SqlDbType.Money, 8, "COST_PRICE"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PRICE_CHANGE_DATE", System.Data.SqlDbType.DateTime, 8, "PRICE_CHANGE_DATE"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@VENDOR_STOCK_CODE", System.Data.SqlDbType.NVarChar, 50, "VENDOR_STOCK_CODE"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@VendorId", System.Data.SqlDbType.Int, 4, "VendorId"))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[pcUpdateItemsByVendorId]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.conn
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, System.Byte), CType(0, System.Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@COST_PRICE", System.Data.SqlDbType.Money, 8, "COST_PRICE"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PRICE_CHANGE_DATE", System.Data.SqlDbType.DateTime, 8, "PRICE_CHANGE_DATE"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@VENDOR_STOCK_CODE", System.Data.SqlDbType.NVarChar, 50, "VENDOR_STOCK_CODE"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@VendorId", System.Data.SqlDbType.Int, 4, "VendorId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_STOCK_CODE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, System.Byte), CType(0, System.Byte), "STOCK_CODE", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_COST_PRICE", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, System.Byte), CType(0, System.Byte), "COST_PRICE", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_PRICE_CHANGE_DATE", System.Data.SqlDbType.DateTime, 8, System.Data.ParameterDirection.Input, False, CType(0, System.Byte), CType(0, System.Byte), "PRICE_CHANGE_DATE", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_VENDOR_STOCK_CODE", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, System.Byte), CType(0, System.Byte), "VENDOR_STOCK_CODE", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_VendorId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, System.Byte), CType(0, System.Byte), "VendorId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@STOCK_CODE", System.Data.SqlDbType.Int, 4, "STOCK_CODE"))
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[pcDeleteItemsByVendorId]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.conn
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, System.Byte), CType(0, System.Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_STOCK_CODE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, System.Byte), CType(0, System.Byte), "STOCK_CODE", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_COST_PRICE", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, System.Byte), CType(0, System.Byte), "COST_PRICE", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_PRICE_CHANGE_DATE", System.Data.SqlDbType.DateTime, 8, System.Data.ParameterDirection.Input, False, CType(0, System.Byte), CType(0, System.Byte), "PRICE_CHANGE_DATE", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_VENDOR_STOCK_CODE", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, System.Byte), CType(0, System.Byte), "VENDOR_STOCK_CODE", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_VendorId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, System.Byte), CType(0, System.Byte), "VendorId", System.Data.DataRowVersion.Original, Nothing))
        '
        'conn
        '
        Me.conn.ConnectionString = CStr(ar.GetValue("conn.ConnectionString", GetType(System.String)))
        '
        'DsPriceChecker1
        '
        Me.DsPriceChecker1.DataSetName = "dsPriceChecker"
        Me.DsPriceChecker1.Locale = New System.Globalization.CultureInfo("en-GB")
        CType(Me.DsPriceChecker1, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Loads the ITEMS rows for one vendor into the caller's dataset through the select procedure.
    ''' The connection string is taken again from GetConnString on every call, replacing the
    ''' app-settings value set in InitializeComponent.
    ''' </summary>
    Public Sub GetPriceCheckDataset( _
                    ByVal VendorId As String, _
                    ByRef ds As dsPriceChecker)
        Try
            conn.ConnectionString = GetConnString()
            OpenConn(conn)
            ' Clearing first keeps rows from an earlier vendor from mixing with this vendor's
            ' rows, since Fill only adds or merges rows.
            ds.Clear()
            Me.daPriceChecker.SelectCommand.Parameters("@VendorId").Value = VendorId
            Me.daPriceChecker.Fill(ds)
        Catch ex As Exception
            Throw ex
        Finally
            ' Runs on success and on failure. A data adapter leaves an already open connection
            ' open, so this is the only place the connection gets closed.
            CloseConn(conn)
        End Try
    End Sub
    Public Sub UpdatePrices(ByVal ds As dsPriceChecker)
        Try
            conn.ConnectionString = GetConnString()
            OpenConn(conn)
            ' With no pending changes, the database call is skipped.
            If ds.HasChanges Then
                Me.daPriceChecker.Update(ds)
            End If
        Catch ex As Exception
            Throw ex
        Finally
            CloseConn(conn)
        End Try
    End Sub
End Class

Option Strict Off
Option Explicit On 

Imports System.Configuration

Public Class Finance
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

	Public Sub New(ByVal Container As System.ComponentModel.IContainer)
		MyClass.New()
		
		'Required for Windows.Forms Class Composition Designer support
		Container.Add(Me)
	End Sub
	
	Public Sub New()
		MyBase.New()
		
		'This call is required by the Component Designer.
		InitializeComponent()
	End Sub
	
	'Component overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
        MyBase.Dispose(disposing)
	End Sub
	
	'Required by the Component Designer
	Private components As System.ComponentModel.IContainer
	
	Friend WithEvents daOrderPayments As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents conn As System.Data.SqlClient.SqlConnection
    Friend WithEvents DsOrderPayments1 As RenreTo.dsOrderPayments
    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim AppReader As System.Configuration.AppSettingsReader = New System.Configuration.AppSettingsReader
        Me.daOrderPayments = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.conn = New System.Data.SqlClient.SqlConnection
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.DsOrderPayments1 = New RenreTo.dsOrderPayments
        CType(Me.DsOrderPayments1, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'daOrderPayments
        '
        Me.daOrderPayments.InsertCommand = Me.SqlInsertCommand1
        Me.daOrderPayments.SelectCommand = Me.SqlSelectCommand1
        Me.daOrderPayments.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GetOrderPayment", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("OrderPaymentsId", "OrderPaymentsId"), New System.Data.Common.DataColumnMapping("OrderNo", "OrderNo"), New System.Data.Common.DataColumnMapping("CashAmount", "CashAmount"), New System.Data.Common.DataColumnMapping("CardAmount", "CardAmount"), New System.Data.Common.DataColumnMapping("ChequeAmount", "ChequeAmount"), New System.Data.Common.DataColumnMapping("OtherAmount", "OtherAmount"), New System.Data.Common.DataColumnMapping("DatePaid", "DatePaid"), New System.Data.Common.DataColumnMapping("TakenBy", "TakenBy")})})
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "dbo.InsertOrderPayment"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.conn
        Me.SqlInsertCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@OrderNo", System.Data.SqlDbType.Int, 4, "OrderNo"), New System.Data.SqlClient.SqlParameter("@CashAmount", System.Data.SqlDbType.Money, 8, "CashAmount"), New System.Data.SqlClient.SqlParameter("@CardAmount", System.Data.SqlDbType.Money, 8, "CardAmount"), New System.Data.SqlClient.SqlParameter("@ChequeAmount", System.Data.SqlDbType.Money, 8, "ChequeAmount"), New System.Data.SqlClient.SqlParameter("@OtherAmount", System.Data.SqlDbType.Money, 8, "OtherAmount"), New System.Data.SqlClient.SqlParameter("@TakenBy", System.Data.SqlDbType.Int, 4, "TakenBy")})
        '
        'conn
        '
        Me.conn.ConnectionString = CType(AppReader.GetValue("conn.ConnectionString", GetType(System.String)), String)
        Me.conn.FireInfoMessageEventOnUserErrors = False
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "dbo.GetOrderPayment"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.conn
        Me.SqlSelectCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@OrderPaymentsId", System.Data.SqlDbType.Int, 4)})
        '
        'DsOrderPayments1
        '
        Me.DsOrderPayments1.DataSetName = "dsOrderPayments"
        Me.DsOrderPayments1.Locale = New System.Globalization.CultureInfo("en-GB")
        Me.DsOrderPayments1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        CType(Me.DsOrderPayments1, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

    
    Public Sub InsertOrderPayment(ByVal OrderNo As Integer, _
                                  ByVal CashAmount As Decimal, _
                                  ByVal CardAmount As Decimal, _
                                  ByVal ChequeAmount As Decimal, _
                                  ByVal IFCBGCAmount As Decimal, _
                                  ByVal UserId As Integer)

        conn.ConnectionString = Globals.GetConnString()

        Try

            daOrderPayments.InsertCommand.Parameters("@OrderNo").Value = OrderNo
            daOrderPayments.InsertCommand.Parameters("@CashAmount").Value = CashAmount
            daOrderPayments.InsertCommand.Parameters("@CardAmount").Value = CardAmount
            daOrderPayments.InsertCommand.Parameters("@ChequeAmount").Value = ChequeAmount
            daOrderPayments.InsertCommand.Parameters("@OtherAmount").Value = IFCBGCAmount
            daOrderPayments.InsertCommand.Parameters("@TakenBy").Value = UserId

            If conn.State <> ConnectionState.Open Then conn.Open()
            daOrderPayments.InsertCommand.ExecuteNonQuery()

        Catch ex As Exception
            Throw (ex)
        Finally
            conn.Close()
        End Try

    End Sub


End Class

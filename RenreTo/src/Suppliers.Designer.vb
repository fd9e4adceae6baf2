Option Strict Off
Option Explicit On

Public Class Suppliers
    Inherits System.ComponentModel.Component

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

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
			If Not (components Is Nothing) Then
                components.Dispose()
            End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Component Designer
	'It can be modified using the Component Designer.  Do not modify it
	'using the code editor.
  Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
  Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
  Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
  Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
  Friend WithEvents daSuppliers As System.Data.SqlClient.SqlDataAdapter
  Friend WithEvents conn As System.Data.SqlClient.SqlConnection
  Friend WithEvents DsSuppliers1 As dsSuppliers
  Friend WithEvents daGetSupplierByNo As System.Data.SqlClient.SqlDataAdapter
  Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Configuration.AppSettingsReader = New System.Configuration.AppSettingsReader
        Me.daSuppliers = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.conn = New System.Data.SqlClient.SqlConnection
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.daGetSupplierByNo = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
        Me.DsSuppliers1 = New dsSuppliers
        CType(Me.DsSuppliers1, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'daSuppliers
        '
        Me.daSuppliers.DeleteCommand = Me.SqlDeleteCommand1
        Me.daSuppliers.InsertCommand = Me.SqlInsertCommand1
        Me.daSuppliers.SelectCommand = Me.SqlSelectCommand1
        Me.daSuppliers.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GetSuppliersBySearchString", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("VENDOR_ID", "VENDOR_ID"), New System.Data.Common.DataColumnMapping("VENDOR_NAME", "VENDOR_NAME"), New System.Data.Common.DataColumnMapping("ADDRESS_1", "ADDRESS_1"), New System.Data.Common.DataColumnMapping("ADDRESS_2", "ADDRESS_2"), New System.Data.Common.DataColumnMapping("ADDRESS_3", "ADDRESS_3"), New System.Data.Common.DataColumnMapping("TOWN", "TOWN"), New System.Data.Common.DataColumnMapping("COUNTY", "COUNTY"), New System.Data.Common.DataColumnMapping("POST_CODE", "POST_CODE"), New System.Data.Common.DataColumnMapping("COUNTRY", "COUNTRY"), New System.Data.Common.DataColumnMapping("TEL_NO", "TEL_NO"), New System.Data.Common.DataColumnMapping("FAX_NO", "FAX_NO"), New System.Data.Common.DataColumnMapping("CONTACT_NAME", "CONTACT_NAME"), New System.Data.Common.DataColumnMapping("CONTACT_TEL", "CONTACT_TEL"), New System.Data.Common.DataColumnMapping("CONTACT_FAX", "CONTACT_FAX"), New System.Data.Common.DataColumnMapping("CONTACT_EMAIL", "CONTACT_EMAIL"), New System.Data.Common.DataColumnMapping("WEB_ADDRESS", "WEB_ADDRESS"), New System.Data.Common.DataColumnMapping("ACCOUNT_NO", "ACCOUNT_NO"), New System.Data.Common.DataColumnMapping("CREDIT_ACCOUNT", "CREDIT_ACCOUNT"), New System.Data.Common.DataColumnMapping("NOTES", "NOTES")})})
        Me.daSuppliers.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "dbo.DeleteSuppliers"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.conn
        Me.SqlDeleteCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Original_VENDOR_ID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VENDOR_ID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'conn
        '
        Me.conn.ConnectionString = CType(resources.GetValue("conn.ConnectionString", GetType(System.String)), String)
        Me.conn.FireInfoMessageEventOnUserErrors = False
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "dbo.InsertSuppliers"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.conn
        Me.SqlInsertCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@VENDOR_NAME", System.Data.SqlDbType.NVarChar, 50, "VENDOR_NAME"), New System.Data.SqlClient.SqlParameter("@ADDRESS_1", System.Data.SqlDbType.NVarChar, 30, "ADDRESS_1"), New System.Data.SqlClient.SqlParameter("@ADDRESS_2", System.Data.SqlDbType.NVarChar, 30, "ADDRESS_2"), New System.Data.SqlClient.SqlParameter("@ADDRESS_3", System.Data.SqlDbType.NVarChar, 30, "ADDRESS_3"), New System.Data.SqlClient.SqlParameter("@TOWN", System.Data.SqlDbType.NVarChar, 20, "TOWN"), New System.Data.SqlClient.SqlParameter("@COUNTY", System.Data.SqlDbType.NVarChar, 20, "COUNTY"), New System.Data.SqlClient.SqlParameter("@POST_CODE", System.Data.SqlDbType.NVarChar, 10, "POST_CODE"), New System.Data.SqlClient.SqlParameter("@COUNTRY", System.Data.SqlDbType.NVarChar, 10, "COUNTRY"), New System.Data.SqlClient.SqlParameter("@TEL_NO", System.Data.SqlDbType.NVarChar, 20, "TEL_NO"), New System.Data.SqlClient.SqlParameter("@FAX_NO", System.Data.SqlDbType.NVarChar, 20, "FAX_NO"), New System.Data.SqlClient.SqlParameter("@CONTACT_NAME", System.Data.SqlDbType.NVarChar, 50, "CONTACT_NAME"), New System.Data.SqlClient.SqlParameter("@CONTACT_TEL", System.Data.SqlDbType.NVarChar, 20, "CONTACT_TEL"), New System.Data.SqlClient.SqlParameter("@CONTACT_FAX", System.Data.SqlDbType.NVarChar, 20, "CONTACT_FAX"), New System.Data.SqlClient.SqlParameter("@CONTACT_EMAIL", System.Data.SqlDbType.NVarChar, 50, "CONTACT_EMAIL"), New System.Data.SqlClient.SqlParameter("@WEB_ADDRESS", System.Data.SqlDbType.NVarChar, 30, "WEB_ADDRESS"), New System.Data.SqlClient.SqlParameter("@ACCOUNT_NO", System.Data.SqlDbType.NVarChar, 20, "ACCOUNT_NO"), New System.Data.SqlClient.SqlParameter("@CREDIT_ACCOUNT", System.Data.SqlDbType.Bit, 1, "CREDIT_ACCOUNT"), New System.Data.SqlClient.SqlParameter("@NOTES", System.Data.SqlDbType.NText, 1073741823, "NOTES")})
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "dbo.GetSuppliersBySearchString"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.conn
        Me.SqlSelectCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@SearchString", System.Data.SqlDbType.NVarChar, 50)})
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "dbo.UpdateSuppliers"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.conn
        Me.SqlUpdateCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@VENDOR_NAME", System.Data.SqlDbType.NVarChar, 50, "VENDOR_NAME"), New System.Data.SqlClient.SqlParameter("@ADDRESS_1", System.Data.SqlDbType.NVarChar, 30, "ADDRESS_1"), New System.Data.SqlClient.SqlParameter("@ADDRESS_2", System.Data.SqlDbType.NVarChar, 30, "ADDRESS_2"), New System.Data.SqlClient.SqlParameter("@ADDRESS_3", System.Data.SqlDbType.NVarChar, 30, "ADDRESS_3"), New System.Data.SqlClient.SqlParameter("@TOWN", System.Data.SqlDbType.NVarChar, 20, "TOWN"), New System.Data.SqlClient.SqlParameter("@COUNTY", System.Data.SqlDbType.NVarChar, 20, "COUNTY"), New System.Data.SqlClient.SqlParameter("@POST_CODE", System.Data.SqlDbType.NVarChar, 10, "POST_CODE"), New System.Data.SqlClient.SqlParameter("@COUNTRY", System.Data.SqlDbType.NVarChar, 10, "COUNTRY"), New System.Data.SqlClient.SqlParameter("@TEL_NO", System.Data.SqlDbType.NVarChar, 20, "TEL_NO"), New System.Data.SqlClient.SqlParameter("@FAX_NO", System.Data.SqlDbType.NVarChar, 20, "FAX_NO"), New System.Data.SqlClient.SqlParameter("@CONTACT_NAME", System.Data.SqlDbType.NVarChar, 50, "CONTACT_NAME"), New System.Data.SqlClient.SqlParameter("@CONTACT_TEL", System.Data.SqlDbType.NVarChar, 20, "CONTACT_TEL"), New System.Data.SqlClient.SqlParameter("@CONTACT_FAX", System.Data.SqlDbType.NVarChar, 20, "CONTACT_FAX"), New System.Data.SqlClient.SqlParameter("@CONTACT_EMAIL", System.Data.SqlDbType.NVarChar, 50, "CONTACT_EMAIL"), New System.Data.SqlClient.SqlParameter("@WEB_ADDRESS", System.Data.SqlDbType.NVarChar, 30, "WEB_ADDRESS"), New System.Data.SqlClient.SqlParameter("@ACCOUNT_NO", System.Data.SqlDbType.NVarChar, 20, "ACCOUNT_NO"), New System.Data.SqlClient.SqlParameter("@CREDIT_ACCOUNT", System.Data.SqlDbType.Bit, 1, "CREDIT_ACCOUNT"), New System.Data.SqlClient.SqlParameter("@NOTES", System.Data.SqlDbType.NText, 1073741823, "NOTES"), New System.Data.SqlClient.SqlParameter("@Original_VENDOR_ID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VENDOR_ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ACCOUNT_NO", System.Data.SqlDbType.NVarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ACCOUNT_NO", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ADDRESS_1", System.Data.SqlDbType.NVarChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ADDRESS_1", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ADDRESS_2", System.Data.SqlDbType.NVarChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ADDRESS_2", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ADDRESS_3", System.Data.SqlDbType.NVarChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ADDRESS_3", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CONTACT_EMAIL", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CONTACT_EMAIL", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CONTACT_FAX", System.Data.SqlDbType.NVarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CONTACT_FAX", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CONTACT_NAME", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CONTACT_NAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CONTACT_TEL", System.Data.SqlDbType.NVarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CONTACT_TEL", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_COUNTRY", System.Data.SqlDbType.NVarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "COUNTRY", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_COUNTY", System.Data.SqlDbType.NVarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "COUNTY", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CREDIT_ACCOUNT", System.Data.SqlDbType.Bit, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CREDIT_ACCOUNT", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_FAX_NO", System.Data.SqlDbType.NVarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FAX_NO", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_NOTES", System.Data.SqlDbType.NText, 1073741823, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NOTES", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_POST_CODE", System.Data.SqlDbType.NVarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "POST_CODE", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_TEL_NO", System.Data.SqlDbType.NVarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TEL_NO", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_TOWN", System.Data.SqlDbType.NVarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TOWN", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_VENDOR_NAME", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VENDOR_NAME", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_WEB_ADDRESS", System.Data.SqlDbType.NVarChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WEB_ADDRESS", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@VENDOR_ID", System.Data.SqlDbType.Int, 4, "VENDOR_ID")})
        '
        'daGetSupplierByNo
        '
        Me.daGetSupplierByNo.SelectCommand = Me.SqlSelectCommand2
        Me.daGetSupplierByNo.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GetSupplierByNo", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("VENDOR_ID", "VENDOR_ID"), New System.Data.Common.DataColumnMapping("VENDOR_NAME", "VENDOR_NAME"), New System.Data.Common.DataColumnMapping("ADDRESS_1", "ADDRESS_1"), New System.Data.Common.DataColumnMapping("ADDRESS_2", "ADDRESS_2"), New System.Data.Common.DataColumnMapping("ADDRESS_3", "ADDRESS_3"), New System.Data.Common.DataColumnMapping("TOWN", "TOWN"), New System.Data.Common.DataColumnMapping("COUNTY", "COUNTY"), New System.Data.Common.DataColumnMapping("POST_CODE", "POST_CODE"), New System.Data.Common.DataColumnMapping("COUNTRY", "COUNTRY"), New System.Data.Common.DataColumnMapping("TEL_NO", "TEL_NO"), New System.Data.Common.DataColumnMapping("FAX_NO", "FAX_NO"), New System.Data.Common.DataColumnMapping("CONTACT_NAME", "CONTACT_NAME"), New System.Data.Common.DataColumnMapping("CONTACT_TEL", "CONTACT_TEL"), New System.Data.Common.DataColumnMapping("CONTACT_FAX", "CONTACT_FAX"), New System.Data.Common.DataColumnMapping("CONTACT_EMAIL", "CONTACT_EMAIL"), New System.Data.Common.DataColumnMapping("WEB_ADDRESS", "WEB_ADDRESS"), New System.Data.Common.DataColumnMapping("ACCOUNT_NO", "ACCOUNT_NO"), New System.Data.Common.DataColumnMapping("CREDIT ACCOUNT", "CREDIT ACCOUNT"), New System.Data.Common.DataColumnMapping("NOTES", "NOTES")})})
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "[GetSupplierByNo]"
        Me.SqlSelectCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand2.Connection = Me.conn
        Me.SqlSelectCommand2.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@SupplierId", System.Data.SqlDbType.Int, 4)})
        '
        'DsSuppliers1
        '
        Me.DsSuppliers1.DataSetName = "dsSuppliers"
        Me.DsSuppliers1.Locale = New System.Globalization.CultureInfo("en-GB")
        Me.DsSuppliers1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        CType(Me.DsSuppliers1, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
  Public Function GetSupplierByNo(ByVal SupplierId As Integer) As String

    Dim command As SqlClient.SqlCommand
    Dim parameter As SqlClient.SqlParameter

    Try

      conn.ConnectionString = GetConnString()
      OpenConn(conn)

      command = New SqlClient.SqlCommand()
      command.Connection = conn
      command.CommandType = CommandType.StoredProcedure
      command.CommandText = "[GetSupplierNameByNO]"

      parameter = New SqlClient.SqlParameter("@SupplierId", SqlDbType.Int)
      parameter.Value = SupplierId
      command.Parameters.Add(parameter)

      Return command.ExecuteScalar()

    Catch ex As Exception
      Throw ex

    Finally
      CloseConn(conn)

    End Try


  End Function
  Public Sub GetSupplierByNo(ByRef ds As dsSuppliers, ByVal SupplierId As Integer)
    Try

      Me.conn.ConnectionString = GetConnString()
      OpenConn(conn)

      Me.daGetSupplierByNo.SelectCommand.Parameters("@SupplierId").Value = SupplierId
      Me.daGetSupplierByNo.Fill(ds, "VENDORS")

    Catch ex As Exception
      Throw ex

    Finally
      CloseConn(conn)

    End Try

  End Sub
  Public Sub GetSuppliersBySearchString(ByRef ds As dsSuppliers, ByVal SearchString As String)
    Try
      'Close this connection as there is a multiuser problem of not all records being deleted
      CloseConn(conn)
      conn.ConnectionString = GetConnString()

      OpenConn(conn)

      Me.daSuppliers.SelectCommand.Parameters("@SearchString").Value = SearchString

      Me.daSuppliers.Fill(ds, "VENDORS")

    Catch ex As Exception
      Throw ex
    Finally
      CloseConn(conn)
    End Try


  End Sub
  Public Sub GetSuppliers(ByVal ds As dsSuppliers)
    Try
      conn.ConnectionString = GetConnString()
      OpenConn(conn)

      Me.daSuppliers.SelectCommand.Parameters("@SearchString").Value = String.Empty
      Me.daSuppliers.Fill(ds.VENDORS)

    Catch ex As Exception
      Throw ex
    Finally
      CloseConn(conn)

    End Try

  End Sub
  Public Sub UpdateSuppliers(ByVal ds As dsSuppliers)
    Try
      conn.ConnectionString = GetConnString()

      If ds.HasChanges Then
        OpenConn(conn)
        Me.daSuppliers.Update(ds.VENDORS)
      End If

    Catch ex As Exception
      Throw ex
    Finally
      CloseConn(conn)

    End Try

  End Sub
  Public Sub DeleteSuppliers(ByVal Id As Integer)

    Dim command As SqlClient.SqlCommand
    Dim parameter As SqlClient.SqlParameter

    Try

      conn.ConnectionString = GetConnString()
      OpenConn(conn)

      command = New SqlClient.SqlCommand()
      command.Connection = conn
      command.CommandType = CommandType.StoredProcedure
      command.CommandText = "[DeleteSuppliers]"

      parameter = New SqlClient.SqlParameter("@Original_VENDOR_ID", SqlDbType.Int)
      parameter.Value = Id
      command.Parameters.Add(parameter)

      command.ExecuteNonQuery()

    Catch ex As Exception
      Throw ex
    Finally
      CloseConn(conn)

    End Try

  End Sub

End Class

'Description
'Class wrapper to interface Customer form to database

Public Class Customers
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Runs the parameterless constructor first so InitializeComponent builds the adapters, then
    ''' registers this component with the container, which disposes it along with its other members.
    ''' </summary>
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
		' Child components are released only on an explicit Dispose call, not when the finalizer
		' runs.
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
	Friend WithEvents daCustomer As System.Data.SqlClient.SqlDataAdapter
	Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
	''' <summary>
	''' All five commands share this connection. InitializeComponent sets its string from the app
	''' settings, and every public method below then replaces it with Globals.GetConnString().
	''' </summary>
	Friend WithEvents conn As System.Data.SqlClient.SqlConnection
	Friend WithEvents daGetCustomersBrief As System.Data.SqlClient.SqlDataAdapter
	Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
	''' <summary>
	''' A single instance is reused, so each search result replaces the previous one.
	''' </summary>
	Friend WithEvents DsGetCustomersBrief1 As RenreTo.dsGetCustomersBrief
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim appSettingsReader As System.Configuration.AppSettingsReader = New System.Configuration.AppSettingsReader
		Me.daCustomer = New System.Data.SqlClient.SqlDataAdapter
		Me.SqlDeleteCommand = New System.Data.SqlClient.SqlCommand
		Me.conn = New System.Data.SqlClient.SqlConnection
		Me.SqlInsertCommand = New System.Data.SqlClient.SqlCommand
		Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
		Me.SqlUpdateCommand = New System.Data.SqlClient.SqlCommand
		Me.daGetCustomersBrief = New System.Data.SqlClient.SqlDataAdapter
		Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
		Me.DsCustomer1 = New RenreTo.dsCustomer
		Me.DsGetCustomersBrief1 = New RenreTo.dsGetCustomersBrief
		CType(Me.DsCustomer1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DsGetCustomersBrief1, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'daCustomer
		'
		Me.daCustomer.DeleteCommand = Me.SqlDeleteCommand
		Me.daCustomer.InsertCommand = Me.SqlInsertCommand
		Me.daCustomer.SelectCommand = Me.SqlSelectCommand1
		Me.daCustomer.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GetCustomerById", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("CustomerId", "CustomerId"), New System.Data.Common.DataColumnMapping("CustomerNo", "CustomerNo"), New System.Data.Common.DataColumnMapping("CUSTOMER_NAME", "CUSTOMER_NAME"), New System.Data.Common.DataColumnMapping("ADDRESS_1", "ADDRESS_1"), New System.Data.Common.DataColumnMapping("ADDRESS_2", "ADDRESS_2"), New System.Data.Common.DataColumnMapping("ADDRESS_3", "ADDRESS_3"), New System.Data.Common.DataColumnMapping("Town", "Town"), New System.Data.Common.DataColumnMapping("County", "County"), New System.Data.Common.DataColumnMapping("POST_CODE", "POST_CODE"), New System.Data.Common.DataColumnMapping("Country", "Country"), New System.Data.Common.DataColumnMapping("TEL_NO", "TEL_NO"), New System.Data.Common.DataColumnMapping("FAX_NO", "FAX_NO"), New System.Data.Common.DataColumnMapping("CONTACT_NAME", "CONTACT_NAME"), New System.Data.Common.DataColumnMapping("CONTACT_TEL", "CONTACT_TEL"), New System.Data.Common.DataColumnMapping("CONTACT_FAX", "CONTACT_FAX"), New System.Data.Common.DataColumnMapping("CONTACT_EMAIL", "CONTACT_EMAIL"), New System.Data.Common.DataColumnMapping("WEB_ADDRESS", "WEB_ADDRESS"), New System.Data.Common.DataColumnMapping("Notes", "Notes"), New System.Data.Common.DataColumnMapping("EMAIL_NEWS", "EMAIL_NEWS"), New System.Data.Common.DataColumnMapping("HISTORY", "HISTORY"), New System.Data.Common.DataColumnMapping("PAYMENT_TERMS", "PAYMENT_TERMS"), New System.Data.Common.DataColumnMapping("Title", "Title"), New System.Data.Common.DataColumnMapping("FIRST_NAME", "FIRST_NAME"), New System.Data.Common.DataColumnMapping("Surname", "Surname"), New System.Data.Common.DataColumnMapping("JOB_TITLE", "JOB_TITLE"), New System.Data.Common.DataColumnMapping("Department", "Department"), New System.Data.Common.DataColumnMapping("Company", "Company"), New System.Data.Common.DataColumnMapping("TEL_NO2", "TEL_NO2"), New System.Data.Common.DataColumnMapping("TEL_NO3", "TEL_NO3"), New System.Data.Common.DataColumnMapping("DelAddress1", "DelAddress1"), New System.Data.Common.DataColumnMapping("DelAddress2", "DelAddress2"), New System.Data.Common.DataColumnMapping("DelAddress3", "DelAddress3"), New System.Data.Common.DataColumnMapping("DelTown", "DelTown"), New System.Data.Common.DataColumnMapping("DelCounty", "DelCounty"), New System.Data.Common.DataColumnMapping("DelPostcode", "DelPostcode"), New System.Data.Common.DataColumnMapping("DelTitle", "DelTitle"), New System.Data.Common.DataColumnMapping("DelFirstname", "DelFirstname"), New System.Data.Common.DataColumnMapping("DelSurname", "DelSurname"), New System.Data.Common.DataColumnMapping("DelJobTitle", "DelJobTitle"), New System.Data.Common.DataColumnMapping("DelDepartment", "DelDepartment"), New System.Data.Common.DataColumnMapping("DelCompany", "DelCompany"), New System.Data.Common.DataColumnMapping("DelTelephone", "DelTelephone"), New System.Data.Common.DataColumnMapping("DelEmail", "DelEmail"), New System.Data.Common.DataColumnMapping("Active", "Active")})})
		Me.daCustomer.UpdateCommand = Me.SqlUpdateCommand
		'
		'SqlDeleteCommand
		'
		Me.SqlDeleteCommand.CommandText = "dbo.DeleteCustomer"
		Me.SqlDeleteCommand.CommandType = System.Data.CommandType.StoredProcedure
		Me.SqlDeleteCommand.Connection = Me.conn
		Me.SqlDeleteCommand.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@CustomerId", System.Data.SqlDbType.Int, 4, "CustomerId")})
		'
		'conn
		'
		Me.conn.ConnectionString = CType(appSettingsReader.GetValue("conn.ConnectionString", GetType(System.String)), String)
		Me.conn.FireInfoMessageEventOnUserErrors = False
		'
		'SqlInsertCommand
		'
		Me.SqlInsertCommand.CommandText = "dbo.InsertCustomerDetails"
		Me.SqlInsertCommand.CommandType = System.Data.CommandType.StoredProcedure
		Me.SqlInsertCommand.Connection = Me.conn
		Me.SqlInsertCommand.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@CustomerName", System.Data.SqlDbType.NVarChar, 50, "CUSTOMER_NAME"), New System.Data.SqlClient.SqlParameter("@Address1", System.Data.SqlDbType.NVarChar, 50, "ADDRESS_1"), New System.Data.SqlClient.SqlParameter("@Address2", System.Data.SqlDbType.NVarChar, 50, "ADDRESS_2"), New System.Data.SqlClient.SqlParameter("@Address3", System.Data.SqlDbType.NVarChar, 50, "ADDRESS_3"), New System.Data.SqlClient.SqlParameter("@Town", System.Data.SqlDbType.NVarChar, 50, "Town"), New System.Data.SqlClient.SqlParameter("@County", System.Data.SqlDbType.NVarChar, 50, "County"), New System.Data.SqlClient.SqlParameter("@Postcode", System.Data.SqlDbType.NVarChar, 50, "POST_CODE"), New System.Data.SqlClient.SqlParameter("@Country", System.Data.SqlDbType.NVarChar, 50, "Country"), New System.Data.SqlClient.SqlParameter("@Telephone1", System.Data.SqlDbType.NVarChar, 50, "TEL_NO"), New System.Data.SqlClient.SqlParameter("@Fax", System.Data.SqlDbType.NVarChar, 50, "FAX_NO"), New System.Data.SqlClient.SqlParameter("@ContactName", System.Data.SqlDbType.NVarChar, 50, "CONTACT_NAME"), New System.Data.SqlClient.SqlParameter("@Telephone2", System.Data.SqlDbType.NVarChar, 50, "CONTACT_TEL"), New System.Data.SqlClient.SqlParameter("@ContactFax", System.Data.SqlDbType.NVarChar, 50, "CONTACT_FAX"), New System.Data.SqlClient.SqlParameter("@Email", System.Data.SqlDbType.NVarChar, 50, "CONTACT_EMAIL"), New System.Data.SqlClient.SqlParameter("@Web", System.Data.SqlDbType.NVarChar, 50, "WEB_ADDRESS"), New System.Data.SqlClient.SqlParameter("@Notes", System.Data.SqlDbType.NText, 1073741823, "Notes"), New System.Data.SqlClient.SqlParameter("@EmailNews", System.Data.SqlDbType.Bit, 1, "EMAIL_NEWS"), New System.Data.SqlClient.SqlParameter("@PaymentTerms", System.Data.SqlDbType.NVarChar, 50, "PAYMENT_TERMS"), New System.Data.SqlClient.SqlParameter("@Title", System.Data.SqlDbType.NVarChar, 50, "Title"), New System.Data.SqlClient.SqlParameter("@Firstname", System.Data.SqlDbType.NVarChar, 50, "FIRST_NAME"), New System.Data.SqlClient.SqlParameter("@Surname", System.Data.SqlDbType.NVarChar, 50, "Surname"), New System.Data.SqlClient.SqlParameter("@JobTitle", System.Data.SqlDbType.NVarChar, 50, "JOB_TITLE"), New System.Data.SqlClient.SqlParameter("@Department", System.Data.SqlDbType.NVarChar, 50, "Department"), New System.Data.SqlClient.SqlParameter("@Company", System.Data.SqlDbType.NVarChar, 50, "Company"), New System.Data.SqlClient.SqlParameter("@Telephone3", System.Data.SqlDbType.NVarChar, 50, "TEL_NO2"), New System.Data.SqlClient.SqlParameter("@Telephone4", System.Data.SqlDbType.NVarChar, 50, "TEL_NO3"), New System.Data.SqlClient.SqlParameter("@DelAddress1", System.Data.SqlDbType.NVarChar, 50, "DelAddress1"), New System.Data.SqlClient.SqlParameter("@DelAddress2", System.Data.SqlDbType.NVarChar, 50, "DelAddress2"), New System.Data.SqlClient.SqlParameter("@DelAddress3", System.Data.SqlDbType.NVarChar, 50, "DelAddress3"), New System.Data.SqlClient.SqlParameter("@DelTown", System.Data.SqlDbType.NVarChar, 50, "DelTown"), New System.Data.SqlClient.SqlParameter("@DelCounty", System.Data.SqlDbType.NVarChar, 50, "DelCounty"), New System.Data.SqlClient.SqlParameter("@DelPostcode", System.Data.SqlDbType.NVarChar, 50, "DelPostcode"), New System.Data.SqlClient.SqlParameter("@DelTitle", System.Data.SqlDbType.NVarChar, 50, "DelTitle"), New System.Data.SqlClient.SqlParameter("@DelFirstname", System.Data.SqlDbType.NVarChar, 50, "DelFirstname"), New System.Data.SqlClient.SqlParameter("@DelSurname", System.Data.SqlDbType.NVarChar, 50, "DelSurname"), New System.Data.SqlClient.SqlParameter("@DelJobTitle", System.Data.SqlDbType.NVarChar, 50, "DelJobTitle"), New System.Data.SqlClient.SqlParameter("@DelDepartment", System.Data.SqlDbType.NVarChar, 50, "DelDepartment"), New System.Data.SqlClient.SqlParameter("@DelCompany", System.Data.SqlDbType.NVarChar, 50, "DelCompany"), New System.Data.SqlClient.SqlParameter("@DelTelephone", System.Data.SqlDbType.NVarChar, 50, "DelTelephone"), New System.Data.SqlClient.SqlParameter("@DelEmail", System.Data.SqlDbType.NVarChar, 50, "DelEmail")})
		'
		'SqlSelectCommand1
		'
		Me.SqlSelectCommand1.CommandText = "dbo.GetCustomerById"
		Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
		Me.SqlSelectCommand1.Connection = Me.conn
		Me.SqlSelectCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@CustomerId", System.Data.SqlDbType.Int, 4)})
		'
		'SqlUpdateCommand
		'
		Me.SqlUpdateCommand.CommandText = "dbo.UpdateCustomerDetails"
		Me.SqlUpdateCommand.CommandType = System.Data.CommandType.StoredProcedure
		Me.SqlUpdateCommand.Connection = Me.conn
		Me.SqlUpdateCommand.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@CustomerId", System.Data.SqlDbType.Int, 4, "CustomerId"), New System.Data.SqlClient.SqlParameter("@CustomerName", System.Data.SqlDbType.NVarChar, 50, "CUSTOMER_NAME"), New System.Data.SqlClient.SqlParameter("@Address1", System.Data.SqlDbType.NVarChar, 50, "ADDRESS_1"), New System.Data.SqlClient.SqlParameter("@Address2", System.Data.SqlDbType.NVarChar, 50, "ADDRESS_2"), New System.Data.SqlClient.SqlParameter("@Address3", System.Data.SqlDbType.NVarChar, 50, "ADDRESS_3"), New System.Data.SqlClient.SqlParameter("@Town", System.Data.SqlDbType.NVarChar, 50, "Town"), New System.Data.SqlClient.SqlParameter("@County", System.Data.SqlDbType.NVarChar, 50, "County"), New System.Data.SqlClient.SqlParameter("@Postcode", System.Data.SqlDbType.NVarChar, 50, "POST_CODE"), New System.Data.SqlClient.SqlParameter("@Country", System.Data.SqlDbType.NVarChar, 50, "Country"), New System.Data.SqlClient.SqlParameter("@Telephone1", System.Data.SqlDbType.NVarChar, 50, "TEL_NO"), New System.Data.SqlClient.SqlParameter("@Fax", System.Data.SqlDbType.NVarChar, 50, "FAX_NO"), New System.Data.SqlClient.SqlParameter("@ContactName", System.Data.SqlDbType.NVarChar, 50, "CONTACT_NAME"), New System.Data.SqlClient.SqlParameter("@Telephone2", System.Data.SqlDbType.NVarChar, 50, "CONTACT_TEL"), New System.Data.SqlClient.SqlParameter("@ContactFax", System.Data.SqlDbType.NVarChar, 50, "CONTACT_FAX"), New System.Data.SqlClient.SqlParameter("@Email", System.Data.SqlDbType.NVarChar, 50, "CONTACT_EMAIL"), New System.Data.SqlClient.SqlParameter("@Web", System.Data.SqlDbType.NVarChar, 50, "WEB_ADDRESS"), New System.Data.SqlClient.SqlParameter("@Notes", System.Data.SqlDbType.NText, 1073741823, "Notes"), New System.Data.SqlClient.SqlParameter("@EmailNews", System.Data.SqlDbType.Bit, 1, "EMAIL_NEWS"), New System.Data.SqlClient.SqlParameter("@PaymentTerms", System.Data.SqlDbType.NVarChar, 50, "PAYMENT_TERMS"), New System.Data.SqlClient.SqlParameter("@Title", System.Data.SqlDbType.NVarChar, 50, "Title"), New System.Data.SqlClient.SqlParameter("@Firstname", System.Data.SqlDbType.NVarChar, 50, "FIRST_NAME"), New System.Data.SqlClient.SqlParameter("@Surname", System.Data.SqlDbType.NVarChar, 50, "Surname"), New System.Data.SqlClient.SqlParameter("@JobTitle", System.Data.SqlDbType.NVarChar, 50, "JOB_TITLE"), New System.Data.SqlClient.SqlParameter("@Department", System.Data.SqlDbType.NVarChar, 50, "Department"), New System.Data.SqlClient.SqlParameter("@Company", System.Data.SqlDbType.NVarChar, 50, "Company"), New System.Data.SqlClient.SqlParameter("@Telephone3", System.Data.SqlDbType.NVarChar, 50, "TEL_NO2"), New System.Data.SqlClient.SqlParameter("@Telephone4", System.Data.SqlDbType.NVarChar, 50, "TEL_NO3"), New System.Data.SqlClient.SqlParameter("@DelAddress1", System.Data.SqlDbType.NVarChar, 50, "DelAddress1"), New System.Data.SqlClient.SqlParameter("@DelAddress2", System.Data.SqlDbType.NVarChar, 50, "DelAddress2"), New System.Data.SqlClient.SqlParameter("@DelAddress3", System.Data.SqlDbType.NVarChar, 50, "DelAddress3"), New System.Data.SqlClient.SqlParameter("@DelTown", System.Data.SqlDbType.NVarChar, 50, "DelTown"), New System.Data.SqlClient.SqlParameter("@DelCounty", System.Data.SqlDbType.NVarChar, 50, "DelCounty"), New System.Data.SqlClient.SqlParameter("@DelPostcode", System.Data.SqlDbType.NVarChar, 50, "DelPostcode"), New System.Data.SqlClient.SqlParameter("@DelTitle", System.Data.SqlDbType.NVarChar, 50, "DelTitle"), New System.Data.SqlClient.SqlParameter("@DelFirstname", System.Data.SqlDbType.NVarChar, 50, "DelFirstname"), New System.Data.SqlClient.SqlParameter("@DelSurname", System.Data.SqlDbType.NVarChar, 50, "DelSurname"), New System.Data.SqlClient.SqlParameter("@DelJobTitle", System.Data.SqlDbType.NVarChar, 50, "DelJobTitle"), New System.Data.SqlClient.SqlParameter("@DelDepartment", System.Data.SqlDbType.NVarChar, 50, "DelDepartment"), New System.Data.SqlClient.SqlParameter("@DelCompany", System.Data.SqlDbType.NVarChar, 50, "DelCompany"), New System.Data.SqlClient.SqlParameter("@DelTelephone", System.Data.SqlDbType.NVarChar, 50, "DelTelephone"), New System.Data.SqlClient.SqlParameter("@DelEmail", System.Data.SqlDbType.NVarChar, 50, "DelEmail")})
		'
		'daGetCustomersBrief
		'
		Me.daGetCustomersBrief.SelectCommand = Me.SqlSelectCommand2
		Me.daGetCustomersBrief.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GetCustomersBrief", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("CustomerId", "CustomerId"), New System.Data.Common.DataColumnMapping("FullName", "FullName"), New System.Data.Common.DataColumnMapping("Address", "Address"), New System.Data.Common.DataColumnMapping("Postcode", "Postcode"), New System.Data.Common.DataColumnMapping("CompanyName", "CompanyName")})})
		'
		'SqlSelectCommand2
		'
		Me.SqlSelectCommand2.CommandText = "GetCustomersBrief"
		Me.SqlSelectCommand2.CommandType = System.Data.CommandType.StoredProcedure
		Me.SqlSelectCommand2.Connection = Me.conn
		Me.SqlSelectCommand2.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SearchTerm", System.Data.SqlDbType.VarChar, 20), New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing)})
		'
		'DsCustomer1
		'
		Me.DsCustomer1.DataSetName = "dsCustomer"
		Me.DsCustomer1.Locale = New System.Globalization.CultureInfo("en-GB")
		Me.DsCustomer1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'DsGetCustomersBrief1
		'
		Me.DsGetCustomersBrief1.DataSetName = "dsGetCustomersBrief"
		Me.DsGetCustomersBrief1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		CType(Me.DsCustomer1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DsGetCustomersBrief1, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	''' <summary>
	''' These commands are wired into daCustomer. Their parameters name source columns, so Update
	''' fills them from each row's values.
	''' </summary>
	Friend WithEvents SqlDeleteCommand As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlInsertCommand As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlUpdateCommand As System.Data.SqlClient.SqlCommand
	Friend WithEvents DsCustomer1 As RenreTo.dsCustomer

    ''' <summary>
    ''' No Try/Finally is needed here, because Fill opens a closed connection itself and closes it
    ''' again afterwards.
    ''' </summary>
    Public Function GetCustomerDetails(ByVal CustomerId As Integer) As RenreTo.dsCustomer
        ' The connection string is replaced on every call, and it can only be set while the
        ' connection is closed.
        conn.ConnectionString = Globals.GetConnString()
        ' The select parameter has no source column, so its value must be set by hand before each
        ' Fill.
        daCustomer.SelectCommand.Parameters("@CustomerId").Value = CustomerId
        ' Every call fills the same DsCustomer1 instance, so all callers share it.
        DsCustomer1.Clear()
        ' The "Table" mapping sends the result set into the GetCustomerById table.
        daCustomer.Fill(DsCustomer1)
        Return DsCustomer1
    End Function

    ''' <summary>
    ''' The result is String.Empty when first name, surname and Company are all null.
    ''' </summary>
    Public Function GetCustomerName(ByVal CustomerId As Integer) As String
        Try
            conn.ConnectionString = Globals.GetConnString()
            Dim cr As dsCustomer.GetCustomerByIdRow
            ' Rows(0) throws when no customer matches the id, so an unknown id never yields an
            ' empty name.
            cr = DirectCast(GetCustomerDetails(CustomerId).GetCustomerById.Rows(0), dsCustomer.GetCustomerByIdRow)
            Dim ret As String = String.Empty
            ' First name and surname are joined with one space, and Company is used only when both
            ' are null. For example, FIRST_NAME "Ann" with no surname gives "Ann", and both null
            ' with Company "Acme" gives "Acme".
            If Not cr.IsFIRST_NAMENull Then ret = cr.FIRST_NAME
            If Not cr.IsSurnameNull Then
                If ret = String.Empty Then
                    ret &= cr.Surname
                Else
                    ret &= " " & cr.Surname
                End If
            End If
            If ret = String.Empty Then
                If Not cr.IsCompanyNull Then ret = cr.Company
            End If
            Return ret
        Catch ex As Exception
            ' Any failure reaches the caller, and Finally still closes the connection.
            Throw ex
        Finally
            conn.Close()
        End Try
    End Function

	''' <summary>
	''' Fills and returns the shared DsGetCustomersBrief1 through the "Table" to GetCustomersBrief
	''' mapping.
	''' </summary>
	Public Function GetCustomersBrief(ByVal SearchTerm As String) As RenreTo.dsGetCustomersBrief
		Try
			conn.ConnectionString = Globals.GetConnString()
            ' The parameter is VarChar sized 20, so a longer search term is cut to 20 characters
            ' before it is sent.
            daGetCustomersBrief.SelectCommand.Parameters("@SearchTerm").Value = SearchTerm
            ' Without Clear, Fill would add the new matches to the rows kept from the last search.
            DsGetCustomersBrief1.Clear()
            daGetCustomersBrief.Fill(DsGetCustomersBrief1)
            Return DsGetCustomersBrief1
        Catch ex As Exception
            Throw ex
        Finally
            conn.Close()
        End Try
    End Function

    'Function to retieve details of a 'customers'
    Public Function GetCustomer(ByVal CustomerId As Integer) As dsCustomer.GetCustomerByIdRow
        ' Returns the first row of the shared DsCustomer1, so the next call that clears that
        ' dataset also empties the table this row came from. Rows(0) throws when the id matches
        ' nothing.
        Try
            'set connection string
            conn.ConnectionString = Globals.GetConnString()

            'Add previously set customer 
            daCustomer.SelectCommand.Parameters("@CustomerId").Value = CustomerId

            'fill dataset with results
            DsCustomer1.Clear()
            daCustomer.Fill(DsCustomer1)

            'Return customer record 
            Return CType(DsCustomer1.GetCustomerById.Rows(0), dsCustomer.GetCustomerByIdRow)

        Catch ex As Exception
            Throw ex
        Finally
            conn.Close()
        End Try
    End Function

	''' <summary>
	''' Writes the caller's dataset, not DsCustomer1. The insert command neither sends nor reads
	''' back a CustomerId.
	''' </summary>
	Public Sub UpdateCustomers(ByVal ds As dsCustomer)
		Try
			conn.ConnectionString = Globals.GetConnString()

			' Update(DataSet) reads the "Table" mapping into GetCustomerById, then runs insert,
			' update or delete for each row by its row state.
			daCustomer.Update(ds)
		Catch ex As Exception
			Throw ex
		Finally
			conn.Close()
		End Try
    End Sub

    ''' <summary>
    ''' Runs a parameterless stored procedure and returns its first column of the first row.
    ''' </summary>
    Public Function GetLatestCustomerId() As Integer
        Try
            conn.ConnectionString = Globals.GetConnString()

            Dim cmd As New SqlClient.SqlCommand
            cmd.Connection = conn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[GetLatestCustomerId]"

            ' ExecuteScalar needs an open connection, unlike Fill and Update, which open one
            ' themselves. The check avoids reopening a connection that is already open.
            If conn.State <> ConnectionState.Open Then conn.Open()
            ' ExecuteScalar returns Nothing when no row comes back, and CInt turns that into 0. A
            ' DBNull result makes CInt throw instead.
            Dim li As Integer = CInt(cmd.ExecuteScalar)
            Return li

        Catch ex As Exception
            Throw ex
        Finally
            ' Closing here puts the connection back in the closed state that the Fill and Update
            ' calls expect.
            conn.Close()
        End Try
    End Function

End Class

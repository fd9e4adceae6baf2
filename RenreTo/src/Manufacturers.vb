''' <summary>
''' Loads and saves manufacturers through stored procedures on one connection.
''' </summary>
Public Class Manufacturers
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    ''' <summary>
    ''' The container that receives this component can dispose it along with its other components.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' Runs InitializeComponent before the component joins the container.
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    ''' <summary>
    ''' Builds the connection, the four stored-procedure commands and the adapter that ties them
    ''' together, taking a first connection string from the application settings.
    ''' </summary>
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
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    Friend WithEvents conn As System.Data.SqlClient.SqlConnection
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' FillManufacturers and UpdateManufacturers work on the dataset the caller passes in, not on
    ''' this instance.
    ''' </summary>
    Friend WithEvents DsManufacturers1 As dsManufacturers
    ''' <summary>
    ''' All four commands share conn, so one open connection serves every fill or update the adapter
    ''' runs.
    ''' </summary>
    Friend WithEvents daManufacturers As System.Data.SqlClient.SqlDataAdapter

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Configuration.AppSettingsReader = New System.Configuration.AppSettingsReader

        Me.conn = New System.Data.SqlClient.SqlConnection
        Me.daManufacturers = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.DsManufacturers1 = New RenreTo.dsManufacturers
        CType(Me.DsManufacturers1, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'conn
        '
        Me.conn.ConnectionString = CType(resources.GetValue("conn.ConnectionString", GetType(System.String)), String)
        '
        'daManufacturers
        '
        Me.daManufacturers.DeleteCommand = Me.SqlDeleteCommand1
        Me.daManufacturers.InsertCommand = Me.SqlInsertCommand1
        Me.daManufacturers.SelectCommand = Me.SqlSelectCommand1
        Me.daManufacturers.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "MANUFACTURER_LOOKUP", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("MAUN_ID", "MAUN_ID"), New System.Data.Common.DataColumnMapping("MANUFACTURER_NAME", "MANUFACTURER_NAME")})})
        Me.daManufacturers.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[SelectManufacturers]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.conn
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[InsertManufacturers]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.conn
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MANUFACTURER_NAME", System.Data.SqlDbType.NVarChar, 50, "MANUFACTURER_NAME"))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[UpdateManufacturers]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.conn
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MANUFACTURER_NAME", System.Data.SqlDbType.NVarChar, 50, "MANUFACTURER_NAME"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MAUN_ID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MAUN_ID", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MANUFACTURER_NAME", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MANUFACTURER_NAME", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MAUN_ID", System.Data.SqlDbType.Int, 4, "MAUN_ID"))
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[DeleteManufacturers]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.conn
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MAUN_ID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MAUN_ID", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MANUFACTURER_NAME", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MANUFACTURER_NAME", System.Data.DataRowVersion.Original, Nothing))
        '
        'DsManufacturers1
        '
        Me.DsManufacturers1.DataSetName = "dsManufacturers"
        Me.DsManufacturers1.Locale = New System.Globalization.CultureInfo("en-GB")
        CType(Me.DsManufacturers1, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

    Public Sub FillManufacturers(ByRef ds As dsManufacturers)

        Try

            ' This replaces the connection string set in InitializeComponent. It works only
            ' because the previous call closed the connection in its Finally block.
            conn.ConnectionString = GetConnString()
            OpenConn(conn)

            ' The procedure's first result set lands in MANUFACTURER_LOOKUP through the "Table"
            ' mapping.
            daManufacturers.Fill(ds)

        Catch Ex As Exception

            Throw Ex

        Finally

            ' Closing even after a failure leaves the connection ready for the next call to reset
            ' its string.
            CloseConn(conn)

        End Try

    End Sub

    ''' <summary>
    ''' The dataset is a reference, so once the save succeeds the caller's rows are marked
    ''' unchanged.
    ''' </summary>
    Public Sub UpdateManufacturers(ByVal ds As dsManufacturers)

        Try

            conn.ConnectionString = GetConnString()
            OpenConn(conn)

            ' Each changed row goes to the insert, update or delete procedure, with its original
            ' id and name sent as the @Original_ parameters.
            daManufacturers.Update(ds)

        Catch Ex As Exception

            Throw Ex

        Finally

            CloseConn(conn)

        End Try

    End Sub
    ''' <summary>
    ''' Returns the first column of the first row that GetManufacturerById gives back, converted to
    ''' a string.
    ''' </summary>
    Public Function GetManufacturerName(ByVal ManufacturerId As Integer) As String

        Try

            ' The connection string is reset on every call and can only be changed while the
            ' connection is closed, so each Finally must close it.
            conn.ConnectionString = GetConnString()

            Dim cmd As New SqlClient.SqlCommand
            cmd.CommandText = "[GetManufacturerById]"
            cmd.Connection = conn
            cmd.CommandType = CommandType.StoredProcedure

            cmd.Parameters.AddWithValue("@ManufacturerId", ManufacturerId)

            OpenConn(conn)

            ' An empty result does not raise an exception, so it does not turn into "Unknown".
            Dim Name As String = CStr(cmd.ExecuteScalar)

            Return Name

        Catch ex As Exception
            ' Any failure, including a database error or a null name that CStr cannot convert,
            ' gives "Unknown" instead of an exception.
            Return ("Unknown")
        Finally
            ' The connection is closed here on both the success and the "Unknown" path.
            CloseConn(conn)
        End Try

    End Function
End Class

Imports System.Security
Imports System.Text
Imports System.ComponentModel
Imports System.Security.Cryptography
Imports System.Data.sqlclient

Public Enum AuthenticationResult
    Ok = 0
    Failed = 1
End Enum
''' <summary>
''' Component that hashes passwords and runs stored procedures for login, the internal-notes user
''' list and the administrator-password check. Each method builds its own connection from
''' GetConnString.
''' </summary>
Public Class Security
    Inherits System.ComponentModel.Component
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
    'It can be modified using the Component Designer. Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        '
        'Security
        '

    End Sub
    ''' <summary>
    ''' Encodes the text as UTF-8 and hashes it with MD5 into 16 bytes. Each byte is then appended
    ''' as unpadded decimal text with no separator, so bytes 7 and 42 give "742". The result is 16
    ''' to 48 characters long, and stored hashes must be made the same way to match.
    ''' </summary>
    Function MakeHash(ByVal OriginalValue As String) As String
        Dim enc As UTF8Encoding = New UTF8Encoding()
        Dim bytesToEncrypt As Byte()
        Dim passHash As MD5CryptoServiceProvider = New MD5CryptoServiceProvider()
        Dim b As Byte
        bytesToEncrypt = passHash.ComputeHash(enc.GetBytes(OriginalValue))
        Dim sHash As String = ""


        For Each b In bytesToEncrypt
            sHash &= b.ToString
        Next
        Return sHash
    End Function
    Function Authenticate(ByVal UserName As String, ByVal Password As String) As Integer
        Dim sqlconn As New SqlConnection
        Dim cmd As SqlCommand
        Dim prm As SqlParameter
        Try
            sqlconn.ConnectionString = GetConnString()
            cmd = New SqlCommand
            ' prepare command object
            cmd.Connection = sqlconn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[AuthenticateUser]"
            cmd.Parameters.AddWithValue("@Username", UserName)
            cmd.Parameters.AddWithValue("@Password", MakeHash(Password))
            prm = New SqlParameter("@Authenticated", SqlDbType.Int, 4, ParameterDirection.Output, False, CType(0, Byte), CType(0, Byte), Nothing, DataRowVersion.Current, Nothing)
            cmd.Parameters.Add(prm)
            If sqlconn.State <> ConnectionState.Open Then
                sqlconn.Open()
            End If

            cmd.ExecuteNonQuery()
            ' Output parameters are filled only once the command has finished. If the procedure
            ' leaves @Authenticated unset, the value is DBNull and CInt throws.
            Return CInt(cmd.Parameters("@Authenticated").Value)

        Catch ex As Exception
            Throw ex
        Finally
            ' Closes the connection on every path, including when Open or the procedure fails.
            sqlconn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Returns a reader that is still open. Because of CommandBehavior.CloseConnection, the
    ''' connection closes only when the caller closes the reader, so the caller must always do so.
    ''' </summary>
    Function GetReceiveAllInternalNotesUsers() As SqlDataReader
        Dim cn As New SqlConnection
        Dim sqlrd As SqlDataReader
        Dim cmd As SqlCommand
        Try
            ' open connection to DB
            cn.ConnectionString = GetConnString()
            ' prepare command object
            cmd = New SqlCommand
            cmd.CommandText = "[GetAllInternalNotesUsers]"
            cmd.Connection = cn
            cmd.CommandType = System.Data.CommandType.StoredProcedure
            ' open connection
            If cn.State <> ConnectionState.Open Then
                cn.Open()
            End If
            ' execute and return recordset
            sqlrd = cmd.ExecuteReader(System.Data.CommandBehavior.CloseConnection)
            Return sqlrd
        Catch ex As Exception
            ' On failure no reader reaches the caller to close the connection, so it is closed
            ' here.
            cn.Close()
            Throw ex
        Finally
        End Try
    End Function
    ''' <summary>
    ''' Shared, so callers can use it without an instance. ExecuteScalar returns the first column of
    ''' the first row. When there are no rows, the result is Nothing and CBool gives False; a DBNull
    ''' value instead throws.
    ''' </summary>
    Shared Function IsAdminPasswordNull() As Boolean
        Dim sqlConn As New SqlConnection
        Dim sqlCmd As SqlCommand

        Try
            sqlConn.ConnectionString = GetConnString()
            sqlCmd = New SqlCommand
            sqlCmd.CommandText = "[IsAdministratorPasswordNull]"
            sqlCmd.Connection = sqlConn
            sqlCmd.CommandType = System.Data.CommandType.StoredProcedure
            If sqlConn.State <> ConnectionState.Open Then
                sqlConn.Open()
            End If
            Return CBool(sqlCmd.ExecuteScalar())
        Catch ex As Exception
            Throw ex
        Finally
            sqlConn.Close()
        End Try
    End Function
End Class

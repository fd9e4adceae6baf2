Partial Public Class dsUsers
    Private Class ListItem
        Public UserId As Integer
        Public UserName As String
    End Class

    ''' <summary>
    ''' Populate the table with the formatted VAT rates
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <remarks></remarks>
    Public Shared Sub GetVatRateFormattedTable(ByRef ds As Tax)
        'Open the connection in Connection Scope
        Dim objConn As New SqlClient.SqlConnection(GetConnString)

        Try
            'Create the DataAdapter
            Dim da As New TaxTableAdapters.GetVatRatesFormattedTableAdapter
            ' A DataAdapter opens a closed connection for the fill and closes it again. The Close
            ' in the Finally then does nothing, but it still covers the case where the connection
            ' was left open.
            da.Connection = objConn

            'Fill the dataset
            Call da.Fill(ds.GetVatRatesFormatted)
        Catch ex As Exception
            Throw ex
        Finally
            objConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Populate the table with a dataset of Users
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <remarks></remarks>
    Public Shared Sub GetUsersDataSet(ByRef ds As dsUsers.UsersDataTable, ByVal ShowActive As String)
        'Open the connection in Connection Scope
        Dim objConn As New SqlClient.SqlConnection(GetConnString)

        Try
            'Create the DataAdapter
            Dim da As New RenreTo.dsUsersTableAdapters.UsersTableAdapter
            da.Connection = objConn

            'Fill the dataset
            Call da.Fill(ds, ShowActive)
        Catch ex As Exception
            Throw ex
        Finally
            objConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Return a DataReader with the Users List
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetUsersDataReader(ByVal ShowActive As String) As DataTableReader
        'Open the connection in Connection Scope
        Dim objConn As New SqlClient.SqlConnection(GetConnString)

        Try
            'Create the DataAdapter
            Dim da As New RenreTo.dsUsersTableAdapters.UsersTableAdapter
            da.Connection = objConn

            'Create the table
            Dim objDT As New dsUsers.UsersDataTable

            'Fill the dataset
            Call da.Fill(objDT, ShowActive)
            ' The reader runs over the in-memory table rather than the connection, so it stays
            ' readable after the Finally has closed the connection.
            Return objDT.CreateDataReader
        Catch ex As Exception
            Throw ex
        Finally
            objConn.Close()
        End Try

    End Function
    ''' <summary>
    ''' Populate the table with the Users for the job hours of an order
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Sub GetJobHoursUsersDataReader(ByRef ds As dsUsers.UsersDataTable, ByVal OrderNo As Integer)
        'Open the connection in Connection Scope
        Dim objConn As New SqlClient.SqlConnection(GetConnString)

        'Create the dataset and add the table to it
        Dim objDT As New dsUsers.UsersDataTable

        'Create the DataAdapter
        Dim da As New RenreTo.dsUsersTableAdapters.UsersTableAdapter
        da.Connection = objConn
        'Fill the dataset
        Try ' To get the job details
            Call da.FillJobHoursUsers(ds, OrderNo)
        Catch ex As Exception
            Throw ex
        Finally
            objConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Return a DataReader with the Permissions stored within the system
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetPermissionsDataReader() As DataTableReader

        'Open the connection in Connection Scope
        Dim objConn As New SqlClient.SqlConnection(GetConnString)

        Try
            'Create the DataAdapter
            Dim da As New RenreTo.dsUsersTableAdapters.PermissionsTableAdapter
            da.Connection = objConn

            'Create the table
            Dim objDT As New dsUsers.PermissionsDataTable

            'Fill the dataset
            da.Fill(objDT)
            Return objDT.CreateDataReader
        Catch ex As Exception
            Throw ex
        Finally
            objConn.Close()
        End Try
    End Function


    ''' <summary>
    ''' Disable a user (set active=0)
    ''' </summary>
    ''' <param name="UserId"></param>
    ''' <remarks></remarks>
    Public Shared Sub DisableUser(ByVal UserId As Integer)
        Dim objConn As New SqlClient.SqlConnection(GetConnString)
        Dim da As New RenreTo.dsUsersTableAdapters.UsersTableAdapter
        da.Connection = objConn
        Try
            ' DisableUser and EnableUser differ only in the flag passed to SetUserActiveStatus.
            Call da.SetUserActiveStatus(UserId, False)
        Catch ex As Exception
            Throw ex
        Finally
            objConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Enable a user (set active=1)
    ''' </summary>
    ''' <param name="UserId"></param>
    ''' <remarks></remarks>
    Public Shared Sub EnableUser(ByVal UserId As Integer)
        Dim objConn As New SqlClient.SqlConnection(GetConnString)
        Dim da As New RenreTo.dsUsersTableAdapters.UsersTableAdapter
        da.Connection = objConn
        Try
            Call da.SetUserActiveStatus(UserId, True)
        Catch ex As Exception
            Throw ex
        Finally
            objConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Get a user by its id
    ''' </summary>
    ''' <param name="UserId"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetUserById(ByVal UserId As Integer) As UsersRow
        Dim objConn As New SqlClient.SqlConnection(GetConnString)
        ' The row is declared outside the Try so it can be returned after the Finally has run.
        Dim objDr As UsersRow
        Try
            Dim da As New RenreTo.dsUsersTableAdapters.UsersTableAdapter
            da.Connection = objConn
            ' An unknown UserId returns an empty table, so Rows(0) throws. The caller gets that
            ' exception and never receives Nothing.
            objDr = CType(da.GetDataBy1(UserId).Rows(0), UsersRow)
        Catch ex As Exception
            Throw ex
        Finally
            objConn.Close()
        End Try
        ' The row still belongs to the table returned by GetDataBy1, so it keeps its RowState and
        ' can later be passed to UpdateUserDetails.
        Return objDr
    End Function

    ''' <summary>
    ''' Store a new password for a user
    ''' </summary>
    ''' <param name="UserId"></param>
    ''' <param name="Password"></param>
    ''' <remarks></remarks>
    Public Shared Sub UpdateUserPassword(ByVal UserId As Integer, ByVal Password As String)
        Dim objConn As New SqlClient.SqlConnection(GetConnString)
        Try
            Dim clsSecurity As New Security
            Dim da As New RenreTo.dsUsersTableAdapters.UsersTableAdapter
            da.Connection = objConn
            ' Only the value returned by MakeHash goes to the adapter. The plain password is never
            ' passed to it.
            da.UpdateUserPassword(UserId, clsSecurity.MakeHash(Password))
        Catch ex As Exception
            Throw ex
        Finally
            objConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Update the UsersName and Email in one go
    ''' </summary>
    ''' <param name="dr"></param>
    ''' <remarks></remarks>
    Public Shared Sub UpdateUserDetails(ByVal dr As UsersRow)
        Dim objConn As New SqlClient.SqlConnection(GetConnString)
        Try
            Dim da As New RenreTo.dsUsersTableAdapters.UsersTableAdapter
            da.Connection = objConn
            ' Update writes only rows whose RowState is Added, Modified or Deleted. An unchanged
            ' row sends nothing to the database.
            da.Update(dr)
        Catch ex As Exception
            Throw ex
        Finally
            objConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Get the users permissions grant to him/her
    ''' </summary>
    ''' <param name="UserId"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetUsersPermissionsByUserId(ByVal UserId As Integer) As UsersPermissionsDataTable
        Dim objConn As New SqlClient.SqlConnection(GetConnString)
        Dim da As New RenreTo.dsUsersTableAdapters.UsersPermissionsTableAdapter
        da.Connection = objConn
        Try
            ' The Finally closes the connection before the caller receives the table. The returned
            ' DataTable holds its own rows and does not depend on the connection.
            Return da.GetDataBy(UserId)
        Catch ex As Exception
            Throw ex
        Finally
            objConn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Delete a user permission
    ''' </summary>
    ''' <param name="UserId"></param>
    ''' <param name="PermissionId"></param>
    ''' <remarks></remarks>
    Public Shared Sub DeleteUserPermission(ByVal UserId As Integer, ByVal PermissionId As Integer)
        Dim objConn As New SqlClient.SqlConnection(GetConnString)
        Dim da As New RenreTo.dsUsersTableAdapters.UsersTableAdapter
        da.Connection = objConn
        Try
            ' The delete goes through the users adapter with both ids. No in-memory
            ' UsersPermissions row is touched.
            da.DeleteUserPermission(UserId, PermissionId)
        Catch ex As Exception
            Throw ex
        Finally
            objConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Add a Permission to a User
    ''' </summary>
    ''' <param name="UserId"></param>
    ''' <param name="PermissionId"></param>
    ''' <remarks></remarks>
    Public Shared Sub InsertUserPermission(ByVal UserId As Integer, ByVal PermissionId As Integer)
        Dim objConn As New SqlClient.SqlConnection(GetConnString)
        Dim da As New RenreTo.dsUsersTableAdapters.UsersTableAdapter
        da.Connection = objConn
        Try
            ' The in-memory UsersPermissions table makes UserId and PermissionId unique together,
            ' but this call writes straight through the adapter and skips that check.
            da.InsertUserPermission(UserId, PermissionId)
        Catch ex As Exception
            Throw ex
        Finally
            objConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Add a new user and return the identity
    ''' </summary>
    ''' <param name="Username"></param>
    ''' <param name="Password"></param>
    ''' <param name="Email"></param>
    ''' <param name="ReceiveAllInternalNotes"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function AddNewUser(ByVal Username As String, ByVal Password As String, ByVal Email As String, ByVal ReceiveAllInternalNotes As Boolean) As Integer
        Dim objConn As New SqlClient.SqlConnection(GetConnString)
        Dim da As New RenreTo.dsUsersTableAdapters.UsersTableAdapter
        da.Connection = objConn
        ' The new id is declared outside the Try so it survives the Finally and is returned
        ' afterwards.
        Dim intNewId As Integer
        Dim clsSecurity As New Security
        Try
            ' New users are always created with Active set to True. The returned integer is
            ' whatever InsertUsersAndReturnIdentity gives back.
            intNewId = da.InsertUsersAndReturnIdentity(Username, clsSecurity.MakeHash(Password), True, Nothing, Email, ReceiveAllInternalNotes)
        Catch ex As Exception
            Throw ex
        Finally
            objConn.Close()
        End Try
        Return intNewId

    End Function

    ''' <summary>
    ''' Standard function to find if a logged in user has permission on a specific 
    ''' functional area within the system.
    ''' </summary>
    ''' <param name="Userid"></param>
    ''' <param name="Permission"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function UserHasPermission(ByVal Userid As Integer, ByVal Permission As String) As Boolean
        Dim objConn As New SqlClient.SqlConnection(GetConnString)
        Dim da As New RenreTo.dsUsersTableAdapters.SelectUserHasPermissionTableAdapter
        da.Connection = objConn
        ' The result is declared outside the Try so it can be returned after the connection is
        ' closed.
        Dim blnReturn As Boolean
        Try
            ' Visual Basic converts the result of Fill to Boolean, so a nonzero numeric result
            ' means the permission is held and zero means it is not.
            blnReturn = da.Fill(Userid, Permission)
        Catch ex As Exception
            Throw ex
        Finally
            objConn.Close()
        End Try
        Return blnReturn
    End Function



    Public Shared Function GetAdminUserId() As Integer
        Dim objConn As New SqlClient.SqlConnection(GetConnString)
        Try
            Dim da As New RenreTo.dsUsersTableAdapters.UsersTableAdapter
            da.Connection = objConn
            Dim clsSecurity As New Security
            ' The fixed string "Administrator" is the only argument to this lookup, so any change
            ' to that stored name has to be matched here.
            Return da.GetAdministratorUserId("Administrator")
        Catch ex As Exception
            Throw ex
        Finally
            objConn.Close()
        End Try
    End Function

End Class

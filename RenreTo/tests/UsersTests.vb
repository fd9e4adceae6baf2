''' <summary>
''' Integration tests for users, logons and permissions, run against the shared test database. Users
''' are added through dsUsers, and their password is stored as Security.MakeHash of the plain text.
''' Security.Authenticate accepts a name and password only while the user is active and the hash
''' matches. The tests also change details, disable and re-enable users, list the users who booked
''' hours, and grant and revoke permissions, each time reading back through dsUsers.
''' </summary>
Public Class UsersTests
    Inherits TestDatabase

    <Fact>
    Public Sub AuthenticateAcceptsTheRightPasswordOnly()
        Dim security As New Security
        ' The MD5 of the UTF-8 text, each byte written as a decimal number.
        Dim hash = security.MakeHash("s3cret")
        ' The expected text is fixed, so any change to MakeHash would stop stored passwords from
        ' matching.
        Assert.Equal("512251785016423025004016610378311615423", hash)
        ' Changing the case of one letter gives a different hash.
        Assert.NotEqual(security.MakeHash("S3cret"), hash)
        Dim userId = dsUsers.AddNewUser("auth.user", "s3cret", "auth@example.org", True)
        ' Authenticate's result is cast to AuthenticationResult before it is compared.
        Assert.Equal(AuthenticationResult.Ok, CType(security.Authenticate("auth.user", "s3cret"), AuthenticationResult))
        Assert.Equal(AuthenticationResult.Failed, CType(security.Authenticate("auth.user", "wrong"), AuthenticationResult))
        ' A successful logon records a LastLogon value on the user row.
        Assert.NotNull(dsUsers.GetUserById(userId)("LastLogon"))

        Dim names As New List(Of String)
        Dim reader = security.GetReceiveAllInternalNotesUsers()
        While reader.Read()
            names.Add(reader("UserName"))
        End While
        reader.Close()
        Assert.Contains("auth.user", names)
        ' auth.user, added with True as the last argument, is listed; the Administrator is not.
        Assert.DoesNotContain("Administrator", names)
    End Sub

    <Fact>
    Public Sub AdministratorPasswordIsNullUntilItIsSet()
        Dim adminId = dsUsers.GetAdminUserId()
        Assert.Equal("Administrator", dsUsers.GetUserById(adminId).UserName)
        Assert.True(Security.IsAdminPasswordNull())
        dsUsers.UpdateUserPassword(adminId, "admin")
        Assert.False(Security.IsAdminPasswordNull())
        Assert.Equal(0, New Security().Authenticate("Administrator", "admin"))
    End Sub

    <Fact>
    Public Sub UsersAreListedChangedAndDisabled()
        Dim userId = dsUsers.AddNewUser("list.user", "pw", "list@example.org", False)
        Dim user = dsUsers.GetUserById(userId)
        Assert.True(user.Active)
        ' The stored password is the hash, not the plain text.
        Assert.Equal(New Security().MakeHash("pw"), user.Password)
        user.Email = "changed@example.org"
        dsUsers.UpdateUserDetails(user)
        Assert.Equal("changed@example.org", dsUsers.GetUserById(userId).Email)

        dsUsers.DisableUser(userId)
        Dim active As New dsUsers.UsersDataTable
        dsUsers.GetUsersDataSet(active, "1")
        ' With "1" only active users are listed, so the disabled user drops out; "0" lists
        ' everyone.
        Assert.Empty(active.Select("UserId = " & userId))
        Dim everyone As New dsUsers.UsersDataTable
        dsUsers.GetUsersDataSet(everyone, "0")
        Assert.Single(everyone.Select("UserId = " & userId))
        Dim all As New List(Of Integer)
        Dim reader = dsUsers.GetUsersDataReader("0")
        While reader.Read()
            all.Add(reader("UserId"))
        End While
        Assert.Contains(userId, all)
        ' A disabled user is refused even with the right password.
        Assert.Equal(AuthenticationResult.Failed, CType(New Security().Authenticate("list.user", "pw"), AuthenticationResult))

        dsUsers.EnableUser(userId)
        dsUsers.GetUsersDataSet(active, "1")
        Assert.Single(active.Select("UserId = " & userId))

        dsUsers.UpdateUserPassword(userId, "new")
        Assert.Equal(0, New Security().Authenticate("list.user", "new"))
    End Sub

    <Fact>
    Public Sub JobHoursUsersAreTheUsersWhoBookedHoursOnTheOrder()
        Dim fitter = dsUsers.AddNewUser("hours.fitter", "pw", Nothing, False)
        Dim other = dsUsers.AddNewUser("hours.other", "pw", Nothing, False)
        Dim orderNo = New Order().RaiseOrder(fitter)
        BookHours(orderNo, fitter, Now, Now.AddHours(1))
        BookHours(orderNo, fitter, Now, Nothing)
        BookHours(New Order().RaiseOrder(other), other, Now, Now.AddHours(1))
        Dim hours As New dsUsers.UsersDataTable
        dsUsers.GetJobHoursUsersDataReader(hours, orderNo)
        ' The fitter booked twice on this order but appears once; the other user booked on a
        ' different order and is left out.
        Assert.Single(hours)
        Assert.Equal(fitter, hours(0).UserId)
    End Sub

    <Fact>
    Public Sub PermissionIsGrantedThenRevoked()
        Dim userId = dsUsers.AddNewUser("perm.user", "pw", Nothing, False)
        Dim permissions As New Dictionary(Of String, Integer)
        Dim reader = dsUsers.GetPermissionsDataReader()
        While reader.Read()
            ' Permission ids are mapped by mnemonic so the test does not depend on seeded id
            ' values.
            permissions.Add(reader("Mnemonic"), reader("PermissionId"))
        End While
        Assert.False(dsUsers.UserHasPermission(userId, "ORDERS_EDIT"))

        dsUsers.InsertUserPermission(userId, permissions("ORDERS_EDIT"))
        Assert.True(dsUsers.UserHasPermission(userId, "ORDERS_EDIT"))
        ' Granting one permission grants only that one.
        Assert.False(dsUsers.UserHasPermission(userId, "STOCK_EDIT"))
        Assert.Equal(permissions("ORDERS_EDIT"), dsUsers.GetUsersPermissionsByUserId(userId)(0).PermissionId)

        dsUsers.DeleteUserPermission(userId, permissions("ORDERS_EDIT"))
        Assert.False(dsUsers.UserHasPermission(userId, "ORDERS_EDIT"))
        Assert.Empty(dsUsers.GetUsersPermissionsByUserId(userId))
    End Sub
End Class

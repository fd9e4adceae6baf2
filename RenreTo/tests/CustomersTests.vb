''' <summary>
''' Tests the Customers class and the dsCustomer dataset against the database of TestDatabase.
''' AddCustomer saves one row through UpdateCustomers and returns GetLatestCustomerId. The tests
''' build on it to add, read, change and delete customers, derive display names and page through
''' search results.
''' </summary>
Public Class CustomersTests
    Inherits TestDatabase

    ''' <summary>
    ''' A Nothing argument leaves that column unset, which the name test uses for a missing first
    ''' name, surname or company.
    ''' </summary>
    Friend Shared Function AddCustomer(first As String, surname As String, company As String, town As String) As Integer
        Dim customers As New Customers
        Dim ds As New dsCustomer
        Dim row = ds.GetCustomerById.NewGetCustomerByIdRow()
        If first IsNot Nothing Then row.FIRST_NAME = first
        If surname IsNot Nothing Then row.Surname = surname
        If company IsNot Nothing Then row.Company = company
        row.Town = town
        ' Town may not be Nothing, because its length builds the post code: "Ashford" gives "PV1
        ' 7".
        row.POST_CODE = "PV1 " & town.Length
        ds.GetCustomerById.AddGetCustomerByIdRow(row)
        customers.UpdateCustomers(ds)
        Return customers.GetLatestCustomerId()
    End Function

    <Fact>
    Public Sub CustomerIsAddedReadChangedAndDeleted()
        Dim customers As New Customers
        Dim id = AddCustomer("Ann", "Lee", "Lee Bikes", "Ashford")
        Dim customer = customers.GetCustomer(id)
        Assert.Equal("Ashford", customer.Town)
        ' Looking a customer up by CustomerNo leads back to the same CustomerId.
        Assert.Equal(id, dsCustomer.GetCustomerDetailsByCustomerNo(customer.CustomerNo).CustomerId)

        Dim ds = customers.GetCustomerDetails(id)
        ds.GetCustomerById(0).Town = "Dover"
        customers.UpdateCustomers(ds)
        Assert.Equal("Dover", New Customers().GetCustomer(id).Town)

        ' The typed adapter saves the contact telephone, contact fax and job title to their own columns.
        Dim adapter As New dsCustomerTableAdapters.GetCustomerByIdTableAdapter
        adapter.Connection = New SqlClient.SqlConnection(Globals.GetConnString())
        Dim table = adapter.GetData(id)
        table(0).TEL_NO = "01233 100"
        table(0).CONTACT_TEL = "01233 200"
        table(0).CONTACT_FAX = "01233 300"
        table(0).Title = "Ms"
        table(0).JOB_TITLE = "Buyer"
        adapter.Update(table)
        Dim saved = New Customers().GetCustomer(id)
        Assert.Equal({"01233 200", "01233 300", "Buyer"}, {saved.CONTACT_TEL, saved.CONTACT_FAX, saved.JOB_TITLE})

        Dim brief = customers.GetCustomersBrief("Lee Bikes")
        Assert.Equal("Ann Lee", brief.GetCustomersBrief.Select("CustomerId = " & id)(0)("FullName"))

        ds = New Customers().GetCustomerDetails(id)
        ' Delete only marks the row; UpdateCustomers sends the delete, after which reading the
        ' customer throws.
        ds.GetCustomerById(0).Delete()
        customers.UpdateCustomers(ds)
        Assert.ThrowsAny(Of Exception)(Function() New Customers().GetCustomer(id))

        Dim other = AddCustomer("Bob", "Stone", Nothing, "Deal")
        Assert.Equal("Bob Stone", customers.GetCustomerName(other))
        ' The shared DeleteCustomer removes the customer directly, without a dataset.
        dsCustomer.DeleteCustomer(other)
        Assert.ThrowsAny(Of Exception)(Function() New Customers().GetCustomerName(other))
    End Sub

    <Fact>
    Public Sub CustomerNameJoinsFirstNameAndSurnameElseCompany()
        ' The name is first name and surname joined by a space, or either one alone if the other
        ' is missing, and the company only when both are missing.
        Assert.Equal("Cat Green", New Customers().GetCustomerName(AddCustomer("Cat", "Green", "Green Ltd", "Hythe")))
        Assert.Equal("Dan", New Customers().GetCustomerName(AddCustomer("Dan", Nothing, "Dan Ltd", "Hythe")))
        Assert.Equal("Evans", New Customers().GetCustomerName(AddCustomer(Nothing, "Evans", "Evans Ltd", "Hythe")))
        Assert.Equal("Only Company Ltd", New Customers().GetCustomerName(AddCustomer(Nothing, Nothing, "Only Company Ltd", "Hythe")))
    End Sub

    <Fact>
    Public Sub SearchThatMatchesNothingIsEmpty()
        Assert.Empty(New Customers().GetCustomersBrief("zzqx").GetCustomersBrief)
        Assert.Equal(0, dsCustomer.GetCustomerListViewItemCount(0, 10, "zzqx", 0, 1))
        Assert.Empty(dsCustomer.GetCustomerListViewItems(0, 10, "zzqx", 0, 1))
    End Sub

    <Fact>
    Public Sub ListViewWindowIsSearchedSortedAndCounted()
        For Each town In {"Wye", "Xanten", "Zell", "Yarm"}
            AddCustomer("Win", "Dow", "Window Co", town)
        Next
        ' The count ignores the window: all four matches are counted although only rows 0 to 1 are
        ' asked for.
        Assert.Equal(4, dsCustomer.GetCustomerListViewItemCount(0, 1, "Window Co", 1, 1))
        ' The first two arguments are zero-based row bounds, both included, and a last argument of
        ' 1 sorts ascending: of Wye, Xanten, Yarm, Zell, rows 0 to 1 are Wye and Xanten.
        Dim ascending = dsCustomer.GetCustomerListViewItems(0, 1, "Window Co", 1, 1)
        Assert.Equal({"Wye", "Xanten"}, {ascending(0).TOWN, ascending(1).TOWN})
        ' With 2 the order is descending (Zell, Yarm, Xanten, Wye), and rows 1 to 3 skip Zell.
        Dim descending = dsCustomer.GetCustomerListViewItems(1, 3, "Window Co", 1, 2)
        Assert.Equal({"Yarm", "Xanten", "Wye"}, {descending(0).TOWN, descending(1).TOWN, descending(2).TOWN})
    End Sub
End Class

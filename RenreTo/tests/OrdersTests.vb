''' <summary>
''' Tests Order, Orders, Finance and the order datasets against the database of TestDatabase. Most
''' tests start from TwoLineOrder, a shop sale raised by the administrator with one standard-rated
''' and one zero-rated stock item made through StockTests. They then change, close, copy, list or
''' pay that order and check the totals, stock levels and statuses read back through fresh Order
''' instances. Connect and Lines are helpers for typed adapters and for the brief line table.
''' </summary>
Public Class OrdersTests
    Inherits TestDatabase

    ''' <summary>Gives an adapter its connection, as the library's own callers do (a Friend property).</summary>
    Friend Shared Sub Connect(adapter As Object, conn As SqlClient.SqlConnection)
        ' Sets the non-public instance Connection property by reflection; GetProperty returns
        ' Nothing when the adapter has no such property, and the call then fails with
        ' NullReferenceException.
        adapter.GetType().GetProperty("Connection", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(adapter, conn)
    End Sub

    Private Shared Function Lines(orderNo As Integer) As dsGetOrderElementsBrief.GetOrderElementsBriefDataTable
        ' A new Order on each call, so the rows reflect the database at that moment.
        Return New Order().GetOrderElementsBrief(orderNo).GetOrderElementsBrief
    End Function

    ''' <summary>A shop sale with two lines: one at the standard rate (100.00 ex VAT), one zero rated (20.00).</summary>
    Private Shared Function TwoLineOrder(ByRef standardSku As Integer, ByRef zeroSku As Integer) As Integer
        ' The SKUs go back through ByRef so tests can find each line by its Stock_Code.
        standardSku = StockTests.NewItem("Wheel", StockTests.NextEan(), 60D, 40)
        zeroSku = StockTests.NewItem("Manual", StockTests.NextEan(), 10D, 50, taxCode:="Z")
        Dim order As New Order
        ' The order is raised by the administrator and has no customer set.
        Dim orderNo = order.RaiseOrder(dsUsers.GetAdminUserId())
        order.AddItemToOrder(standardSku, orderNo)
        order.AddItemToOrder(zeroSku, orderNo)
        Return orderNo
    End Function

    <Fact>
    Public Sub TotalsOfTwoLinesAtDifferentRatesAndADeposit()
        Dim a, b As Integer
        Dim orderNo = TwoLineOrder(a, b)
        Dim order As New Order
        ' 100.00 + 20.00 gives 120.00; VAT is 17.5% of the standard line only, 17.50, so the total
        ' is 137.50.
        Assert.Equal(120D, order.GetOrderSubTotal(orderNo))
        Assert.Equal(17.5D, order.GetOrderVAT(orderNo))
        Assert.Equal(137.5D, order.GetOrderTotal(orderNo))
        Assert.Equal(0D, order.GetOrderDeposit(orderNo))
        Dim finance As New Finance
        ' The deposit is the sum of the payment's amounts: 20 + 10 + 0 + 5 = 35.
        finance.InsertOrderPayment(orderNo, 20, 10, 0, 5, dsUsers.GetAdminUserId())
        Assert.Equal(35D, order.GetOrderDeposit(orderNo))
    End Sub

    <Fact>
    Public Sub QuantityAndPriceChangesShowInTheTotals()
        Dim a, b As Integer
        Dim orderNo = TwoLineOrder(a, b)
        Dim order As New Order
        ' The filter is built from the SKU, and Item_Id identifies the line in the element calls
        ' below.
        Dim wheel = Lines(orderNo).Select("Stock_Code = " & a)(0)("Item_Id")
        Dim manual = Lines(orderNo).Select("Stock_Code = " & b)(0)("Item_Id")
        ' Two wheels give a subtotal of 2 × 100 + 20 = 220 and VAT of 17.5% × 200 = 35, and the
        ' line keeps its 17.5% rate.
        order.UpdateOrderElementQuantity(wheel, 2)
        Assert.Equal(220D, order.GetOrderSubTotal(orderNo))
        Assert.Equal(35D, order.GetOrderVAT(orderNo))
        Assert.Equal(17.5D, order.GetOrderElementTaxRate(wheel))

        ' The new price is given inc VAT: 117.50 at 17.5% is 100.00 ex VAT.
        order.ChangeLineItemPrice(wheel, 117.5D)
        ' The zero-rated manual at 25.00 stays 25.00 ex VAT, so the subtotal is 2 × 100 + 25 = 225
        ' and the total is 225 + 35 = 260.
        order.ChangeLineItemPrice(manual, 25D)
        Assert.Equal(225D, order.GetOrderSubTotal(orderNo))
        Assert.Equal(260D, order.GetOrderTotal(orderNo))

        order.DeleteItemFromOrder(manual)
        ' Without the manual, only 2 × 100 is left.
        Assert.Equal(200D, order.GetOrderSubTotal(orderNo))
    End Sub

    <Fact>
    Public Sub ClosingAPosOrderKnocksTheSoldQuantityOffStock()
        Dim a, b As Integer
        Dim orderNo = TwoLineOrder(a, b)
        Dim order As New Order
        order.UpdateOrderElementQuantity(Lines(orderNo).Select("Stock_Code = " & a)(0)("Item_Id"), 3)
        order.ClosePosOrder(orderNo)
        order.KnockOffStock(orderNo)
        ' Levels of 7 after 3 sold and 9 after 1 sold mean both items start at 10.
        Assert.Equal(7, New Stock().GetStockLevel(a))
        Assert.Equal(9, New Stock().GetStockLevel(b))

        ' Constructing with an order number loads that order, whose flags and status show it
        ' closed with every line delivered.
        Dim closed As New Order(orderNo)
        Assert.True(closed.Paid)
        Assert.True(closed.Invoiced)
        Assert.Equal("Complete", closed.OrderStatus)
        Assert.Equal(order.GetOrderStatusComplete(), closed.GetDataset().GetOrder(0).StatusId)
        Assert.All(closed.GetOrderElements().GetOrderElementsByOrderNo.Cast(Of dsOrderElements.GetOrderElementsByOrderNoRow)(), Sub(r) Assert.Equal("Delivered", r.ElementStatus))

        ' Delivered lines are not knocked off twice.
        order.ChangeStockStatus(orderNo)
        Assert.Equal(7, New Stock().GetStockLevel(a))

        ' An instance that holds another order closes the order it is given.
        Dim shopSale = New Order().RaiseOrder(dsUsers.GetAdminUserId())
        closed.ClosePosOrder(shopSale)
        Assert.True(New Order(shopSale).Paid)
    End Sub

    <Fact>
    Public Sub CopiedOrderTakesTheCurrentOrTheOriginalPrices()
        Dim a, b As Integer
        Dim orderNo = TwoLineOrder(a, b)
        Dim order As New Order
        ' 94.00 inc VAT is 94 / 1.175 = 80.00 ex VAT on the wheel.
        order.ChangeLineItemPrice(Lines(orderNo).Select("Stock_Code = " & a)(0)("Item_Id"), 94D)
        Dim customerId = CustomersTests.AddCustomer("Copy", "Source", Nothing, "Rye")
        order.SetCustomer(orderNo, customerId)

        ' False copies at the current stock prices, 100 + 20 = 120; True keeps the order's own
        ' line prices, 80 + 20 = 100.
        Dim current = New Order().CopyOrder(orderNo, False)
        Dim original = New Order().CopyOrder(orderNo, True)
        Assert.NotEqual(orderNo, current)
        Assert.Equal(120D, order.GetOrderSubTotal(current))
        Assert.Equal(CDec(Math.Round(94 / 1.175, 2)) + 20D, order.GetOrderSubTotal(original))
        Dim copy As New Order(original)
        ' The copy's comment names the order it came from.
        Assert.Equal("Copy of " & orderNo, copy.Comments)
        Assert.Equal(customerId, New Order().GetOrderCustomerNo(original))
        ' An instance that holds another order copies the source order's customer.
        Dim shopSale = New Order().RaiseOrder(dsUsers.GetAdminUserId())
        Assert.Equal(customerId, New Order().GetOrderCustomerNo(New Order(shopSale).CopyOrder(orderNo, True)))
        ' A copy starts in the configured quote-in-progress status.
        Assert.Equal(CInt(New Config().SysDefaultQuoteInProgressStatus), copy.GetDataset().GetOrder(0).StatusId)
        ' A copy is raised by nobody: the brief search lists it with an empty user name.
        Dim brief = New Order().FindOrdersBrief("Source").GetOrdersBrief1
        Assert.Equal("Administrator", brief.FindByOrder_No(orderNo).Username)
        Assert.Equal("", brief.FindByOrder_No(original).Username)
    End Sub

    <Fact>
    Public Sub OrderHeaderAndLinesGoThroughTheirDatasets()
        Dim a, b As Integer
        Dim orderNo = TwoLineOrder(a, b)
        Dim order As New Order(orderNo)
        Assert.Equal("Shop Sale", order.Comments)
        ' A new shop sale reads "Shop Sale" as its comment and -1 as its customer number while
        ' none is set.
        Assert.Equal(-1, order.GetOrderCustomerNo(orderNo))

        Dim header As New dsOrder
        order.FillDataSet(header)
        header.GetOrder(0).Comments = "Changed header"
        ' The first save of the changed header returns the order number.
        Assert.Equal(orderNo, order.UpdateDataset(header))
        ' The saved rows are no longer pending: a second save writes nothing.
        Assert.Equal(0, order.UpdateDataset(header))
        Assert.Equal("Changed header", New Order(orderNo).Comments)

        Dim lines = order.GetOrderElements()
        Assert.Equal(2, lines.GetOrderElementsByOrderNo.Count)
        Assert.Equal("Wheel", lines.GetOrderElementsByOrderNo.Select("StockCode = " & a)(0)("ElementDescription"))
        Dim lineDs As New dsOrderElements
        order.FillOrderElementsDataset(lineDs)
        Dim row = lineDs.GetOrderElementsByOrderNo.NewGetOrderElementsByOrderNoRow()
        ' Although OrderNo is 0, saving adds the row to this instance's order: 120 + 4 × 20 = 200,
        ' and saving the same dataset again adds nothing.
        row.OrderNo = 0
        row.StockCode = b
        row.Quantity = 4
        row.UnitPrice = 20D
        row.BuyPrice = 10D
        row.TaxRate = 0
        row.TaxId = New Tax().GetTaxIdByTaxCode("Z")
        row.ElementStatus = "Ordered"
        lineDs.GetOrderElementsByOrderNo.AddGetOrderElementsByOrderNoRow(row)
        order.UpdateDataset(lineDs)
        Assert.Equal(200D, order.GetOrderSubTotal(orderNo))
        order.UpdateDataset(lineDs)
        Assert.Equal(200D, order.GetOrderSubTotal(orderNo))

        ' One call sets the status of every line of the order.
        order.UpdateOrderElementStatus(orderNo, "Waiting to Go")
        Assert.All(New Order(orderNo).GetOrderElements().GetOrderElementsByOrderNo.Cast(Of dsOrderElements.GetOrderElementsByOrderNoRow)(), Sub(r) Assert.Equal("Waiting to Go", r.ElementStatus))

        order.UpdateOrderStatus(orderNo, order.GetOrderStatusNewOrder())
        Assert.Equal("New Order", New Order(orderNo).OrderStatus)
        order.UpdateLastModified(orderNo)
        Assert.NotEqual("", order.GetLastModified(orderNo))
        Assert.Equal("", order.GetOrderPrivateComments(orderNo))
        Assert.Equal(4, order.GetOrderNumColumns())
        Assert.Equal(order.GetOrderStatusNewOrder(), order.GetOrderStatusDefault())
        Assert.Equal(CInt(New Config().SysDbOrderTypeShopSaleId), order.GetOrderTypeShopSale())
    End Sub

    <Fact>
    Public Sub OrdersAreListedAndFilteredAndTheirLinesAnnotated()
        Dim customerId = CustomersTests.AddCustomer("Filter", "Testcase", "Filter Works", "Lydd")
        Dim orders As New Orders
        ' CopyCustomer returns a new id whose customer bears the same name.
        Dim copyId = orders.CopyCustomer(customerId)
        Assert.NotEqual(customerId, copyId)
        Assert.Equal("Filter Testcase", New Customers().GetCustomerName(copyId))
        ' No customer copied: no identity in the procedure's scope.
        Assert.Throws(Of InvalidCastException)(Function() orders.CopyCustomer(-1))

        Dim a, b As Integer
        Dim unpaid = TwoLineOrder(a, b)
        Dim paid = TwoLineOrder(a, b)
        orders.SetCustomer(unpaid, copyId)
        Call New Orders().SetCustomer(paid, copyId)
        Call New Order().ClosePosOrder(paid)
        Dim count = orders.GetOrderCount()
        Assert.True(count >= 2)

        ' Empty strings leave a filter out, so the company text alone finds both orders.
        Assert.Equal({unpaid, paid}, Found(orders.GetOrders("Filter Works", "", "", "", "")))
        ' "1" as the fourth filter keeps only the closed order, "0" as the third only the open
        ' one, and "Complete" as the second the closed one; the current year in the fifth finds
        ' both, last year none.
        Assert.Equal({paid}, Found(orders.GetOrders("Filter Works", "", "", "1", "")))
        Assert.Equal({unpaid}, Found(orders.GetOrders("Filter Works", "", "0", "", "")))
        Assert.Equal({paid}, Found(orders.GetOrders("Filter Works", "Complete", "", "", "")))
        Assert.Equal({unpaid, paid}, Found(orders.GetOrders("Filter Works", "", "", "", CStr(Now.Year))))
        Assert.Empty(Found(orders.GetOrders("Filter Works", "", "", "", CStr(Now.Year - 1))))

        Assert.Equal(copyId, orders.GetOrder(paid).GetDataset().GetOrder(0).CustomerNo)
        Assert.Equal("Testcase", orders.GetOrderByNumberDr(unpaid).Surname)
        Assert.Equal(paid, orders.GetOrderByNumberDr(paid).OrderNo)
        Dim reader = orders.GetSingleOrder(unpaid)
        Assert.True(reader.Read())
        Assert.Equal("Filter Works", reader("Company"))
        reader.Close()
        Assert.Equal(2, New Order().FindOrdersBrief("Filter Works").GetOrdersBrief1.Count)

        Dim line = CInt(Lines(unpaid)(0)("Item_Id"))
        ' Comments and spare text are stored per line, keyed by Item_Id.
        orders.SetOrderElementComments(line, "Fit on Tuesday")
        Assert.Equal("Fit on Tuesday", New Orders().GetOrderElementComments(line))
        orders.SetOrderElementSpare(line, "Bay 2")
        Assert.Equal("Bay 2", orders.GetOrderElementSpare(line))
        orders.SetDueDate(New Date(2026, 12, 24), unpaid)
        orders.SetDueDate2(New Date(2026, 12, 31), unpaid)
        Dim due = New Order(unpaid).GetDataset().GetOrder(0)
        Assert.Equal(New Date(2026, 12, 24), due.DueDate)
        Assert.Equal(New Date(2026, 12, 31), due.DueDate2)
    End Sub

    ''' <summary>
    ''' Reads every ORDER_NO, closes the reader and sorts ascending, so results compare with arrays
    ''' in order-number order whatever order the query returned.
    ''' </summary>
    Private Shared Function Found(reader As SqlClient.SqlDataReader) As Integer()
        Dim numbers As New List(Of Integer)
        While reader.Read()
            numbers.Add(reader("ORDER_NO"))
        End While
        reader.Close()
        numbers.Sort()
        Return numbers.ToArray()
    End Function

    <Fact>
    Public Sub JobsAreAssignedToUsersAndRemoved()
        Dim a, b As Integer
        Dim orderNo = TwoLineOrder(a, b)
        Dim other = TwoLineOrder(a, b)
        Dim userId = dsUsers.AddNewUser("fitter", "pw", Nothing, False)
        ' Assigns the order to the user; the active-jobs reader below then has exactly one row for
        ' it.
        dsOrders.InsertJobAssignment(orderNo, userId)
        Assert.Equal(userId, dsOrders.GetJobAssignmentsByOrderNo(orderNo)(0).UserId)
        Dim reader = dsOrders.GetActiveJobsByUserIdReader(userId)
        Assert.True(reader.Read())
        Assert.Equal(orderNo, reader("ORDER_NO"))
        Assert.False(reader.Read())

        ' Both tables of the dataset go through the manager in one transaction on its connection.
        Dim manager As New dsOrdersTableAdapters.TableAdapterManager With {.Connection = New SqlClient.SqlConnection(Globals.GetConnString()), .JobAssignmentsTableAdapter = New dsOrdersTableAdapters.JobAssignmentsTableAdapter, .JobAssignments1TableAdapter = New dsOrdersTableAdapters.JobAssignments1TableAdapter}
        Dim ds As New dsOrders
        ds.JobAssignments.AddJobAssignmentsRow(other, userId)
        ds.JobAssignments1.AddJobAssignments1Row(other, dsUsers.GetAdminUserId())
        ' UpdateAll saves one new row in each table, hence 2; after one row is deleted the next
        ' call saves 1.
        Assert.Equal(2, manager.UpdateAll(ds))
        Assert.Equal(2, dsOrders.GetJobAssignmentsByOrderNo(other).Count)
        ds.JobAssignments(0).Delete()
        Assert.Equal(1, manager.UpdateAll(ds))
        Assert.Single(dsOrders.GetJobAssignmentsByOrderNo(other))

        ' Closing the order drops it from the user's active jobs, but its assignment row stays
        ' until DeleteJobAssignment.
        Call New Order().CloseBackendOrder(orderNo)
        Assert.False(dsOrders.GetActiveJobsByUserIdReader(userId).Read())
        dsOrders.DeleteJobAssignment(orderNo, userId)
        Assert.Empty(dsOrders.GetJobAssignmentsByOrderNo(orderNo))
    End Sub

    <Fact>
    Public Sub StatusAndTypeLookupsAreRead()
        Dim statuses As New dsOrderStatus
        Call New Order().FillOrderStatusDataset(statuses)
        ' Filling a dataset yields as many rows as the shared lookup, with exactly one "Complete".
        Assert.Equal(dsOrderStatus.GetOrderStatus().Count, statuses.SelectOrderStatus.Count)
        Assert.Single(statuses.SelectOrderStatus.Select("OrderStatus = 'Complete'"))
        Assert.Single(dsOrderStatus.GetOrderElementStatus().Select("OrderElementStatus = 'Delivered'"))
        Dim types As New dsOrderTypesLookup
        Call New Order().FillOrderTypeDataset(types)
        Assert.Equal("Shop Sale", dsOrderTypesLookup.GetOrderTypes().FindByOrderTypeId(New Order().GetOrderTypeShopSale()).Description)
        Assert.Equal(dsOrderTypesLookup.GetOrderTypes().Count, types.OrderTypes.Count)
    End Sub

    <Fact>
    Public Sub PaymentIsStoredAndReadBack()
        Dim a, b As Integer
        Dim orderNo = TwoLineOrder(a, b)
        Call New Finance().InsertOrderPayment(orderNo, 0, 42.5, 0, 0, dsUsers.GetAdminUserId())
        Dim adapter As New dsOrderPaymentsTableAdapters.GetOrderPaymentTableAdapter
        Connect(adapter, New SqlClient.SqlConnection(Globals.GetConnString()))
        Dim payments As New dsOrderPayments
        Dim id = 1
        ' Scans payment ids from 1 up to the first that belongs to this order or has no row,
        ' calling GetData twice per id; if the order has no payment, the read below hits an empty
        ' table and throws.
        Do While adapter.GetData(id).Count = 1 AndAlso adapter.GetData(id)(0).OrderNo <> orderNo
            id += 1
        Loop
        Dim payment = adapter.GetData(id)(0)
        Assert.Equal(42.5D, payment.CardAmount)
        Assert.Equal(Now.Date, payment.DatePaid.Date)
        ' Several hundred thousand with pence keeps its pence.
        Call New Finance().InsertOrderPayment(orderNo, 345678.91D, 0, 0, 0, dsUsers.GetAdminUserId())
        ' 42.50 + 345678.91 = 345721.41, the deposit summing both payments.
        Assert.Equal(345721.41D, New Order().GetOrderDeposit(orderNo))
    End Sub
End Class

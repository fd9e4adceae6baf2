''' <summary>
''' Example host of the RenreTo library: signs in the administrator, adds a customer and two stock
''' items, raises an order for the customer with both items, and prints what the library works out.
''' </summary>
Module Program

    ''' <summary>
    ''' Fills every column of a new ITEMS row, inserts it through the shared InsertItems and returns
    ''' the SKU found again by EAN, so each EAN must be unique; a retail margin of 40 gives a trade
    ''' margin of 20.
    ''' </summary>
    Function NewStockItem(description As String, ean As String, cost As Decimal, margin As Double, taxCode As String) As Integer
        Dim ds As New dsItem
        Dim item = ds.ITEMS.NewITEMSRow()
        item.StockCode = ean
        item.DESCRIPTION = description
        item.TYPE_ID = 0
        item.MAUN_ID = 0
        item.MANU_STOCK_CODE = ean
        item.COST_PRICE = cost
        item.VendorId = 0
        item.COMMENTS = ""
        item.STOCK_LEVEL = 5
        item.DISCONTINUED = False
        item.MIN_STOCK_LEVEL = 1
        item.WEB_INFO = False
        item.SUB_TYPE_ID = 0
        item.PRICE_CHANGE_DATE = Date.Today
        item.VENDOR_STOCK_CODE = ean
        item.EAN_CODE = ean
        item.WEB_INFO_PIC_CHANGED = False
        item.ORDER_AMOUNT = 1
        item.ReorderWhenLow = False
        item.Retail_Margin = margin
        item.Trade_Margin = margin / 2
        ' The tax code passed in ("S" for the wheel, "Z" for the manual) is turned into its tax
        ' id.
        item.TaxId = New Tax().GetTaxIdByTaxCode(taxCode)
        dsItem.InsertItems(item)
        Return CInt(New Stock().GetSKUFromEAN(ean))
    End Function

    Function Main() As Integer
        Dim security As New Security
        Dim adminId = dsUsers.GetAdminUserId()
        ' Gives an unset administrator password the value "admin", so the sign-in below can
        ' succeed on a first run.
        If Security.IsAdminPasswordNull() Then dsUsers.UpdateUserPassword(adminId, "admin")
        If security.Authenticate("Administrator", "admin") <> AuthenticationResult.Ok Then
            Console.WriteLine("The administrator could not sign in.")
            ' A non-zero exit code tells the caller that sign-in failed.
            Return 1
        End If
        Console.WriteLine("Signed in as Administrator")

        Dim customers As New Customers
        Dim customerDs As New dsCustomer
        Dim customer = customerDs.GetCustomerById.NewGetCustomerByIdRow()
        customer.Title = "Ms"
        customer.FIRST_NAME = "Alice"
        customer.Surname = "Walker"
        customer.Company = "Walker Cycles"
        customer.Town = "Canterbury"
        ' The row is added to the dataset and saved by UpdateCustomers, and its id is read back as
        ' the latest customer id.
        customerDs.GetCustomerById.AddGetCustomerByIdRow(customer)
        customers.UpdateCustomers(customerDs)
        Dim customerId = customers.GetLatestCustomerId()

        ' Ten digits, from month to second; with the "50" and "51" prefixes each run gets two
        ' distinct twelve-digit EANs that differ from those of a run at another second.
        Dim stamp = Date.Now.ToString("MMddHHmmss")
        Dim wheel = NewStockItem("Front wheel 700c", "50" & stamp, 60D, 40, "S")
        Dim manual = NewStockItem("Workshop manual", "51" & stamp, 12D, 40, "Z")

        Dim order As New Order
        Dim orderNo = order.RaiseOrder(adminId)
        order.SetCustomer(orderNo, customerId)
        order.AddItemToOrder(wheel, orderNo)
        order.AddItemToOrder(manual, orderNo)

        Console.WriteLine("Order {0} for {1}", orderNo, New Customers().GetCustomerName(customerId))
        ' Each brief line gives quantity, description, and the ex and inc VAT prices, printed in
        ' fixed-width columns.
        For Each line As dsGetOrderElementsBrief.GetOrderElementsBriefRow In order.GetOrderElementsBrief(orderNo).GetOrderElementsBrief
            Console.WriteLine("  {0} x {1,-20} {2,8:0.00} ex VAT {3,8:0.00} inc VAT", line.Quantity, line.DESCRIPTION, line.ExVatPrice, line.IncVatPrice)
        Next
        Console.WriteLine("Subtotal {0,8:0.00}", order.GetOrderSubTotal(orderNo))
        Console.WriteLine("VAT      {0,8:0.00}", order.GetOrderVAT(orderNo))
        Console.WriteLine("Total    {0,8:0.00}", order.GetOrderTotal(orderNo))
        Return 0
    End Function

End Module

''' <summary>
''' Integration tests for VAT rates, the default rate and the shop figures, run against the shared
''' test database. Rates are looked up by id and by code and edited through a rates DataTable. The
''' default rate is switched and then restored, since items added without a tax code take the
''' default. The figures tests read baselines first, then add an order or clocked hours and check
''' only the change inside each date range.
''' </summary>
Public Class TaxAndFiguresTests
    Inherits TestDatabase

    <Fact>
    Public Sub TaxRatesAreReadByIdAndCode()
        Dim tax As New Tax
        Dim standard = tax.GetTaxIdByTaxCode("S")
        Assert.Equal(17.5D, tax.GetTaxRateByCode("S"))
        ' An unknown code gives a rate of 0 rather than an error.
        Assert.Equal(0D, tax.GetTaxRateByCode("no such code"))
        Assert.Equal(17.5D, tax.GetTaxRateById(standard))
        Assert.Equal(17.5D, tax.GetTaxRate(standard))
        Assert.Equal("S", tax.GetTaxCode(standard))
        Dim codes As New List(Of String)
        Dim reader = tax.GetTaxDataReader()
        While reader.Read()
            codes.Add(reader("TaxCode"))
        End While
        Assert.Contains("Z", codes)
        Dim rates As New Tax.TaxRatesDataTable
        tax.GetVATRatesTable(rates)
        ' The rates table holds one row for each code the reader listed.
        Assert.Equal(codes.Count, rates.Count)
        Dim formatted As New Tax.GetVatRatesFormattedDataTable
        tax.GetVatRateFormattedTable(formatted)
        ' The formatted text is the code, description and rate in brackets: S, Standard and 17.5
        ' give 'S - Standard (17.5%)'.
        Assert.Single(formatted.Select("FormattedDescription = 'S - Standard (17.5%)'"))
    End Sub

    <Fact>
    Public Sub OneDefaultRateAtATime()
        Dim tax As New Tax
        Dim standard = tax.GetTaxIdByTaxCode("S")
        Dim zero = tax.GetTaxIdByTaxCode("Z")
        tax.SetDefaultVATRate(zero)
        ' The Finally block puts the standard rate back even if an assertion fails, so later tests
        ' that add items are not left on the zero rate.
        Try
            Assert.Equal(zero, tax.GetDefaultTaxId())
            Assert.Equal("Z", tax.GetDefaultTaxCode())
            Assert.Equal(0, tax.GetDefaultTaxRate())
        Finally
            tax.SetDefaultVATRate(standard)
        End Try
        Assert.Equal("S", tax.GetDefaultTaxCode())
    End Sub

    <Fact>
    Public Sub RatesAreEditedAndARateInUseIsTold()
        Dim tax As New Tax
        Dim rates As New Tax.TaxRatesDataTable
        tax.GetVATRatesTable(rates)
        rates.AddTaxRatesRow("R", 5, "Reduced")
        tax.UpdateTaxRatesDataTable(rates)
        Dim reduced = tax.GetTaxIdByTaxCode("R")
        Assert.Equal(5D, tax.GetTaxRate(reduced))
        Assert.False(tax.IsTaxRateBeingUsed(reduced))

        Dim sku = StockTests.NewItem("Child seat", StockTests.NextEan(), 30D, 40, taxCode:="R")
        Assert.True(tax.IsTaxRateBeingUsed(reduced))
        tax.UpdateProductListToUseDefaultVATCode()
        Assert.False(tax.IsTaxRateBeingUsed(reduced))
        Assert.Equal(tax.GetDefaultTaxId(), New Stock().GetItemBySku(sku).ITEMS(0).TaxId)

        ' The table is reloaded so the edit and the delete act on the row as stored in the
        ' database.
        rates = New Tax.TaxRatesDataTable
        tax.GetVATRatesTable(rates)
        Dim row = rates.Select("TaxCode = 'R'")(0)
        row("TaxDescription") = "Reduced rate"
        tax.UpdateTaxRatesDataTable(rates)
        Dim formatted As New Tax.GetVatRatesFormattedDataTable
        tax.GetVatRateFormattedTable(formatted)
        ' A whole-number rate shows without decimals: 5 gives '(5%)'.
        Assert.Single(formatted.Select("FormattedDescription = 'R - Reduced rate (5%)'"))
        row.Delete()
        tax.UpdateTaxRatesDataTable(rates)
        ' Once the rate is deleted, its code resolves to id 0.
        Assert.Equal(0, tax.GetTaxIdByTaxCode("R"))
    End Sub

    <Fact>
    Public Sub FiguresCountOnlyTheOrdersInsideTheRange()
        Dim general As New General
        Dim today = Date.Today, tomorrow = Date.Today.AddDays(1)
        Dim lastYearStart = Date.Today.AddYears(-1), lastYearEnd = Date.Today.AddYears(-1).AddDays(1)
        ' Baselines are read first because orders from other tests stay in the database.
        Dim turnover = general.GetTurnover(today, tomorrow)
        Dim completed = general.GetCompletedJobs(today, tomorrow)
        Dim oldTurnover = general.GetTurnover(lastYearStart, lastYearEnd)
        Dim oldCompleted = general.GetCompletedJobs(lastYearStart, lastYearEnd)

        Dim order As New Order
        Dim orderNo = order.RaiseOrder(dsUsers.GetAdminUserId())
        order.AddItemToOrder(StockTests.NewItem("Helmet", StockTests.NextEan(), 30D, 40), orderNo)
        Call New Order().ClosePosOrder(orderNo)

        ' The helmet sells for 30 / (1 − 0.40) = 50 ex VAT, so today's turnover rises by exactly
        ' 50.
        Assert.Equal(turnover + 50D, general.GetTurnover(today, tomorrow))
        Assert.Equal(completed + 1, general.GetCompletedJobs(today, tomorrow))
        Assert.Equal(oldTurnover, general.GetTurnover(lastYearStart, lastYearEnd))
        Assert.Equal(oldCompleted, general.GetCompletedJobs(lastYearStart, lastYearEnd))

        Dim problems = general.GetProblemOrderCount()
        ' The Problem status id is looked up by name in the order-status table.
        Dim problem = CInt(dsOrderStatus.GetOrderStatus().Select("OrderStatus = 'Problem'")(0)("StatusId"))
        order.UpdateOrderStatus(orderNo, problem)
        Assert.Equal(problems + 1, general.GetProblemOrderCount())
    End Sub

    <Fact>
    Public Sub HoursBookedSumTheClosedClockOnsInsideTheRange()
        Dim start = New Date(2001, 3, 1), finish = New Date(2001, 3, 2)
        Dim admin = dsUsers.GetAdminUserId()
        BookHours(1, admin, start.AddHours(9), start.AddHours(10.5))
        BookHours(1, admin, start.AddHours(14), start.AddHours(14.5))
        BookHours(1, admin, start.AddHours(15), Nothing)
        BookHours(1, admin, finish.AddHours(9), finish.AddHours(12))
        ' Only closed clock-ons on the start day count: 1.5 hours plus 0.5 hours make 2. The open
        ' clock-on adds nothing, and the booking on the finish day falls outside the range.
        Assert.Equal(2D, New General().GetHoursBooked(start, finish))
    End Sub
End Class

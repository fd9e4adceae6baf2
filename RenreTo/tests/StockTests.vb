''' <summary>
''' Integration tests for the stock component, run against the shared test database. NewItem stores
''' an item row the way the stock editor does, then reads its SKU back by EAN. NextEan hands out
''' EANs that keep clear of the fixed ones used here. Rows build up across tests, so counts are
''' taken before an action and compared after it. Read drains one column of a data reader into a
''' list and closes the reader.
''' </summary>
Public Class StockTests
    Inherits TestDatabase

    ''' <summary>
    ''' Shared by every test class for the whole run; the first NextEan call returns 7000001, well
    ''' apart from the fixed 501000x EANs below.
    ''' </summary>
    Private Shared lastEan As Integer = 7000000

    Friend Shared Function NextEan() As String
        lastEan += 1
        Return CStr(lastEan)
    End Function

    ''' <summary>Creates a stock item through dsItem, as the stock editor does, and returns its SKU.</summary>
    Friend Shared Function NewItem(description As String, ean As String, cost As Decimal, retailMargin As Double, Optional typeId As Integer = 0, Optional vendorId As Integer = 0, Optional taxCode As String = Nothing) As Integer
        Dim ds As New dsItem
        Dim row = ds.ITEMS.NewITEMSRow()
        ' The stock code is the EAN without its first three characters, e.g. 5010001 gives 0001;
        ' an EAN shorter than three characters makes Substring throw.
        row.StockCode = ean.Substring(3)
        row.DESCRIPTION = description
        row.TYPE_ID = typeId
        row.MAUN_ID = 0
        row.MANU_STOCK_CODE = "M-" & ean
        row.COST_PRICE = cost
        row.VendorId = vendorId
        row.COMMENTS = ""
        row.STOCK_LEVEL = 10
        row.DISCONTINUED = False
        row.MIN_STOCK_LEVEL = 1
        row.WEB_INFO = False
        row.SUB_TYPE_ID = 0
        row.PRICE_CHANGE_DATE = New Date(2026, 1, 5)
        row.VENDOR_STOCK_CODE = "V-" & ean
        row.EAN_CODE = ean
        row.WEB_INFO_PIC_CHANGED = False
        row.ORDER_AMOUNT = 5
        row.ReorderWhenLow = False
        row.Retail_Margin = retailMargin
        row.Trade_Margin = 25
        ' With no tax code the item takes whatever rate is the default at that moment, which is
        ' why the default-rate test restores it; a given code is first turned into its tax id.
        row.TaxId = If(taxCode Is Nothing, New Tax().GetDefaultTaxId(), New Tax().GetTaxIdByTaxCode(taxCode))
        dsItem.InsertItems(row)
        ' InsertItems hands back no key, so the SKU is looked up by the EAN just stored; callers
        ' therefore pass an EAN that no other item carries.
        Return CInt(New Stock().GetSKUFromEAN(ean))
    End Function

    Private Shared Function Read(reader As SqlClient.SqlDataReader, column As String) As List(Of Object)
        Dim values As New List(Of Object)
        While reader.Read()
            values.Add(reader(column))
        End While
        ' Closing here frees the connection for the next query in the same test; the later brief
        ' search relies on that.
        reader.Close()
        Return values
    End Function

    <Fact>
    Public Sub ItemIsInsertedFoundAndUpdated()
        Dim stock As New Stock
        ' Compared with a count taken first, since earlier tests leave their items in the
        ' database.
        Dim before = stock.GetItemCount()
        Dim sku = NewItem("Chain 11 speed", "5010001", 60D, 40)
        Assert.Equal(before + 1, stock.GetItemCount())
        Assert.True(stock.ItemExists(CStr(sku)))
        Assert.False(stock.ItemExists("987654"))

        Dim ds = stock.GetItemBySku(sku)
        Assert.Equal("Chain 11 speed", ds.ITEMS(0).DESCRIPTION)
        ds.ITEMS(0).DESCRIPTION = "Chain 11 speed, silver"
        dsItem.UpdateItems(ds.ITEMS(0))
        Dim again As New dsItem
        ' The second read fills a fresh dataset, so the new description shows the update reached
        ' the database.
        stock.GetItemBySku(sku, again)
        Assert.Equal("Chain 11 speed, silver", again.ITEMS(0).DESCRIPTION)

        again.ITEMS(0).COMMENTS = "from the stock component"
        stock.UpdateStockItem(again)
        Assert.Equal("from the stock component", stock.GetItemBySku(sku).ITEMS(0).COMMENTS)

        Assert.Equal(60D, stock.GetStockBuyPrice(sku))
        ' The asserted 100 fits cost / (1 − margin/100): 60 / 0.6 = 100, whereas a 40% markup on
        ' cost would give 84.
        Assert.Equal(100D, stock.GetStockSellPrice(sku))
        ' UpdateItemPrice changes the cost (buy) price, as the next assertion reads back.
        stock.UpdateItemPrice(sku, 30D)
        Assert.Equal(30D, stock.GetStockBuyPrice(sku))
        Assert.False(stock.GetStockDiscontinued(sku))

        Dim edit As New dsStockEdit
        dsStockEdit.GetStockItemsByStockId(edit)
        Assert.Single(edit.ITEMS.Select("StockId = " & sku))
        ' The keyword occurs only in the description saved above, so finding the item shows the
        ' search sees that change.
        Dim brief = stock.GetBriefDataset("silver")
        Assert.Equal(sku, brief.GetProductBrief1(0).StockId)
    End Sub

    <Fact>
    Public Sub StockDifferenceIsAppliedToTheLevel()
        Dim stock As New Stock
        Dim sku = NewItem("Brake pads", "5010002", 4D, 50)
        stock.SetStockLevel(sku, 5)
        ' The difference is added to the stored level: 5 − 2 = 3, then 3 + 4 = 7.
        stock.UpdateStockDifference(sku, -2)
        Assert.Equal(3, stock.GetStockLevel(sku))
        stock.UpdateStockDifference(sku, 4)
        Assert.Equal(7, stock.GetStockLevel(sku))
    End Sub

    <Fact>
    Public Sub PricesExVatComeFromCostAndMarginAndUnknownSkuThrows()
        Dim stock As New Stock
        Dim sku = NewItem("Saddle", "5010003", 60D, 40)
        Assert.Equal(100D, stock.GetRetailPriceExVAT(sku))
        ' NewItem fixes the trade margin at 25, so 60 / (1 − 0.25) = 80.
        Assert.Equal(80D, stock.GetTradePriceExVAT(sku))
        ' No item has this SKU; any exception type satisfies the assertion.
        Assert.ThrowsAny(Of Exception)(Function() stock.GetRetailPriceExVAT(876543))
    End Sub

    <Fact>
    Public Sub EanWithNoItemGivesNothing()
        Assert.Null(New Stock().GetSKUFromEAN("0000000000000"))
    End Sub

    <Fact>
    Public Sub ItemTypesAndSubTypesAreAddedRenamedAndDeleted()
        Dim stock As New Stock
        Dim typesBefore = stock.GetItemTypeCount()
        stock.InsertItemType("Wheels")
        Dim types As New dsItemTypes
        stock.GetItemTypes(types)
        ' InsertItemType does not return the new id, so it is found by name in the filled table.
        Dim typeId = CInt(types.Tables("SelectItemTypes").Select("TYPE = 'Wheels'")(0)("TYPE_ID"))
        Assert.Equal(typesBefore + 1, stock.GetItemTypeCount())
        Assert.Contains("Wheels", Read(stock.GetItemsTypes(), "TYPE"))
        stock.SetItemTypesRename(typeId, "Wheelsets")
        Assert.Equal("Wheelsets", stock.GetTypeByTypeId(typeId))

        Dim subBefore = stock.GetProductSubcategoryCount()
        stock.InsertSubItemType("Road", typeId)
        stock.InsertSubItemType("Mountain", typeId)
        Dim subs As New dsGetSubItemsByParentType
        stock.GetItemSubTypes(subs, typeId)
        ' The type was created in this test, so its only subtypes are the two just added.
        Assert.Equal(2, subs.SUB_ITEM_TYPES.Count)
        Dim roadId = CInt(subs.SUB_ITEM_TYPES.Select("SUB_TYPE = 'Road'")(0)("ID"))
        stock.SetSubItemTypesRename(roadId, "Road disc")
        Assert.Equal("Road disc", stock.GetSubTypeBySubTypeId(roadId))
        stock.DeleteSubItemType(roadId)
        Assert.Equal({"Mountain"}, Read(stock.GetSubItemTypes(typeId), "SUB_TYPE").ToArray())
        ' Two added and one deleted leave the overall subcategory count one higher.
        Assert.Equal(subBefore + 1, stock.GetProductSubcategoryCount())

        stock.DeleteItemType(typeId)
        Assert.Equal(typesBefore, stock.GetItemTypeCount())
        ' Both counts fall back to their baselines, so deleting the type also removed its
        ' remaining Mountain subtype.
        Assert.Equal(subBefore, stock.GetProductSubcategoryCount())
    End Sub

    <Fact>
    Public Sub StockListsByTypeAndKeywordAndLookups()
        Dim stock As New Stock
        stock.InsertItemType("Tyres")
        Dim types As New dsItemTypes
        stock.GetItemTypes(types)
        Dim typeId = CInt(types.Tables("SelectItemTypes").Select("TYPE = 'Tyres'")(0)("TYPE_ID"))
        Dim sku = NewItem("Tyre 700x25", "5010004", 20D, 50, typeId)
        Dim old = NewItem("Tyre 700x23", "5010005", 10D, 50, typeId)
        Dim ds = stock.GetItemBySku(old)
        ds.ITEMS(0).DISCONTINUED = True
        dsItem.UpdateItems(ds.ITEMS(0))

        ' The last argument decides whether discontinued items are listed: with "0" only the
        ' current tyre comes back, with "1" both; the STOCK_CODE column carries the SKU.
        Assert.Equal({CObj(sku)}, Read(stock.GetStockItemsByType(CStr(typeId), "", "0"), "STOCK_CODE").ToArray())
        Assert.Equal(2, Read(stock.GetStockItemsByType(CStr(typeId), "", "1"), "STOCK_CODE").Count)
        Dim prices = Read(stock.GetStockItemsByKeyword("700x25", "", "", "0"), "RetailPrice")
        Assert.Single(prices)
        ' A retail price of 40 fits cost 20 at a 50 margin: 20 / (1 − 0.5) = 40.
        Assert.Equal(40D, CDec(prices(0)))
        Assert.Empty(Read(stock.GetStockItemsByKeyword("no such tyre", "", "", "1"), "STOCK_CODE"))
        ' Closing a list's reader closes the connection, so a brief search can follow.
        Assert.Single(stock.GetBriefDataset("700x25").GetProductBrief1)

        Dim manufacturersBefore = stock.GetManufacturerCount()
        Dim man As New dsManufacturers
        man.MANUFACTURER_LOOKUP.AddMANUFACTURER_LOOKUPRow("Vittoria")
        Call New Manufacturers().UpdateManufacturers(man)
        Assert.Equal(manufacturersBefore + 1, stock.GetManufacturerCount())
        Dim manufacturers As New dsGetManufacturers
        stock.GetManufacturers(manufacturers)
        Assert.Single(manufacturers.Tables("SelectManufacturers").Select("MANUFACTURER_NAME = 'Vittoria'"))

        Dim suppliersBefore = stock.GetSupplierCount()
        Dim sup As New dsSuppliers
        ' Only the vendor name and a False flag are set; every other column is left Nothing.
        sup.VENDORS.AddVENDORSRow("Tyre Trade", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing)
        Call New Suppliers().UpdateSuppliers(sup)
        Assert.Equal(suppliersBefore + 1, stock.GetSupplierCount())
        Dim vendors As New dsVendorsLookup
        stock.GetVendorsLookup(vendors)
        Assert.Single(vendors.Tables("GetVebdorsLookup").Select("VENDOR_NAME = 'Tyre Trade'"))
    End Sub

    <Fact>
    Public Sub PriceCheckerUpdatesTheCostPricesOfAVendor()
        Dim sup As New dsSuppliers
        sup.VENDORS.AddVENDORSRow("Price Source", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing)
        Call New Suppliers().UpdateSuppliers(sup)
        ' Saving writes the new database key back into the dataset row, and that key links the
        ' item to this vendor.
        Dim vendorId = sup.VENDORS(0).VENDOR_ID
        Dim sku = NewItem("Bottle cage", "5010006", 5D, 50, 0, vendorId)

        Dim checker As New PriceChecker
        Dim ds As New dsPriceChecker
        checker.GetPriceCheckDataset(CStr(vendorId), ds)
        ' The vendor is new, so the item added here is the only one it supplies.
        Assert.Equal(1, ds.ITEMS.Count)
        ds.ITEMS(0).COST_PRICE = 6.5D
        checker.UpdatePrices(ds)
        ' A fresh Stock reads the saved cost, showing UpdatePrices wrote it to the database.
        Assert.Equal(6.5D, New Stock().GetStockBuyPrice(sku))
    End Sub
End Class

''' <summary>
''' Integration tests for the supplier and manufacturer components. Rows are added through typed
''' datasets and saved, read back by key or search, then edited and deleted. Each save writes the
''' database key back into the dataset row, and later steps use that key to find, edit and delete
''' the same row.
''' </summary>
Public Class SuppliersManufacturersTests
    Inherits TestDatabase

    <Fact>
    Public Sub SuppliersAreAddedFoundChangedAndDeleted()
        Dim suppliers As New Suppliers
        Dim ds As New dsSuppliers
        ds.VENDORS.AddVENDORSRow("Acme Parts", "1 High St", Nothing, Nothing, "Canterbury", "Kent", "CT1 1AA", "UK", "01227", Nothing, "Jo Smith", Nothing, Nothing, "jo@acme.example", Nothing, "AC01", True, "Net 30")
        suppliers.UpdateSuppliers(ds)
        ' The key is filled in by the save, so it is positive only once the insert has reached the
        ' database.
        Dim id = ds.VENDORS(0).VENDOR_ID
        Assert.True(id > 0)
        ' Given only an id, GetSupplierByNo returns the vendor name; given a dataset as well, it
        ' fills that dataset instead.
        Assert.Equal("Acme Parts", suppliers.GetSupplierByNo(id))

        Dim found As New dsSuppliers
        suppliers.GetSuppliersBySearchString(found, "Acme")
        found.VENDORS.FindByVENDOR_ID(id).TOWN = "Dover"
        ' The found row already exists, so this save updates it rather than adding another vendor.
        suppliers.UpdateSuppliers(found)
        Dim one As New dsSuppliers
        suppliers.GetSupplierByNo(one, id)
        Assert.Equal("Dover", one.Tables("VENDORS").Rows(0)("TOWN"))

        Dim none As New dsSuppliers
        suppliers.GetSuppliersBySearchString(none, "no such supplier")
        Assert.Empty(none.VENDORS)
        Dim listed As New dsSuppliers
        suppliers.GetSuppliers(listed)
        Assert.Single(listed.VENDORS.Select("VENDOR_ID = " & id))

        Dim adapter As New dsSuppliersTableAdapters.VENDORSTableAdapter
        ' The table adapter gets its own connection, built from the same connection string, before
        ' it is used.
        OrdersTests.Connect(adapter, New SqlClient.SqlConnection(Globals.GetConnString()))
        Assert.Single(adapter.GetDataBy("Acme").Select("VENDOR_ID = " & id))
        Dim vendors = adapter.GetDataBy("Acme")
        vendors.FindByVENDOR_ID(id).TOWN = "Royal Tunbridge Wells"
        ' The adapter writes back only the rows changed in this table.
        adapter.Update(vendors)
        Assert.Equal("Royal Tunbridge Wells", adapter.GetDataBy("Acme").FindByVENDOR_ID(id).TOWN)
        suppliers.DeleteSuppliers(id)
        Dim all As New dsSuppliers
        Call New Suppliers().GetSuppliers(all)
        Assert.Empty(all.VENDORS.Select("VENDOR_ID = " & id))
        ' After deletion the name lookup returns Nothing rather than throwing.
        Assert.Null(New Suppliers().GetSupplierByNo(id))
    End Sub

    <Fact>
    Public Sub ManufacturersAreAddedRenamedAndDeleted()
        Dim manufacturers As New Manufacturers
        Dim ds As New dsManufacturers
        ds.MANUFACTURER_LOOKUP.AddMANUFACTURER_LOOKUPRow("Shimano")
        manufacturers.UpdateManufacturers(ds)
        Dim id = ds.MANUFACTURER_LOOKUP(0).MAUN_ID
        Assert.Equal("Shimano", manufacturers.GetManufacturerName(id))

        ' Another screen saves one meanwhile; then two new ones go in one save.
        Dim other As New dsManufacturers
        other.MANUFACTURER_LOOKUP.AddMANUFACTURER_LOOKUPRow("SRAM")
        Call New Manufacturers().UpdateManufacturers(other)
        ds.MANUFACTURER_LOOKUP.AddMANUFACTURER_LOOKUPRow("Brooks")
        ds.MANUFACTURER_LOOKUP.AddMANUFACTURER_LOOKUPRow("Fizik")
        manufacturers.UpdateManufacturers(ds)
        ' Another save inserted a row in between. Each new row must still come back with its own
        ' key, so both names read back correctly.
        Assert.Equal("Brooks", manufacturers.GetManufacturerName(ds.MANUFACTURER_LOOKUP(1).MAUN_ID))
        Assert.Equal("Fizik", manufacturers.GetManufacturerName(ds.MANUFACTURER_LOOKUP(2).MAUN_ID))

        Dim loaded As New dsManufacturers
        manufacturers.FillManufacturers(loaded)
        loaded.MANUFACTURER_LOOKUP.FindByMAUN_ID(id).MANUFACTURER_NAME = "Campagnolo"
        manufacturers.UpdateManufacturers(loaded)
        Assert.Equal("Campagnolo", manufacturers.GetManufacturerName(id))

        ' Deleting the row in the loaded dataset and saving removes it from the database, after
        ' which the name lookup gives Nothing.
        loaded.MANUFACTURER_LOOKUP.FindByMAUN_ID(id).Delete()
        manufacturers.UpdateManufacturers(loaded)
        Assert.Null(manufacturers.GetManufacturerName(id))
    End Sub
End Class

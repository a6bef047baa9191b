Imports System.Data

''' <summary>
''' The quick menu editor's data service, which the sale screen's slots read, against the
''' migrated database on the SQL Server stand-in.
''' </summary>
<Collection("jobs")>
Public Class QuickMenuDataServiceTests

    ''' <summary>
    ''' The quick menu: products found by the editor's search are put on two slots, the sale
    ''' screen's slots show the product's current price, a cleared slot is empty; a slot outside
    ''' 1-80 and a product without a barcode are refused.
    ''' </summary>
    <Fact>
    Public Sub QuickMenu_SlotsShowAssignedProducts_BadSlotAndBarcodeRefused()
        Dim cs = JobsDatabase.Prepare()
        Dim tag = DateTime.UtcNow.Ticks.ToString().Substring(8)
        JobsDatabase.Scalar("INSERT INTO dbo.mehsul (mehsul, barkod, sqiymet, aktiv) VALUES (N'Çörək ' + @p0, N'480' + @p0, 0.80, 1)", tag)
        JobsDatabase.Scalar("INSERT INTO dbo.mehsul (mehsul, barkod, sqiymet, aktiv) VALUES (N'Ayran ' + @p0, N'481' + @p0, 1.20, 1)", tag)
        Dim service As New Global.SelviRo.Shared.QuickMenu.QuickMenuDataService(cs)
        Dim found = service.SearchProducts(tag)
        Assert.Equal({"Ayran " & tag, "Çörək " & tag}, found.Select(Function(p) p.ProductName).OrderBy(Function(n) n, StringComparer.Ordinal).ToArray())
        Dim bread = found.Single(Function(p) p.ProductName.StartsWith("Çörək"))
        service.AssignProduct(5, bread)
        service.AssignProduct(6, found.Single(Function(p) p.ProductName.StartsWith("Ayran")))
        JobsDatabase.Scalar("UPDATE dbo.mehsul SET sqiymet = 0.90 WHERE barkod = N'480' + @p0", tag)

        Dim slots = service.LoadSlots()
        Assert.Equal(80, slots.Count)
        Assert.Equal("Çörək " & tag, slots(4).ProductName)
        Assert.Equal(0.9D, slots(4).Price)
        Assert.Equal("481" & tag, slots(5).Barcode)

        service.ClearSlot(6)
        Assert.False(service.LoadSlots()(5).ProductName.StartsWith("Ayran"))
        Assert.Throws(Of ArgumentOutOfRangeException)(Sub() service.AssignProduct(81, bread))
        bread.Barcode = ""
        Assert.Throws(Of InvalidOperationException)(Sub() service.AssignProduct(7, bread))
    End Sub
End Class

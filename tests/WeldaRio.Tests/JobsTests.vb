Imports System.Data

''' <summary>
''' Jobs 003-2 to 003-9 from behind the login (which cannot complete under Mono): each test calls
''' the class the logged-in screen calls, against the migrated database on the SQL Server stand-in.
''' </summary>
<Collection("jobs")>
Public Class JobsTests

    ''' <summary>
    ''' 003-2: a sale's basket of two products priced by the active campaign (SatisKampaniyaService,
    ''' p_SatisKampaniya_SebetiHesabla): 10 % off the campaign's product only; a basket with a line
    ''' number twice is refused; and the receipt number is the next one from dbo.Ayar.
    ''' </summary>
    <Fact>
    Public Sub Sale_CampaignPricesItsProductOnly_ReceiptNumberIsNext()
        Dim cs = JobsDatabase.Prepare()
        Dim tag = DateTime.UtcNow.Ticks.ToString().Substring(8)
        Dim onOffer = CInt(JobsDatabase.Scalar("INSERT INTO dbo.mehsul (mehsul, barkod, sqiymet, aktiv) OUTPUT INSERTED.id VALUES (N'Çay 100q', @p0, 10, 1)", "470" & tag))
        Dim other = CInt(JobsDatabase.Scalar("INSERT INTO dbo.mehsul (mehsul, barkod, sqiymet, aktiv) OUTPUT INSERTED.id VALUES (N'Şəkər 1kq', @p0, 5, 1)", "471" & tag))
        Dim campaign = CInt(JobsDatabase.Scalar("INSERT INTO dbo.SatisKampaniyasi (Ad, Veziyyet, HedefNovu, EndirimNovu, EndirimDeyeri, BaslamaVaxti, BitmeVaxti) OUTPUT INSERTED.Id VALUES (@p0, 1, 2, 1, 10, @p1, @p2)",
                                                "Çay həftəsi " & tag, Date.Today.AddDays(-1), Date.Today.AddYears(5)))
        JobsDatabase.Scalar("INSERT INTO dbo.SatisKampaniyaMehsul (KampaniyaId, MehsulId) VALUES (@p0, @p1)", campaign, onOffer)
        Dim service As New WeldaRio.SatisKampaniyaService()
        Dim basket = New List(Of WeldaRio.SatisKampaniyaSebetSetri) From {
            New WeldaRio.SatisKampaniyaSebetSetri With {.SetirNo = 1, .MehsulId = onOffer, .MehsulAdi = "Çay 100q", .Miqdar = 2, .VahidQiymet = 10},
            New WeldaRio.SatisKampaniyaSebetSetri With {.SetirNo = 2, .MehsulId = other, .MehsulAdi = "Şəkər 1kq", .Miqdar = 1, .VahidQiymet = 5}}

        Dim priced = service.HesablaAsync(cs, basket).GetAwaiter().GetResult()

        Dim tea = priced.Setirler.Single(Function(l) l.SetirNo = 1)
        Assert.Equal(campaign, tea.KampaniyaId)
        Assert.Equal(9D, tea.KampaniyaliVahidQiymet)
        Assert.Equal(2D, tea.EndirimMeblegi)
        Assert.Equal(18D, tea.NetSetirMeblegi)
        Assert.Null(priced.Setirler.Single(Function(l) l.SetirNo = 2).KampaniyaId)
        Assert.Equal(2D, priced.KampaniyaEndirimi)

        basket(1).SetirNo = 1
        Assert.Throws(Of InvalidOperationException)(Sub() service.HesablaAsync(cs, basket).GetAwaiter().GetResult())

        ' The receipt number the sale reserves on save (perakendesatis.ReserveNextPerakendeQebzNo).
        Dim before = CDec(JobsDatabase.Scalar("SELECT TOP (1) ISNULL(perakendeqebzno, 0) FROM dbo.Ayar ORDER BY id"))
        Dim reserve = GetType(WeldaRio.perakendesatis).GetMethod("ReserveNextPerakendeQebzNo", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Dim screen = Runtime.Serialization.FormatterServices.GetUninitializedObject(GetType(WeldaRio.perakendesatis))
        Assert.Equal(before + 1, CDec(reserve.Invoke(screen, Nothing)))
        Assert.Equal(before + 2, CDec(reserve.Invoke(screen, Nothing)))
    End Sub

    ''' <summary>
    ''' 003-3 (bonus card): a new card from the sale screen's card search (kartaxtar → yenikart): a
    ''' card without a bonus percent is refused, one with it is saved to Kartlar, and its number can't
    ''' be given to a second customer.
    ''' </summary>
    <Fact>
    Public Sub BonusCard_NewCardSaved_NoPercentAndTakenNumberRefused()
        JobsDatabase.Prepare()
        Dim number = "BK" & DateTime.UtcNow.Ticks.ToString().Substring(8)
        WeldaRio.My.MyProject.Forms.kartaxtar.KartlarTableAdapter.Fill(WeldaRio.My.MyProject.Forms.kartaxtar.Setbonuskartlar.Kartlar)
        Using form = NewCardForm()
            form.AdsoyadTextEdit.EditValue = "Aysel Məmmədova"
            form.KartnoTextEdit.EditValue = number
            form.FaizSpinEdit.EditValue = 0D
            form.ValidateChildren()
            form.Button1.PerformClick()
            Assert.Equal("Bonus Faizi Əlavə Olunmuyub", form.LabelControl1.Text)

            form.FaizSpinEdit.EditValue = 5D
            form.ValidateChildren()
            form.Button1.PerformClick()
        End Using
        Assert.Equal(5D, CDec(JobsDatabase.Scalar("SELECT faiz FROM dbo.Kartlar WHERE kartno = @p0 AND adsoyad = N'Aysel Məmmədova'", number)))

        WeldaRio.My.MyProject.Forms.kartaxtar.KartlarTableAdapter.Fill(WeldaRio.My.MyProject.Forms.kartaxtar.Setbonuskartlar.Kartlar)
        Using form = NewCardForm()
            form.AdsoyadTextEdit.EditValue = "Orxan Əliyev"
            form.KartnoTextEdit.EditValue = number
            form.FaizSpinEdit.EditValue = 3D
            form.ValidateChildren()
            form.Button1.PerformClick()
            Assert.Equal("Bu kart nömrəsi başqa müştəriyə verilib", form.LabelControl1.Text)
        End Using
        Assert.Equal(1, CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM dbo.Kartlar WHERE kartno = @p0", number)))
    End Sub

    ''' <summary>kartaxtar's "new card" button: today's date, a new row, then the form.</summary>
    Private Shared Function NewCardForm() As WeldaRio.yenikart
        Dim form As New WeldaRio.yenikart()
        form.Setbonuskartlar.Kartlar.qeydtariColumn.DefaultValue = Now.Date
        form.KartlarBindingSource.AddNew()
        form.Show()
        Windows.Forms.Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' 003-4 (quick menu): products found by the editor's search are put on two slots, the sale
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

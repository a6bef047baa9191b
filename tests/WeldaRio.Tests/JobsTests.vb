Imports System.Data

''' <summary>
''' Jobs 003-2 to 003-9 from behind the login (which cannot complete under Mono): each test calls
''' the class the logged-in screen calls, against the migrated database on the SQL Server stand-in.
''' </summary>
<Collection("jobs")>
Public Class JobsTests

    ''' <summary>
    ''' 003-9: the settings tab's central flags (PerakendeAyarControl.3) are saved to dbo.Ayar;
    ''' a flag another till changed meanwhile is kept, and a save without loaded settings is refused.
    ''' </summary>
    <Fact>
    Public Sub Settings_CentralFlagsSavedToAyar_OtherTillsChangeKept()
        Dim cs = JobsDatabase.Prepare()
        Dim repository As New WeldaRio.PerakendeCentralSettingsRepository(cs)
        Dim id = CInt(JobsDatabase.Scalar("SELECT TOP (1) id FROM dbo.Ayar ORDER BY id"))
        JobsDatabase.Scalar("UPDATE dbo.Ayar SET perakendetoplama = 0, ferqliodemeaktiv = 0 WHERE id = @p0", id)
        Dim original = repository.Load()
        Assert.False(original.CombineProducts)

        ' Another till turns split payment on; this one turns product combining on.
        JobsDatabase.Scalar("UPDATE dbo.Ayar SET ferqliodemeaktiv = 1 WHERE id = @p0", id)
        Dim saved = repository.Save(original, True, False)

        Assert.True(saved.CombineProducts)
        Assert.True(saved.DifferentPaymentEnabled)
        Assert.True(CBool(JobsDatabase.Scalar("SELECT perakendetoplama FROM dbo.Ayar WHERE id = @p0", id)))
        Assert.Throws(Of InvalidOperationException)(Function() repository.Save(Nothing, False, False))
    End Sub

    ''' <summary>
    ''' 003-7: the reports tab's discounted sales (DiscountedSalesReportService): of one retail
    ''' receipt's lines only the discounted one counts, a deleted line and another day's do not.
    ''' </summary>
    <Fact>
    Public Sub Reports_DiscountedSales_CountsOnlyDiscountedLinesOfTheDay()
        Dim cs = JobsDatabase.Prepare()
        Dim day = New Date(2031, 3, 15, 14, 30, 0)
        JobsDatabase.Scalar("DELETE FROM dbo.malhereket WHERE idqaime IN (SELECT id FROM dbo.Qaimeler WHERE saat >= @p0 AND saat < @p1)", day.Date, day.Date.AddDays(2))
        JobsDatabase.Scalar("DELETE FROM dbo.Qaimeler WHERE saat >= @p0 AND saat < @p1", day.Date, day.Date.AddDays(2))
        Dim qaime = CInt(JobsDatabase.Scalar("INSERT INTO dbo.Qaimeler (idqaimetip, idkassa, idistifadeci, qaimeno, saat) OUTPUT INSERTED.id VALUES (5, 1, 1, N'R-7001', @p0)", day))
        Dim other = CInt(JobsDatabase.Scalar("INSERT INTO dbo.Qaimeler (idqaimetip, idkassa, idistifadeci, qaimeno, saat) OUTPUT INSERTED.id VALUES (5, 1, 1, N'R-7002', @p0)", day.AddDays(1)))
        ' quantity, price, line total, deleted
        For Each line In {(qaime, 2D, 10D, 16D, 0), (qaime, 1D, 5D, 5D, 0), (qaime, 3D, 4D, 9D, 1), (other, 1D, 10D, 8D, 0)}
            JobsDatabase.Scalar("INSERT INTO dbo.malhereket (idqaime, idqaimetipi, idmal, mehsulad, miqdar, qiymet, setirtoplam, silinme, idistifadeci) VALUES (@p0, 5, 0, N'Çay', @p1, @p2, @p3, @p4, 1)",
                                line.Item1, line.Item2, line.Item3, line.Item4, line.Item5)
        Next

        Dim report = WeldaRio.DiscountedSalesReportService.Load(cs, day.Date, day.Date)

        Dim items = report.Tables(WeldaRio.DiscountedSalesReportService.ItemsTableName)
        Assert.Equal(1, items.Rows.Count)
        Assert.Equal("R-7001", items.Rows(0)("InvoiceNumber"))
        Assert.Equal(4D, CDec(items.Rows(0)("DiscountAmount")))
        Assert.Equal(20D, CDec(items.Rows(0)("DiscountPercent")))
        Assert.Equal("Kassa 1", items.Rows(0)("CashRegisterName"))
        Dim summary = report.Tables(WeldaRio.DiscountedSalesReportService.SummaryTableName).Rows(0)
        Assert.Equal(20D, CDec(summary("TotalGrossAmount")))
        Assert.Equal(16D, CDec(summary("TotalNetAmount")))
    End Sub

    ''' <summary>
    ''' 003-5: a new customer from the sale screen's customer list (yenicari): a nameless one is
    ''' refused with the form's message, a named one is saved to cariler with its phone.
    ''' </summary>
    <Fact>
    Public Sub Customer_NewCustomerSaved_NamelessRefused()
        JobsDatabase.Prepare()
        Dim name = "Müştəri " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Using form As New WeldaRio.yenicari()
            ' perakendecari's "new customer" button: defaults, a new row, then the form.
            form.DatamagazaDataSet.cariler.qeydtarixColumn.DefaultValue = DateTime.Now
            form.DatamagazaDataSet.cariler.idqrubColumn.DefaultValue = 1
            form.DatamagazaDataSet.cariler.satisqiymet2Column.DefaultValue = 1
            form.DatamagazaDataSet.cariler.ilkqaliqColumn.DefaultValue = 0
            form.CarilerBindingSource.AddNew()
            form.Show()
            Dim said = JobsDatabase.Answering(Sub() form.SimpleButton5.PerformClick())
            Assert.Equal({"Cari hesab adı qeyd olunmuyub"}, said)

            form.CariadTextEdit.EditValue = name
            form.Tel1TextEdit.EditValue = "0501234567"
            form.ValidateChildren() ' as the focus leaving the editors for the button would
            said = JobsDatabase.Answering(Sub() form.SimpleButton5.PerformClick())
            Assert.Empty(said)
            form.Close()
        End Using
        Assert.Equal("0501234567", JobsDatabase.Scalar("SELECT tel1 FROM dbo.cariler WHERE cariad = @p0", name))
    End Sub

    ''' <summary>
    ''' 003-4: the sale screen's price check (qiymetgormek) shows a scanned product's name, price and
    ''' stock (in 10, out 3); an unknown barcode clears the fields and says so.
    ''' </summary>
    <Fact>
    Public Sub PriceCheck_ShowsPriceAndStock_UnknownBarcodeSaysSo()
        JobsDatabase.Prepare()
        Dim barcode = "469" & DateTime.UtcNow.Ticks.ToString().Substring(8)
        Dim product = CInt(JobsDatabase.Scalar("INSERT INTO dbo.mehsul (mehsul, barkod, sqiymet, aktiv) OUTPUT INSERTED.id VALUES (N'Süd 1L', @p0, 2.40, 1)", barcode))
        JobsDatabase.Scalar("INSERT INTO dbo.malhereket (idmal, giren, cixan) VALUES (@p0, 10, 0)", product)
        JobsDatabase.Scalar("INSERT INTO dbo.malhereket (idmal, giren, cixan) VALUES (@p0, 0, 3)", product)
        WeldaRio.My.MySettings.Default.ses = False
        Using form As New WeldaRio.qiymetgormek()
            form.TextEdit1.Text = barcode
            form.axtaris()
            Assert.Equal("Süd 1L", form.TextEdit2.Text)
            Assert.Equal(2.4D, CDec(form.TextEdit3.Text))
            Assert.Equal(7D, CDec(form.TextEdit4.Text))

            form.TextEdit1.Text = barcode & "9"
            form.axtaris()
            Assert.Equal("Barkod tapılmadı", form.LabelControl4.Text)
            Assert.Equal("", form.TextEdit2.Text)
        End Using
    End Sub

    ''' <summary>The login's user (giris.istifadeciid), as the logged-in screens read it from giris's default instance.</summary>
    Private Shared Sub LoggedInAs(userId As String)
        If WeldaRio.My.MyProject.Forms.m_giris Is Nothing Then
            WeldaRio.My.MyProject.Forms.m_giris = CType(Runtime.Serialization.FormatterServices.GetUninitializedObject(GetType(WeldaRio.giris)), WeldaRio.giris)
        End If
        WeldaRio.My.MyProject.Forms.m_giris.istifadeciid = userId
    End Sub

    ''' <summary>
    ''' 003-5: cash in (medaxil, type 1009) and cash out (mexaric1, type 1010) for a customer, as
    ''' perakendecari opens them: a zero amount is refused, an amount is saved to hereketler with the
    ''' next number from dbo.Ayar.
    ''' </summary>
    <Fact>
    Public Sub Customer_CashInAndOut_SavedWithNextNumber_ZeroRefused()
        JobsDatabase.Prepare()
        LoggedInAs("1")
        Dim customer = CInt(JobsDatabase.Scalar("INSERT INTO dbo.cariler (cariad) OUTPUT INSERTED.id VALUES (N'Kassa müştərisi')"))
        Using cashIn As New WeldaRio.medaxil()
            cashIn.Setodemeler.hereketler.idcariColumn.DefaultValue = customer
            CashOperation(cashIn, AddressOf cashIn.yeni, cashIn.MedaxilSpinEdit, cashIn.QeydlerTextEdit, cashIn.Button3, customer, 1009, "medaxil", "medaxilno", 25D)
        End Using
        Using cashOut As New WeldaRio.mexaric1()
            cashOut.Setodemeler.hereketler.idcariColumn.DefaultValue = customer
            CashOperation(cashOut, AddressOf cashOut.yeni, cashOut.MexaricSpinEdit, cashOut.QeydlerTextEdit, cashOut.Button3, customer, 1010, "mexaric", "mexaricno", 7.5D)
        End Using
    End Sub

    Private Shared Sub CashOperation(form As Windows.Forms.Form, yeni As Action, amount As DevExpress.XtraEditors.BaseEdit, noteEdit As DevExpress.XtraEditors.BaseEdit,
                                     save As Windows.Forms.Button, customer As Integer, kind As Integer, column As String, counter As String, value As Decimal)
        Dim before = CDec(JobsDatabase.Scalar("SELECT TOP (1) ISNULL(" & counter & ", 0) FROM dbo.Ayar ORDER BY id"))
        Dim note = "kassa " & Guid.NewGuid().ToString("N").Substring(0, 8)
        yeni()
        form.Show()
        Windows.Forms.Application.DoEvents() ' the lookups show their rows' text
        amount.EditValue = 0D
        form.ValidateChildren()
        Assert.Equal({"Məbləğ 0 ola bilməz"}, JobsDatabase.Answering(Sub() save.PerformClick()))

        amount.EditValue = value
        noteEdit.EditValue = note
        form.ValidateChildren()
        Assert.Empty(JobsDatabase.Answering(Sub() save.PerformClick()))
        form.Close()
        Assert.Equal(value, CDec(JobsDatabase.Scalar("SELECT " & column & " FROM dbo.hereketler WHERE qeydler = @p0 AND idherekettip = @p1 AND idcari = @p2", note, kind, customer)))
        Assert.Equal(before + 1, CDec(JobsDatabase.Scalar("SELECT nomre FROM dbo.hereketler WHERE qeydler = @p0", note)))
        Assert.Equal(before + 1, CDec(JobsDatabase.Scalar("SELECT TOP (1) " & counter & " FROM dbo.Ayar ORDER BY id")))
    End Sub

    ''' <summary>
    ''' 003-6: the history of receipts (tarixce, all registers) lists the day's sale and return with
    ''' their customer, user and register, and not another day's receipt.
    ''' </summary>
    <Fact>
    Public Sub History_ListsTheDaysSaleAndReturn()
        JobsDatabase.Prepare()
        Dim day = New Date(2031, 4, 10)
        JobsDatabase.Scalar("DELETE FROM dbo.Qaimeler WHERE tarix1 >= @p0 AND tarix1 < @p1", day, day.AddDays(2))
        For Each receipt In {(5, "H-1", day), (6, "H-2", day.AddHours(15)), (5, "H-3", day.AddDays(1))}
            JobsDatabase.Scalar("INSERT INTO dbo.Qaimeler (idqaimetip, idcari, idistifadeci, idkassa, nomre, tarix1, saat, yekunmebleg) VALUES (@p0, 1, 1, 1, @p1, @p2, @p2, 12.5)",
                                receipt.Item1, receipt.Item2, receipt.Item3)
        Next
        Using form As New WeldaRio.tarixce()
            form.DateEdit1.EditValue = day
            form.DateEdit2.EditValue = day
            form.butunkasayukle()
            Dim listed = form.Settarixce.Qebzbasliq.Select(Function(r) r.nomre & " " & r.qaimetipi & " " & r.kassaad & " " & r.istifadeci).OrderBy(Function(s) s).ToList()
            Assert.Equal(2, listed.Count)
            Assert.StartsWith("H-1 ", listed(0))
            Assert.StartsWith("H-2 ", listed(1))
            Assert.EndsWith("Kassa 1 Admin", listed(0))
        End Using
    End Sub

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

    ''' <summary>
    ''' 003-7: the reports tab's sales report (reportsusercontrol, "Satış hesabatı" over
    ''' pQaime_satis_hesabat) for a day of a cash sale, a card sale and a cash return; a template
    ''' that is not in Raportlar\zet is reported.
    ''' </summary>
    <Fact>
    Public Sub Reports_SalesReportTotalsTheDay_MissingTemplateSaid()
        JobsDatabase.Prepare()
        Dim day = New Date(2031, 5, 20)
        JobsDatabase.Scalar("DELETE FROM dbo.Qaimeler WHERE saat >= @p0 AND saat < @p1", day, day.AddDays(1))
        ' type, amount, cash, card
        For Each receipt In {(5, 50D, 50D, 0D), (5, 30D, 0D, 30D), (6, 20D, 20D, 0D)}
            JobsDatabase.Scalar("INSERT INTO dbo.Qaimeler (idqaimetip, idcari, idistifadeci, idkassa, mebleg, yekunmebleg, nagdodeme, kreditodeme, bonusodeme, endirim, edvtoplam, saat) VALUES (@p0, 1, 1, 1, @p1, @p1, @p2, @p3, 0, 0, 0, @p4)",
                                receipt.Item1, receipt.Item2, receipt.Item3, receipt.Item4, day.AddHours(11))
        Next
        ' Mono's File.Exists reads "Raportlar\zet/<name>.frx" as a folder of that literal name: the
        ' templates are laid out there beside the ones the build copies.
        Using copy = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("/bin/sh", "-c ""mkdir -p 'Raportlar\zet' && cp Raportlar/zet/*.frx 'Raportlar\zet/'""") With {.UseShellExecute = False})
            copy.WaitForExit()
        End Using
        Using tab As New WeldaRio.reportsusercontrol()
            tab.DateEdit1.EditValue = day
            tab.DateEdit2.EditValue = day.AddHours(23).AddMinutes(59).AddSeconds(59)
            tab.ListBoxControl1.Items.Add("Satış hesabatı")
            tab.ListBoxControl1.Items.Add("Olmayan hesabat")
            tab.ListBoxControl1.SelectedIndex = 0
            Assert.Empty(JobsDatabase.Answering(AddressOf tab.reportsyukle))
            Dim totals = tab.DbsetReports.pQaime_satis_hesabat.Rows(0)
            Assert.Equal(80D, CDec(totals("Mebleg Toplam")))
            Assert.Equal(20D, CDec(totals("Iade YekunMeblag Toplam")))
            Assert.Equal(30D, CDec(totals("Net Nagd Toplam")))
            Assert.Equal(30D, CDec(totals("Net Kart Toplam")))
            Assert.Equal(60D, CDec(totals("Net YekunMebleg Toplam")))

            tab.ListBoxControl1.SelectedIndex = 1
            Dim said = JobsDatabase.Answering(AddressOf tab.reportsyukle)
            Assert.Single(said)
            Assert.StartsWith("Report faylı tapılmadı", said(0))
        End Using
    End Sub
End Class

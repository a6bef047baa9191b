Imports System.Data
Imports DorbeNia
Imports Newtonsoft.Json.Linq

''' <summary>
''' Jobs 007-09..14 through the classes the (locked) menus open, on the SQL Server stand-in.
''' </summary>
Public Class Jobs0914Tests
    Implements IClassFixture(Of Jobs0914Data)

    Public Sub New(data As Jobs0914Data)
    End Sub

    ' 007-09: Cəld Menü → "Qrupa görə qalan" (MehsulQrupQaliqWizardForm reads MagazaHesabatDataService).
    <Fact>
    Public Sub Group_stock_report_sums_a_groups_products_and_filters_by_balance()
        Dim group = Jobs0914Data.AddGroup(Jobs0914Data.Unique("Qalıq qrupu"))
        Jobs0914Data.AddProduct(Jobs0914Data.Unique("Un"), group, 5D, 8D)
        Jobs0914Data.AddProduct(Jobs0914Data.Unique("Şəkər"), group, 10D, 12D)
        Jobs0914Data.Scalar("UPDATE mehsul SET giren = 3 WHERE idqrub = @p0", group)

        Dim summary = MagazaHesabatDataService.QrupQaliqXulasesi(QaliqFilteri.Musbet).Rows.Cast(Of DataRow)().Single(Function(r) CInt(r("QrupId")) = group)
        Assert.Equal(2L, CLng(summary("MehsulSayi")))
        Assert.Equal(6D, CDec(summary("QalanMiqdar")))
        Assert.Equal(45D, CDec(summary("AlisDeyeri")))
        Assert.Equal(60D, CDec(summary("SatisDeyeri")))
        Assert.Equal(2, MagazaHesabatDataService.QrupQaliqMehsullari(group, QaliqFilteri.Hamisi).Rows.Count)
        Assert.Equal(0, MagazaHesabatDataService.QrupQaliqMehsullari(group, QaliqFilteri.Menfi).Rows.Count)
    End Sub

    ' 007-10: Məhsullar → Tərəziyə Göndər → Aclas / Rongto: both write the weighed products' files;
    ' without the loader's path nothing is written.
    <Fact>
    Public Sub Scale_exports_write_the_weighed_products_for_Aclas_and_Rongto()
        Dim names = {Jobs0914Data.Unique("Pendir"), Jobs0914Data.Unique("Kolbasa")}
        Dim group = Jobs0914Data.AddGroup(Jobs0914Data.Unique("Çəki"))
        For Each productName In names
            Dim id = Jobs0914Data.AddProduct(productName, group, 4D, 9.5D)
            Jobs0914Data.Scalar("UPDATE mehsul SET idolcu = 1, plu = 90000 + (@p0 % 9000) WHERE id = @p0", id)
        Next
        Directory.CreateDirectory("Terezi")
        File.Delete("Terezi\mallaraclass.plu")

        Using aclas As New tereziaclas()
            aclas.Show()
            aclas.ButtonEdit1.Text = ""
            aclas.SimpleButton1.PerformClick()
            Assert.False(File.Exists("Terezi\mallaraclass.plu"))
            aclas.ButtonEdit1.Text = "/bin/true"
            aclas.SimpleButton1.PerformClick()
        End Using
        Dim plu = File.ReadAllText("Terezi\mallaraclass.plu")
        Assert.All(names, Sub(n) Assert.Contains(n, plu))

        Using rongto As New rongtoterezi()
            rongto.Show()
            rongto.ButtonEdit1.Text = "/bin/true"
            rongto.SimpleButton1.PerformClick()
        End Using
        Using package As New OfficeOpenXml.ExcelPackage(New FileInfo(Path.Combine("Terezi", "rongtomallar.xlsx")))
            Dim sheet = package.Workbook.Worksheets(1)
            Dim rows = Enumerable.Range(2, sheet.Dimension.End.Row - 1).Select(Function(r) CStr(sheet.Cells(r, 2).Value)).ToList()
            Assert.All(names, Sub(n) Assert.Contains(n, rows))
        End Using
    End Sub

    ' 007-11: Cəld Menü → Satış kampaniyaları; the wizard saves through SatisKampaniyaService.
    <Fact>
    Public Sub Campaign_is_saved_published_stopped_and_only_a_draft_can_be_deleted()
        Dim service As New SatisKampaniyaService()
        Dim empty = NewCampaign("")
        Assert.Throws(Of SatisKampaniyaValidationException)(Sub() service.Save(empty, 1))

        Dim published = service.Save(NewCampaign(Jobs0914Data.Unique("Yay 5%")), 1)
        Dim draft = service.Save(NewCampaign(Jobs0914Data.Unique("Qaralama")), 1)
        Assert.Equal(SatisKampaniyaVeziyyeti.Aktiv, service.Publish(published.Id, 1).Veziyyet)
        Assert.Equal(SatisKampaniyaVeziyyeti.Dayandirilib, service.StopCampaign(published.Id, 1).Veziyyet)

        Assert.Throws(Of SatisKampaniyaException)(Sub() service.DeleteCampaign(published.Id))
        service.DeleteCampaign(draft.Id)
        Assert.Throws(Of SatisKampaniyaException)(Sub() service.GetById(draft.Id))
        Assert.Equal(published.Ad, service.GetById(published.Id).Ad)
    End Sub

    Private Shared Function NewCampaign(name As String) As SatisKampaniyaModel
        Return New SatisKampaniyaModel With {
            .Ad = name, .HedefNovu = SatisKampaniyaHedefNovu.ButunMehsullar, .EndirimNovu = SatisKampaniyaEndirimNovu.Faiz,
            .EndirimDeyeri = 5D, .BaslamaVaxti = Date.Today.AddDays(1), .BitmeVaxti = Date.Today.AddDays(3)}
    End Function

    ' 007-12: Parametr → İstifadəçilər → Səlahiyyətlər (mobile through 008's catalog), templates, copy.
    <Fact(Skip:="SQL Server stand-in: SELECT @list = @list + ... over rows (ApplyTemplateToUser, CopyUserPermissions) loses the separators")>
    Public Sub Permissions_are_saved_applied_from_a_template_and_copied_but_Admin_stays()
        Dim seller = Jobs0914Data.AddUser(Jobs0914Data.Unique("Satici"))
        Dim fromTemplate = Jobs0914Data.AddUser(Jobs0914Data.Unique("Sablonlu"))
        Dim copied = Jobs0914Data.AddUser(Jobs0914Data.Unique("Kopya"))

        Dim permissions = MobilePermissionManagementService.LoadUserPermissions(seller)
        For Each row As DataRow In permissions.Rows
            row("icazelidir") = True
        Next
        MobilePermissionManagementService.SaveUserPermissions(seller, permissions)
        Assert.Throws(Of InvalidOperationException)(Sub() MobilePermissionManagementService.SaveUserPermissions(1, permissions))
        Dim saved = GrantedCodes(seller)
        Assert.Equal(permissions.Rows.Count, saved.Count)

        Dim templateId = PermissionTemplateService.SaveTemplate(0, Jobs0914Data.Unique("Kassir şablonu"), "", True, False, permissions)
        PermissionTemplateService.ApplyTemplateToUser(templateId, fromTemplate)
        Assert.Equal(saved, GrantedCodes(fromTemplate))

        PermissionTemplateService.CopyUserPermissions(seller, copied)
        Assert.Equal(saved, GrantedCodes(copied))
        Assert.ThrowsAny(Of Exception)(Sub() PermissionTemplateService.CopyUserPermissions(seller, seller))
    End Sub

    Private Shared Function GrantedCodes(userId As Integer) As List(Of String)
        Return MobilePermissionManagementService.LoadUserPermissions(userId).Rows.Cast(Of DataRow)().
            Where(Function(r) CBool(r("icazelidir"))).Select(Function(r) CStr(r("code"))).OrderBy(Function(c) c).ToList()
    End Function

    ' 007-13: Parametr → Tapşırıqlar → silmeemaliyati: a saved SQL task runs; a bulk price change.
    <Fact(Skip:="SQL Server stand-in: UPDATE m ... OUTPUT inserted.id ... FROM dbo.mehsul AS m gives 'column reference id is ambiguous'")>
    Public Sub Sql_task_runs_and_bulk_price_change_raises_a_groups_sale_prices()
        Dim group = Jobs0914Data.AddGroup(Jobs0914Data.Unique("Qrup"))
        Dim first = Jobs0914Data.AddProduct(Jobs0914Data.Unique("Çay"), group, 5D, 10D)
        Dim second = Jobs0914Data.AddProduct(Jobs0914Data.Unique("Qəhvə"), group, 10D, 20D)

        Dim prices As New ProductBulkPriceService()
        Dim result = prices.Apply(New ProductBulkPriceRequest With {.Operation = ProductBulkPriceOperation.IncreaseSaleByPercent, .Value = 10D, .GroupId = group})
        Assert.Equal(2, result.AffectedRows)
        Assert.Equal(11D, CDec(Jobs0914Data.Scalar("SELECT sqiymet FROM mehsul WHERE id = @p0", first)))
        Assert.Equal(22D, CDec(Jobs0914Data.Scalar("SELECT sqiymet FROM mehsul WHERE id = @p0", second)))
        Assert.Throws(Of InvalidOperationException)(Sub() prices.Apply(New ProductBulkPriceRequest With {.Operation = ProductBulkPriceOperation.IncreaseSaleByPercent, .Value = 10D, .GroupId = -1}))

        Dim tasks As New SqlTaskScriptService()
        Dim script = tasks.SaveScript(Jobs0914Data.Unique("Passiv et"), "UPDATE mehsul SET aktiv = 0 WHERE idqrub = " & group, True)
        Assert.Contains(tasks.GetScripts(), Function(s) s.Name = script.Name)
        Dim run = tasks.Execute(tasks.ReadScript(script))
        Assert.Equal(2, run.AffectedRows)
        Assert.Equal(0, CInt(Jobs0914Data.Scalar("SELECT COUNT(*) FROM mehsul WHERE idqrub = @p0 AND aktiv = 1", group)))
    End Sub

    ' 007-14: Kömək → Mobil tətbiq: the wizard's settings validated and saved, the API's appsettings.json written.
    <Fact>
    Public Sub Hosting_settings_are_validated_saved_and_the_api_settings_get_the_database()
        Dim root = Path.Combine(Path.GetTempPath(), Jobs0914Data.Unique("hosting").Replace(" ", "_"))
        Dim api = Path.Combine(root, "HostedApi")
        Dim settings As New HostingSettings With {.ContentRootPath = api, .LocalPort = 0}
        Dim refused = settings.Validate()
        Assert.False(refused.IsValid)
        Assert.Equal(2, refused.Errors.Count)   ' port and missing folder

        Directory.CreateDirectory(api)
        settings.LocalPort = 5090
        settings.TokenTunnel.PublicHostname = "magaza.example"
        Assert.True(settings.Validate().IsValid)
        Dim store As New HostingSettingsStore(New HostingPaths(root))
        store.Save(settings)
        Dim loaded = store.Load()
        Assert.Equal(5090, loaded.LocalPort)
        Assert.Equal("https://magaza.example", loaded.PublicUrl)

        HostingApiSettingsSyncService.SyncFromMiteroStore(api)
        Dim json = JObject.Parse(File.ReadAllText(Path.Combine(api, "appsettings.json")))
        Dim baseConnection = CStr(json("ConnectionStrings")("DefaultConnectionBase"))
        Assert.Contains("127.0.0.1", baseConnection)
        Assert.DoesNotContain(StartDatabase.Name, baseConnection)
        Assert.Throws(Of DirectoryNotFoundException)(Sub() HostingApiSettingsSyncService.SyncFromMiteroStore(Path.Combine(root, "yoxdur")))
    End Sub
End Class

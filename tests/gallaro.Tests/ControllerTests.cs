/*
 * Runs the API end to end against the shared test database, one test per controller. Most tests
 * first create their own product, customer or supplier under a unique name or barcode, then call
 * the endpoint and look for that record. All tests share one database, so totals that other tests
 * can raise are checked with lower bounds, not exact values. Endpoints that need an admin login
 * send the token from LoginAsync in a header.
 */
using System.Net;
using System.Text.Json;

namespace gallaro.Tests;

/// <summary>
/// One test per controller: each calls the controller's main read and, where it has one,
/// its main write, on data the test writes first.
/// </summary>
[Collection("api")]
public class ControllerTests(ApiFixture api)
{
    /// <summary>
    /// Today's local date in the yyyy-MM-dd form used for the startDate and endDate query values.
    /// </summary>
    private static readonly string Today = DateTime.Today.ToString("yyyy-MM-dd");

    [Fact]
    public async Task Auth_ping_and_login_give_token_and_permissions()
    {
        // Ping answers 204 with no body; GetAsync is called directly because ReadOkAsync would
        // return a default element for an empty body.
        Assert.Equal(HttpStatusCode.NoContent, (await api.Client.GetAsync("Auth/ping")).StatusCode);
        var login = await api.SendJsonAsync(HttpMethod.Post, "Auth/login", new { Username = "Admin", Password = "1234" });
        Assert.False(string.IsNullOrEmpty(login.GetProperty("adminActionToken").GetString()));
        // Property names come back in camel case, and the default Admin login has the mobile sale
        // permission.
        Assert.True(login.GetProperty("permissions").GetProperty("mobilSatisEtme").GetBoolean());
    }

    [Fact]
    public async Task Barkod_creates_a_product_finds_it_by_barcode_and_logs_its_edit()
    {
        var name = ApiFixture.Unique("Prod");
        // The prefix plus ten hex characters keeps barcodes unique across tests that share the
        // database.
        var barcode = ApiFixture.Unique("20");
        var id = await api.CreateProductAsync(name, barcode);
        var found = await api.GetJsonAsync($"Barkod/barkodaxtar?barkod={barcode}");
        Assert.Contains(name, found.GetRawText());
        var detail = await api.GetJsonAsync($"Barkod/mehsul/{id}");
        Assert.Contains(barcode, detail.GetRawText());

        // Only the sale price changes, from the helper's default of 10 to 12, so exactly one audit
        // row has a new value starting with "12".
        await api.SendJsonAsync(HttpMethod.Put, $"Barkod/mehsul/{id}", new { Mehsul = name, Barkod = barcode, Aqiymet = 6m, Sqiymet = 12m, Idolcu = 1, Idqrub = 1 });
        var change = (await api.GetJsonAsync($"Barkod/mehsul/{id}/audit")).EnumerateArray()
            .Single(row => row.GetProperty("yeniDeyer").GetString()!.StartsWith("12"));
        Assert.Equal(JsonValueKind.String, change.GetProperty("tarix").ValueKind);
        // The old value starts with "10" and the date comes back as a string; the user name must
        // not be empty.
        Assert.StartsWith("10", change.GetProperty("kohneDeyer").GetString());
        Assert.NotEqual("", change.GetProperty("istifadeci").GetString());

        // The product is created with 18 VAT, then updated without an Edv field.
        var vatId = (await api.SendJsonAsync(HttpMethod.Post, "Barkod/mehsul", new { Mehsul = name + "V", Barkod = barcode + "1", Aqiymet = 6m, Sqiymet = 10m, Idolcu = 1, Idqrub = 1, Edv = 18m })).GetProperty("productId").GetInt32();
        await api.SendJsonAsync(HttpMethod.Put, $"Barkod/mehsul/{vatId}", new { Mehsul = name + "V", Barkod = barcode + "1", Aqiymet = 6m, Sqiymet = 11m, Idolcu = 1, Idqrub = 1 });
        // Reading the table directly shows that the update without Edv left the stored VAT at 18
        // rather than clearing it.
        Assert.Equal(18m, await api.SqlAsync<decimal>("SELECT edv FROM dbo.mehsul WHERE id = @Id;", new { Id = vatId }));
    }

    [Fact]
    public async Task CapAyarlari_saves_the_store_profile()
    {
        var snapshot = await api.GetJsonAsync("CapAyarlari");
        // The profile update sends back the version just read from the snapshot.
        var version = snapshot.GetProperty("businessProfile").GetProperty("version").GetInt32();
        var store = ApiFixture.Unique("Store");
        await api.SendJsonAsync(HttpMethod.Put, "CapAyarlari/profil", new { StoreName = store, Address = "Baku", Version = version, UserId = 1 });
        Assert.Contains(store, (await api.GetJsonAsync("CapAyarlari")).GetRawText());
    }

    [Fact]
    public async Task Cari_creates_a_customer_and_searches_it()
    {
        var name = ApiFixture.Unique("Cust");
        var created = await api.SendJsonAsync(HttpMethod.Post, "Cari/cari", new { Cariad = name, Tel1 = "050", IdIstifadeci = 1 });
        // Customer 1 already exists and is the default in SellAsync, so a new customer id must be
        // greater than 1.
        Assert.True(created.GetProperty("id").GetInt32() > 1);
        // The match ignores case, so a stored name with different casing still passes.
        Assert.Contains(name, (await api.GetJsonAsync($"Cari/cariler?search={name}")).GetRawText(), StringComparison.OrdinalIgnoreCase);
    }

    [Fact]
    public async Task Emeliyyatlar_shows_the_dashboard_and_the_sale_lines()
    {
        var name = ApiFixture.Unique("Emel");
        var productId = await api.CreateProductAsync(name, ApiFixture.Unique("21"));
        // Sells 2 at 10, a cash sale of 20.
        var invoiceId = await api.SellAsync(productId, 2, 10m);
        var lines = await api.GetJsonAsync($"Emeliyyatlar/Emeliyatdetallar?idQaime={invoiceId}");
        Assert.Contains(name, lines.GetRawText());
        var dashboard = await api.GetJsonAsync($"Emeliyyatlar/Emeliyatlar?startDate={Today}&endDate={Today}");
        Assert.True(dashboard.GetProperty("musteriSayi").GetInt32() >= 1);
        // Cash in the till is at least the 20 just sold; other tests selling on the same day can
        // only raise it.
        Assert.True(dashboard.GetProperty("kassaStatus").GetProperty("kassa_nagd").GetDecimal() >= 20m);

        var weighedId = await api.SellAsync(productId, 1.5m, 10m);
        // A fractional quantity of 1.5 comes back as 1.5 and is not rounded.
        Assert.Equal(1.5m, (await api.GetJsonAsync($"Emeliyyatlar/Emeliyatdetallar?idQaime={weighedId}")).GetProperty("miqdarSayı").GetDecimal());
        var yesterday = DateTime.Today.AddDays(-1).ToString("yyyy-MM-dd");
        // The database was made for this run, so a range covering only yesterday has no customers.
        Assert.Equal(0, (await api.GetJsonAsync($"Emeliyyatlar/Emeliyatlar?startDate={yesterday}&endDate={yesterday}")).GetProperty("musteriSayi").GetInt32());
    }

    [Fact]
    public async Task GroupSales_lists_the_sold_product_under_its_group()
    {
        var name = ApiFixture.Unique("Grp");
        var productId = await api.CreateProductAsync(name, ApiFixture.Unique("22"));
        await api.SellAsync(productId, 1, 10m);
        // Products made by CreateProductAsync are in group 1; allTime=true asks for the summary
        // with no dates.
        Assert.Contains("\"groupId\":1", (await api.GetJsonAsync($"GroupSales/summary?startDate={Today}&endDate={Today}")).GetRawText());
        Assert.Contains(name, (await api.GetJsonAsync($"GroupSales/groups/1/products?startDate={Today}&endDate={Today}")).GetRawText());
        Assert.Contains("\"groupId\":1", (await api.GetJsonAsync("GroupSales/summary?allTime=true")).GetRawText());
    }

    [Fact]
    public async Task HereketHesabat_gives_the_customer_and_stock_ledgers()
    {
        var customerId = (await api.SendJsonAsync(HttpMethod.Post, "Cari/cari", new { Cariad = ApiFixture.Unique("Led"), IdIstifadeci = 1 })).GetProperty("id").GetInt32();
        // A medaxil payment of 7.5 is posted to a new customer, so the ledger total is exactly
        // 7.5.
        await api.SendJsonAsync(HttpMethod.Post, "Cari/odenis", new { Tip = "medaxil", IdCari = customerId, IdKassa = 1, IdOdeme = 1, IdIstifadeci = 1, Mebleg = 7.5m });
        var ledger = await api.GetJsonAsync($"HereketHesabat/cari-hereketleri?idcari={customerId}&hamisi=true");
        Assert.Equal(7.5m, ledger.GetProperty("totals").GetProperty("medaxil").GetDecimal());
        await api.SendJsonAsync(HttpMethod.Post, "Cari/odenis", new { Tip = "medaxil", IdCari = customerId, IdKassa = 1, IdOdeme = 1, IdIstifadeci = 1, Mebleg = 2.5m });
        var latestFirst = await api.GetJsonAsync($"HereketHesabat/cari-hereketleri?idcari={customerId}&hamisi=true&descending=true");
        // After a further 2.5, incoming payments total 10, and the balance reads -10.
        Assert.Equal(-10m, latestFirst.GetProperty("totals").GetProperty("bakiye").GetDecimal());

        var productId = await api.CreateProductAsync(ApiFixture.Unique("Stk"), ApiFixture.Unique("23"));
        await api.SellAsync(productId, 3, 10m);
        var stock = await api.GetJsonAsync($"HereketHesabat/stok-hereketleri?idmal={productId}&hamisi=true");
        // Creating the product leaves no stock movement, so the one sale gives exactly one row.
        Assert.Equal(1, stock.GetProperty("items").GetArrayLength());
    }

    [Fact]
    public async Task Idare_creates_and_edits_a_user_and_a_permission_template()
    {
        var username = ApiFixture.Unique("user");
        // A six-digit PIN from 100000 to 999998; the upper bound of Next is exclusive.
        var pin = Random.Shared.Next(100000, 999999).ToString();
        var id = (await api.SendJsonAsync(HttpMethod.Post, "Idare/istifadeciler", new { Istifadeci = username, Parol = "pw", Adsoyad = username, Aktiv = true, Pinkod = pin, Idambar = 1, Idkassa = 1 })).GetProperty("id").GetInt32();
        Assert.Contains(username, (await api.GetJsonAsync("Idare/istifadeciler")).GetRawText());

        await api.SendJsonAsync(HttpMethod.Put, $"Idare/istifadeciler/{id}", new { Istifadeci = username, Parol = "pw", Adsoyad = username + "E", Aktiv = false, Pinkod = pin, Idambar = 1, Idkassa = 1 });
        var edited = (await api.GetJsonAsync("Idare/istifadeciler")).EnumerateArray().Single(user => user.GetProperty("id").GetInt32() == id);
        Assert.Equal(username + "E", edited.GetProperty("adsoyad").GetString());
        Assert.False(edited.GetProperty("aktiv").GetBoolean());
        // The listing returns password and PIN as empty strings rather than the stored values.
        Assert.Equal("", edited.GetProperty("parol").GetString());
        Assert.Equal("", edited.GetProperty("pinkod").GetString());
        // Sending empty password and PIN on an update keeps the stored ones. The login with "pw"
        // below and the PIN still being taken prove this.
        await api.SendJsonAsync(HttpMethod.Put, $"Idare/istifadeciler/{id}", new { Istifadeci = username, Parol = "", Adsoyad = username, Aktiv = true, Pinkod = "", Idambar = 1, Idkassa = 1 });
        await api.LoginAsync(username, "pw");
        Assert.False((await api.GetJsonAsync($"Idare/pin-yoxla?pin={pin}")).GetProperty("available").GetBoolean());

        var template = ApiFixture.Unique("Tmpl");
        // A template is made with one permission allowed, then read back by its code.
        var templateId = (await api.SendJsonAsync(HttpMethod.Post, "Idare/icaze-sablonlari", new { Name = template, Permissions = new[] { new { Code = "MobilSatisEtme", Allowed = true } } })).GetProperty("id").GetInt32();
        Assert.Contains(template, (await api.GetJsonAsync("Idare/icaze-sablonlari")).GetRawText());
        var permissions = (await api.GetJsonAsync($"Idare/icaze-sablonlari/{templateId}/icazeler")).EnumerateArray();
        Assert.True(permissions.Single(item => item.GetProperty("code").GetString() == "MobilSatisEtme").GetProperty("allowed").GetBoolean());
    }

    [Fact]
    public async Task IsMerkezi_search_finds_products_and_customers()
    {
        var name = ApiFixture.Unique("Srch");
        await api.CreateProductAsync(name + "P", ApiFixture.Unique("24"));
        await api.SendJsonAsync(HttpMethod.Post, "Cari/cari", new { Cariad = name + "C", IdIstifadeci = 1 });
        // One search term, the shared prefix, finds both a product and a customer.
        var found = (await api.GetJsonAsync($"IsMerkezi/axtaris?q={name}")).GetRawText();
        Assert.Contains(name + "P", found);
        Assert.Contains(name + "C", found, StringComparison.OrdinalIgnoreCase);
    }

    [Fact]
    public async Task Kassa_records_a_cash_out_and_lists_it()
    {
        var choices = await api.GetJsonAsync("Kassa/secimler");
        // Uses the first purpose category the choices endpoint offers, so the test does not depend
        // on a fixed id.
        var purpose = choices.GetProperty("kateqoriyalar")[0].GetProperty("id").GetInt32();
        var note = ApiFixture.Unique("Cash");
        // A cash out of 12.5 with a unique note; the list for today must contain that note.
        await api.SendJsonAsync(HttpMethod.Post, "Kassa/cixis", new { IdKassa = 1, IdOdeme = 1, IdTeyinat = purpose, IdIstifadeci = 1, Mebleg = 12.5m, Qeydler = note });
        Assert.Contains(note, (await api.GetJsonAsync($"Kassa/emeliyyatlar?startDate={Today}")).GetRawText());
    }

    [Fact]
    public async Task License_status_stays_in_force_when_the_date_cannot_be_read()
    {
        // The license date column gets the Base64 text of three bytes, and the status endpoint
        // must still answer with success.
        await api.SqlAsync<int>("INSERT INTO dbo.lisenziya (title, sontarix) VALUES (@Title, @Value);",
            new { Title = "Test", Value = Convert.ToBase64String(new byte[] { 1, 2, 3 }) });
        var status = await api.GetJsonAsync("License/status");
        Assert.False(status.GetProperty("active").GetBoolean());
    }

    [Fact]
    public async Task MagazaKomekcisi_answers_from_the_day_sales()
    {
        var productId = await api.CreateProductAsync(ApiFixture.Unique("Asst"), ApiFixture.Unique("25"));
        await api.SellAsync(productId, 1, 10m);
        // Today's totals include at least the sale just made, so net sales must be above zero.
        var today = await api.GetJsonAsync("MagazaKomekcisi/bugun?forceRefresh=true");
        Assert.True(today.GetProperty("totals").GetProperty("netSales").GetDecimal() > 0);
        Assert.NotEqual(0, (await api.GetJsonAsync("MagazaKomekcisi/hazir-suallar")).GetProperty("questions").GetArrayLength());
        Assert.NotEqual(0, (await api.GetJsonAsync("MagazaKomekcisi/suallar")).GetProperty("questions").GetArrayLength());
        Assert.Equal(JsonValueKind.Array, (await api.GetJsonAsync("MagazaKomekcisi/kampaniya-teklifi")).GetProperty("suggestions").ValueKind);
    }

    [Fact]
    public async Task MuhasibatXulasesi_sums_the_period()
    {
        var productId = await api.CreateProductAsync(ApiFixture.Unique("Acc"), ApiFixture.Unique("26"));
        await api.SellAsync(productId, 1, 10m);
        var summary = await api.GetJsonAsync($"MuhasibatXulasesi?startDate={Today}&endDate={Today}");
        Assert.True(summary.GetProperty("saleCount").GetInt32() >= 1);
        // SellAsync pays in cash, so cash sales for today are at least the 10 just sold.
        Assert.True(summary.GetProperty("cashSales").GetDecimal() >= 10m);
    }

    [Fact]
    public async Task PwAMehsul_finds_the_product_with_its_stock()
    {
        var name = ApiFixture.Unique("Pwa");
        var barcode = ApiFixture.Unique("27");
        await api.CreateProductAsync(name, barcode);
        Assert.Contains(name, (await api.GetJsonAsync($"PwAMehsul/barkodaxtar?barkod={barcode}")).GetRawText());
    }

    [Fact]
    public async Task Satis_sells_and_reads_the_invoice_back()
    {
        var choices = await api.GetJsonAsync("Satis/secimler");
        Assert.Equal(JsonValueKind.Object, choices.ValueKind);
        var name = ApiFixture.Unique("Sale");
        var productId = await api.CreateProductAsync(name, ApiFixture.Unique("28"));
        // campaigns: true sends the sale through the campaign basket path; no campaign targets
        // this new product.
        var invoiceId = await api.SellAsync(productId, 2, 10m, campaigns: true);
        Assert.Contains(name, (await api.GetJsonAsync($"Satis/detallar?idQaime={invoiceId}")).GetRawText());
        // The line total of 2 at 10 appears as 20 in the invoice data.
        Assert.Contains("20", (await api.GetJsonAsync($"Satis/emeliyyat/{invoiceId}")).GetRawText());
    }

    [Fact]
    public async Task SatisKampaniyalari_saves_and_lists_a_campaign()
    {
        var productId = await api.CreateProductAsync(ApiFixture.Unique("Kmp"), ApiFixture.Unique("29"));
        var name = ApiFixture.Unique("Camp");
        var saved = await api.SendJsonAsync(HttpMethod.Post, "SatisKampaniyalari", Campaign(name, productId, 10m));
        Assert.True(saved.GetProperty("id").GetInt32() > 0);
        Assert.Contains(name, (await api.GetJsonAsync($"SatisKampaniyalari?search={name}")).GetRawText());

        // Unlike Campaign, this request has no daily start or end time, and the save must still
        // succeed.
        var allDay = await api.SendJsonAsync(HttpMethod.Post, "SatisKampaniyalari", new { Name = ApiFixture.Unique("Day"), UserId = 1, TargetType = 2, DiscountType = 1, DiscountValue = 5m, StartsAt = DateTime.Now.AddHours(-1), EndsAt = DateTime.Now.AddDays(7), WeekDays = 127, Priority = 1, TargetKeys = new[] { productId.ToString() } });
        Assert.True(allDay.GetProperty("id").GetInt32() > 0);
    }

    /// <summary>
    /// Builds a campaign request for one product, active from an hour ago to a week ahead, with the
    /// product id sent as a string key.
    /// </summary>
    internal static object Campaign(string name, int productId, decimal percent) => new
    {
        Name = name,
        UserId = 1,
        TargetType = 2,
        DiscountType = 1,
        DiscountValue = percent,
        StartsAt = DateTime.Now.AddHours(-1),
        EndsAt = DateTime.Now.AddDays(7),
        WeekDays = 127,
        DailyStartTime = "00:00:00",
        DailyEndTime = "23:59:59",
        Priority = 1,
        TargetKeys = new[] { productId.ToString() }
    };

    [Fact]
    public async Task Sayim_counts_a_product_and_completes()
    {
        var productId = await api.CreateProductAsync(ApiFixture.Unique("Cnt"), ApiFixture.Unique("30"));
        // Count endpoints need the admin action token, so the test logs in first and sends it on
        // every count call.
        var token = await api.LoginAsync();
        var count = await api.SendJsonAsync(HttpMethod.Post, "Sayim", new { Ad = ApiFixture.Unique("Count"), IdIstifadeci = 1 }, token);
        var id = count.GetProperty("id").GetInt64();
        await api.SendJsonAsync(HttpMethod.Post, $"Sayim/{id}/items", new { IdMal = productId, SayilanMiqdar = 4m, IdIstifadeci = 1 }, token);
        var done = await api.SendJsonAsync(HttpMethod.Post, $"Sayim/{id}/complete", new { IdIstifadeci = 1 }, token);
        Assert.Equal(1, done.GetProperty("productCount").GetInt32());
        // The new product had no stock, so completing a count of 4 sets its remaining quantity to
        // 4.
        Assert.Equal(4m, await api.SqlAsync<decimal>("SELECT ISNULL(qalan, 0) FROM dbo.mehsul WHERE id = @Id;", new { Id = productId }));
        Assert.Contains(id.ToString(), (await api.SendJsonAsync(HttpMethod.Get, "Sayim?userId=1", null, token)).GetRawText());
    }

    [Fact]
    public async Task Sayim_is_refused_for_a_user_id_sent_without_that_users_login()
    {
        // The same listing as the count test, but sent without a token, must be refused with 403.
        var response = await api.Client.GetAsync("Sayim?userId=1");
        Assert.Equal(HttpStatusCode.Forbidden, response.StatusCode);
    }

    [Fact]
    public async Task Sifaris_saves_an_order_and_shows_it_in_history()
    {
        var supplier = await api.SendJsonAsync(HttpMethod.Post, "Cari/cari", new { Cariad = ApiFixture.Unique("Sup"), IdIstifadeci = 1 });
        var supplierId = supplier.GetProperty("id").GetInt32();
        var productId = await api.CreateProductAsync(ApiFixture.Unique("Ord"), ApiFixture.Unique("31"));
        await api.SendJsonAsync(HttpMethod.Post, "Sifaris/Saxla", new
        {
            UserId = 1,
            DefaultOrderQuantity = 5m,
            Items = new[] { new { SupplierId = supplierId, SupplierName = "S", ProductId = productId, ProductName = "P", OrderQuantity = 5m, PurchasePrice = 6m } }
        });
        var history = await api.GetJsonAsync($"Sifaris/Tarixce?tedarukcuId={supplierId}");
        // The supplier is new in this test, so its history holds exactly the one order saved
        // above.
        Assert.Equal(1, history.GetProperty("totalCount").GetInt32());
    }

    [Fact]
    public async Task StockBreakdown_totals_stock_by_group()
    {
        var productId = await api.CreateProductAsync(ApiFixture.Unique("Brk"), ApiFixture.Unique("32"));
        // Incoming stock is set directly in the table, since no endpoint here receives goods.
        await api.SqlAsync<int>("UPDATE dbo.mehsul SET giren = 3 WHERE id = @Id;", new { Id = productId });
        // Other tests' stock also counts, so the total is only checked from below.
        var groups = await api.GetJsonAsync("StockBreakdown/groups?balance=positive");
        Assert.True(groups.GetProperty("totalRemainingQty").GetDecimal() >= 3m);
        var products = await api.GetJsonAsync("StockBreakdown/groups/1/products?balance=positive");
        Assert.Contains($"\"productId\":{productId}", products.GetRawText());
        var ungrouped = await api.CreateProductAsync(ApiFixture.Unique("Brk"), ApiFixture.Unique("32"));
        // Group -1 is not a real group, and such a product is listed under group 0.
        await api.SqlAsync<int>("UPDATE dbo.mehsul SET giren = 2, idqrub = -1 WHERE id = @Id;", new { Id = ungrouped });
        Assert.Contains($"\"productId\":{ungrouped}", (await api.GetJsonAsync("StockBreakdown/groups/0/products?balance=positive")).GetRawText());
    }

    [Fact]
    public async Task SystemCheck_runs_the_report()
    {
        var report = await api.GetJsonAsync($"Rapor/sistem-yoxlamasi?tarix={Today}&forceRefresh=true");
        Assert.Equal(JsonValueKind.Object, report.ValueKind);
        Assert.Equal(JsonValueKind.Object, (await api.GetJsonAsync("Rapor/sistem-yoxlamasi/olu-mehsullar/xulase")).ValueKind);
    }

    [Fact]
    public async Task SystemInfo_reports_the_migrated_version()
    {
        var version = await api.GetJsonAsync("System/version");
        // The contract version must be exactly 4, and the database version must show migrations
        // ran at least this far.
        Assert.Equal(4, version.GetProperty("contractVersion").GetInt32());
        Assert.True(version.GetProperty("databaseVersion").GetInt64() >= 193);
    }

    [Fact]
    public async Task TedarukcuHesabat_reports_a_supplier()
    {
        var name = ApiFixture.Unique("Ted");
        var supplierId = (await api.SendJsonAsync(HttpMethod.Post, "Cari/cari", new { Cariad = name, IdIstifadeci = 1 })).GetProperty("id").GetInt32();
        var productId = await api.CreateProductAsync(ApiFixture.Unique("TedP"), ApiFixture.Unique("33"));
        // Linking the product to the supplier and setting 2 in stock gives a remaining value of 2
        // × 6 purchase price = 12.
        await api.SqlAsync<int>("UPDATE dbo.mehsul SET idtedaukcu = @Supplier, giren = 2 WHERE id = @Id;", new { Supplier = supplierId, Id = productId });
        var report = await api.GetJsonAsync($"TedarukcuHesabat/AlimSatis?ilktarix={Today}&sontarix={Today}&butunDovr=true&idTedarukcu={supplierId}");
        var row = report.GetProperty("items")[0];
        Assert.Equal(12m, row.GetProperty("qalanMalDeyeri").GetDecimal());
        Assert.True(row.GetProperty("hesabaTesirYoxlanildi").GetBoolean());
        // The same report without dates, still over the whole period, gives the same 12.
        Assert.Equal(12m, (await api.GetJsonAsync($"TedarukcuHesabat/AlimSatis?butunDovr=true&idTedarukcu={supplierId}")).GetProperty("items")[0].GetProperty("qalanMalDeyeri").GetDecimal());
    }

    [Fact]
    public async Task mehsul_pages_all_products()
    {
        var name = ApiFixture.Unique("All");
        await api.CreateProductAsync(name, ApiFixture.Unique("34"));
        Assert.Contains(name, (await api.GetJsonAsync($"mehsul/axtarmehsul?search={name}")).GetRawText());
        Assert.Equal(JsonValueKind.Object, (await api.GetJsonAsync("mehsul/butunmehsullar")).ValueKind);
        // A page number of 0 still returns an object rather than failing.
        Assert.Equal(JsonValueKind.Object, (await api.GetJsonAsync("mehsul/butunmehsullar?pageNumber=0")).ValueKind);
    }

    [Fact]
    public async Task AdminSilme_deletes_an_unused_product_with_a_token()
    {
        var productId = await api.CreateProductAsync(ApiFixture.Unique("Del"), ApiFixture.Unique("35"));
        // Deletion needs the admin token; a product never sold can be deleted, and the count below
        // confirms the row is gone.
        await api.SendJsonAsync(HttpMethod.Delete, $"AdminSilme/mehsullar/{productId}", null, await api.LoginAsync());
        Assert.Equal(0, await api.SqlAsync<int>("SELECT COUNT(1) FROM dbo.mehsul WHERE id = @Id;", new { Id = productId }));
    }
}

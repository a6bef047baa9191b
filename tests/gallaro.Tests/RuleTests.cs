/*
 * Drives the API end to end through the shared fixture's HTTP client and checks each outcome twice
 * where it matters: by the status code and by reading the database directly. Every test builds its
 * own products, users, sellers or customers with ApiFixture.Unique names, so the tests in the
 * "api" collection do not depend on each other's rows. Setup that the API has no route for, such
 * as an inactive user or a stock level, is written with raw SQL through api.SqlAsync.
 */
using System.Net;
using System.Net.Http.Json;
using Microsoft.AspNetCore.DataProtection;
using Microsoft.Extensions.DependencyInjection;
using gallaro.Services;

namespace gallaro.Tests;

/// <summary>
/// The rules the jobs rest on: login refusals, the admin action token on an AdminSilme delete, a
/// delete refused for linked rows, the campaign basket, payment dedupe and the paging headers.
/// </summary>
[Collection("api")]
public class RuleTests(ApiFixture api)
{
    [Theory]
    [InlineData("Admin", "wrong", 1)]
    [InlineData(null, "pw", 0)]
    public async Task Login_is_refused_for_a_wrong_password_or_an_inactive_user(string? username, string password, int active)
    {
        // A null username selects the inactive-user case: a fresh user is inserted with aktiv set
        // to the active argument (0), so even the correct password "pw" must be refused. The first
        // data row instead uses the existing Admin account with a wrong password.
        if (username is null)
        {
            username = ApiFixture.Unique("off");
            // The pin is a random six-digit string between 100000 and 999998, because the upper
            // bound of Random.Next is exclusive.
            await api.SqlAsync<int>("INSERT INTO dbo.istifadeciler (istifadeci, parol, adsoyad, aktiv, pinkod) VALUES (@U, @P, @U, @A, @Pin);",
                new { U = username, P = password, A = active, Pin = Random.Shared.Next(100000, 999999).ToString() });
        }

        var response = await api.Client.PostAsJsonAsync("Auth/login", new { Username = username, Password = password });
        Assert.Equal(HttpStatusCode.Unauthorized, response.StatusCode);
    }

    /// <summary>
    /// Each case is one way the action token can fail; "missing" matches no arm of the switch
    /// below, so no header is sent at all.
    /// </summary>
    public static IEnumerable<object[]> BadTokens() =>
    [
        ["missing"], ["other-database"], ["expired"], ["no-permission"]
    ];

    [Theory]
    [MemberData(nameof(BadTokens))]
    public async Task AdminSilme_refuses_a_delete_without_a_valid_token_and_permission(string kind)
    {
        var productId = await api.CreateProductAsync(ApiFixture.Unique("Tok"), ApiFixture.Unique("40"));
        var tokens = api.Factory.Services.GetRequiredService<AdminActionTokenService>();
        // The other-database token is issued for a different database name; the expired one is
        // protected by hand as "database|1|unix seconds" with an expiry one minute in the past;
        // no-permission is the login token of a user who is denied MobilMehsulSil.
        string? token = kind switch
        {
            "other-database" => tokens.Issue("another_db", 1),
            "expired" => api.Factory.Services.GetRequiredService<IDataProtectionProvider>()
                .CreateProtector("SelviRo.Mobile.AdminActions.v1")
                .Protect($"{api.Database.ToLowerInvariant()}|1|{DateTimeOffset.UtcNow.AddMinutes(-1).ToUnixTimeSeconds()}"),
            "no-permission" => await LoginWithoutDeletePermissionAsync(),
            _ => null
        };

        var request = new HttpRequestMessage(HttpMethod.Delete, $"AdminSilme/mehsullar/{productId}");
        if (token is not null) request.Headers.Add("X-Admin-Action-Token", token);
        var response = await api.Client.SendAsync(request);

        Assert.Equal(HttpStatusCode.Forbidden, response.StatusCode);
        // The count proves the product row still exists, not only that the response was 403.
        Assert.Equal(1, await api.SqlAsync<int>("SELECT COUNT(1) FROM dbo.mehsul WHERE id = @Id;", new { Id = productId }));
    }

    /// <summary>
    /// Creates the user through the admin endpoint with the delete permission explicitly set to not
    /// allowed, then returns that user's login result, which the tests send as the action token.
    /// </summary>
    private async Task<string> LoginWithoutDeletePermissionAsync()
    {
        var username = ApiFixture.Unique("clerk");
        await api.SendJsonAsync(HttpMethod.Post, "Idare/istifadeciler", new
        {
            Istifadeci = username,
            Parol = "pw",
            Aktiv = true,
            Pinkod = Random.Shared.Next(100000, 999999).ToString(),
            Permissions = new[] { new { Code = "MobilMehsulSil", Allowed = false } }
        });
        return await api.LoginAsync(username, "pw");
    }

    [Fact]
    public async Task AdminSilme_refuses_to_delete_a_product_that_has_stock_movements()
    {
        var productId = await api.CreateProductAsync(ApiFixture.Unique("Used"), ApiFixture.Unique("41"));
        // One sale gives the product a stock movement; the admin token is valid here, so the
        // expected refusal is 400 rather than 403.
        await api.SellAsync(productId, 1, 10m);
        var request = new HttpRequestMessage(HttpMethod.Delete, $"AdminSilme/mehsullar/{productId}");
        request.Headers.Add("X-Admin-Action-Token", await api.LoginAsync());

        var response = await api.Client.SendAsync(request);

        Assert.Equal(HttpStatusCode.BadRequest, response.StatusCode);
        Assert.Equal(1, await api.SqlAsync<int>("SELECT COUNT(1) FROM dbo.mehsul WHERE id = @Id;", new { Id = productId }));
    }

    [Fact]
    public async Task Campaign_basket_takes_the_published_percent_off_the_target_product_only()
    {
        var target = await api.CreateProductAsync(ApiFixture.Unique("Cmp"), ApiFixture.Unique("42"));
        var other = await api.CreateProductAsync(ApiFixture.Unique("Oth"), ApiFixture.Unique("43"));
        // The campaign must be saved and then published with the row version returned by the save
        // before the basket calculation applies it.
        var saved = await api.SendJsonAsync(HttpMethod.Post, "SatisKampaniyalari", ControllerTests.Campaign(ApiFixture.Unique("Ten"), target, 10m));
        var id = saved.GetProperty("id").GetInt32();
        await api.SendJsonAsync(HttpMethod.Post, $"SatisKampaniyalari/{id}/yayinla",
            new { UserId = 1, RowVersion = saved.GetProperty("rowVersion").GetString() });

        var result = await api.SendJsonAsync(HttpMethod.Post, "SatisKampaniyalari/hesabla", new
        {
            Lines = new[]
            {
                new { LineNo = 1, ProductId = target, Quantity = 2m, UnitPrice = 10m, ManualDiscountPercent = 0m },
                new { LineNo = 2, ProductId = other, Quantity = 1m, UnitPrice = 5m, ManualDiscountPercent = 0m }
            }
        });

        // Traced: target 2 × 10 = 20 plus other 1 × 5 = 5 gives 25; 10% of the target's 20 is 2,
        // so the final amount is 23 and the other line is untouched.
        Assert.Equal(25m, result.GetProperty("originalCartAmount").GetDecimal());
        Assert.Equal(2m, result.GetProperty("campaignDiscount").GetDecimal());
        Assert.Equal(23m, result.GetProperty("finalCartAmount").GetDecimal());
    }

    [Fact]
    public async Task Campaign_running_past_midnight_blocks_one_on_the_next_morning()
    {
        var productId = await api.CreateProductAsync(ApiFixture.Unique("Ngt"), ApiFixture.Unique("45"));
        // Each call saves a 5% campaign on the same product, valid from an hour ago for eight
        // days, and returns the raw publish response so the status can be checked.
        async Task<HttpResponseMessage> PublishAsync(byte weekDays, string from, string to)
        {
            var saved = await api.SendJsonAsync(HttpMethod.Post, "SatisKampaniyalari", new
            {
                Name = ApiFixture.Unique("Night"), UserId = 1, TargetType = 2, DiscountType = 1, DiscountValue = 5m,
                StartsAt = DateTime.Now.AddHours(-1), EndsAt = DateTime.Now.AddDays(8), WeekDays = weekDays,
                DailyStartTime = from, DailyEndTime = to, Priority = 1, TargetKeys = new[] { productId.ToString() }
            });
            return await api.Client.PostAsJsonAsync($"SatisKampaniyalari/{saved.GetProperty("id").GetInt32()}/yayinla",
                new { UserId = 1, RowVersion = saved.GetProperty("rowVersion").GetString() });
        }

        // The first window, 22:00 to 02:00 with weekDays 1, runs past midnight; the second, 01:00
        // to 03:00 with weekDays 2, falls on the following day and shares 01:00 to 02:00 with it,
        // so its publish is refused with 409.
        Assert.Equal(HttpStatusCode.NoContent, (await PublishAsync(1, "22:00:00", "02:00:00")).StatusCode);
        Assert.Equal(HttpStatusCode.Conflict, (await PublishAsync(2, "01:00:00", "03:00:00")).StatusCode);
    }

    [Fact]
    public async Task Out_of_stock_guard_adds_up_one_product_sold_by_two_sellers()
    {
        var productId = await api.CreateProductAsync(ApiFixture.Unique("Stk"), ApiFixture.Unique("46"));
        // Stock is set to 3 so each seller's line of 2 fits on its own while the two lines
        // together need 4.
        await api.SqlAsync<int>("UPDATE dbo.mehsul SET giren = 3 WHERE id = @Id;", new { Id = productId });
        var sellers = new int[2];
        for (var i = 0; i < 2; i++)
            sellers[i] = (await api.SendJsonAsync(HttpMethod.Post, "Idare/saticilar", new { Saticiadsoyad = ApiFixture.Unique("Sel"), AutoGenerateCode = true })).GetProperty("id").GetInt32();

        // The block setting is shared API state, so the finally block switches it off again even
        // when the assertion fails.
        await api.SendJsonAsync(HttpMethod.Put, "Satis/ayarlar", new { BlockOutOfStockSales = true });
        try
        {
            var response = await api.Client.PostAsJsonAsync("Satis/satis", new
            {
                IdCari = 1, IdKassa = 1, IdIstifadeci = 1, IdQaimetip = 5, NagdOdeme = 40m, ClientRequestId = Guid.NewGuid().ToString("N"),
                Items = sellers.Select(seller => new { IdMal = productId, IdSatici = seller, Miqdar = 2m, Qiymet = 10m }).ToArray()
            });
            Assert.Equal(HttpStatusCode.BadRequest, response.StatusCode);
        }
        finally
        {
            await api.SendJsonAsync(HttpMethod.Put, "Satis/ayarlar", new { BlockOutOfStockSales = false });
        }
        // The remaining quantity still reading 3 shows the refused sale deducted nothing.
        Assert.Equal(3m, await api.SqlAsync<decimal>("SELECT ISNULL(qalan, 0) FROM dbo.mehsul WHERE id = @Id;", new { Id = productId }));
    }

    [Fact]
    public async Task Payment_sent_twice_with_one_ClientRequestId_is_stored_once()
    {
        var customerId = (await api.SendJsonAsync(HttpMethod.Post, "Cari/cari", new { Cariad = ApiFixture.Unique("Pay"), IdIstifadeci = 1 })).GetProperty("id").GetInt32();
        // The same object is sent twice below, so both requests carry one ClientRequestId.
        var payment = new { Tip = "medaxil", IdCari = customerId, IdKassa = 1, IdOdeme = 1, IdIstifadeci = 1, Mebleg = 15m, ClientRequestId = Guid.NewGuid().ToString("N") };

        await api.SendJsonAsync(HttpMethod.Post, "Cari/odenis", payment);
        await api.SendJsonAsync(HttpMethod.Post, "Cari/odenis", payment);

        var overview = await api.GetJsonAsync($"Cari/odenisler/{customerId}?tip=medaxil");
        // One stored payment of 15, not two totalling 30.
        Assert.Equal(1, overview.GetProperty("totalCount").GetInt32());
        Assert.Equal(15m, overview.GetProperty("summary").GetProperty("paymentsReceived").GetDecimal());
    }

    [Fact]
    public async Task Product_search_sends_the_paging_headers()
    {
        var prefix = ApiFixture.Unique("Page");
        // Eleven products named prefix00 to prefix10; searching by the unique prefix matches only
        // these.
        for (var i = 0; i < 11; i++)
            await api.CreateProductAsync($"{prefix}{i:00}", ApiFixture.Unique("44"));

        var response = await api.Client.GetAsync($"Barkod/mehsullar?search={prefix}&pageSize=10&pageNumber=2");
        await ApiFixture.ReadOkAsync(response);

        // With 11 matches and pageSize 10 the total is 11 and the page count rounds up to 2.
        Assert.Equal("11", response.Headers.GetValues("X-Total-Count").Single());
        Assert.Equal("2", response.Headers.GetValues("X-Total-Pages").Single());
    }
}

using System.Net;
using System.Net.Http.Json;
using System.Text.Json;
using Dapper;
using DbProcesses;
using Microsoft.AspNetCore.Hosting;
using Microsoft.AspNetCore.Mvc.Testing;

namespace gallaro.Tests;

/// <summary>
/// One database for the whole run, made and migrated by 001's own code on the SQL Server stand-in,
/// and the API as Program.cs builds it, served by Kestrel on 127.0.0.1 and called over HTTP.
/// </summary>
public sealed class ApiFixture : IAsyncLifetime
{
    public static readonly string ServerConnection =
        Environment.GetEnvironmentVariable("STANDIN_SQL_CONNECTION")
        ?? "Data Source=127.0.0.1,1433;User ID=sa;Password=standin;Encrypt=False;";

    public string Database { get; } = $"gallaro_t{DateTime.UtcNow:yyMMddHHmmss}";
    public WebApplicationFactory<Program> Factory { get; private set; } = null!;
    public HttpClient Client { get; private set; } = null!;

    public async Task InitializeAsync()
    {
        var builder = new System.Data.SqlClient.SqlConnectionStringBuilder(ServerConnection);
        await SqlDbGenerator.CreateDatabaseIfNotExist(builder, Database);
        builder.InitialCatalog = Database;
        DatabaseMigrationRunner.UpdateWithResult(builder.ConnectionString);

        Factory = new WebApplicationFactory<Program>().WithWebHostBuilder(host =>
            host.UseSetting("ConnectionStrings:DefaultConnectionBase", ServerConnection));
        Factory.UseKestrel(options => options.Listen(IPAddress.Loopback, 0));
        Factory.StartServer();
        Client = Factory.CreateClient();
        Client.BaseAddress = new Uri(Client.BaseAddress!, $"/{Database}/");
    }

    public async Task DisposeAsync()
    {
        Client?.Dispose();
        if (Factory is not null) await Factory.DisposeAsync();
    }

    /// <summary>Runs the test's own setup SQL (values as parameters) on the test database.</summary>
    public async Task<T> SqlAsync<T>(string sql, object? values = null)
    {
        var builder = new Microsoft.Data.SqlClient.SqlConnectionStringBuilder(ServerConnection) { InitialCatalog = Database };
        using var connection = new Microsoft.Data.SqlClient.SqlConnection(builder.ConnectionString);
        return await connection.ExecuteScalarAsync<T>(sql, values);
    }

    public async Task<JsonElement> GetJsonAsync(string path)
    {
        var response = await Client.GetAsync(path);
        return await ReadOkAsync(response);
    }

    /// <summary>Sends the body as JSON, with the login's admin action token where one is given.</summary>
    public async Task<JsonElement> SendJsonAsync(HttpMethod method, string path, object? body, string? token = null)
    {
        var request = new HttpRequestMessage(method, path) { Content = body is null ? null : JsonContent.Create(body) };
        if (token is not null) request.Headers.Add("X-Admin-Action-Token", token);
        return await ReadOkAsync(await Client.SendAsync(request));
    }

    public static async Task<JsonElement> ReadOkAsync(HttpResponseMessage response)
    {
        var text = await response.Content.ReadAsStringAsync();
        Assert.True(response.IsSuccessStatusCode, $"{(int)response.StatusCode} {response.RequestMessage?.RequestUri}: {text}");
        return text.Length == 0 ? default : JsonDocument.Parse(text).RootElement.Clone();
    }

    public static string Unique(string prefix) => prefix + Guid.NewGuid().ToString("N")[..10];

    /// <summary>Logs in through Auth/login and returns the admin action token.</summary>
    public async Task<string> LoginAsync(string username = "Admin", string password = "1234")
    {
        var login = await SendJsonAsync(HttpMethod.Post, "Auth/login", new { Username = username, Password = password });
        return login.GetProperty("adminActionToken").GetString()!;
    }

    /// <summary>Creates a product through Barkod/mehsul and returns its id.</summary>
    public async Task<int> CreateProductAsync(string name, string barcode, decimal cost = 6m, decimal price = 10m)
    {
        var created = await SendJsonAsync(HttpMethod.Post, "Barkod/mehsul", new
        {
            Mehsul = name,
            Barkod = barcode,
            Aqiymet = cost,
            Sqiymet = price,
            Idolcu = 1,
            Idqrub = 1
        });
        return created.GetProperty("productId").GetInt32();
    }

    /// <summary>
    /// Sells one line through Satis/satis (a cash sale, type 5) and returns the invoice id; with
    /// campaigns the sale goes through the campaign basket as the app sends it after its check.
    /// </summary>
    public async Task<int> SellAsync(int productId, decimal quantity, decimal price, int customerId = 1, bool campaigns = false)
    {
        var sale = await SendJsonAsync(HttpMethod.Post, "Satis/satis", new
        {
            IdCari = customerId,
            IdKassa = 1,
            IdIstifadeci = 1,
            IdQaimetip = 5,
            NagdOdeme = quantity * price,
            CampaignsChecked = campaigns,
            ClientRequestId = Guid.NewGuid().ToString("N"),
            Items = new[] { new { IdMal = productId, Miqdar = quantity, Qiymet = price } }
        });
        return sale.GetProperty("id").GetInt32();
    }
}

[CollectionDefinition("api")]
public sealed class ApiCollection : ICollectionFixture<ApiFixture>
{
}

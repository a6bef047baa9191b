/*
 * Creates databases with SqlDbGenerator and checks the result on the server named by
 * STANDIN_SQL_CONNECTION, or on the built-in string. The first test confirms the name is absent in
 * master and creates it from a builder without a catalog. It then reads the schema version, a
 * seeded payment type and a column default from the new catalog. The second test creates a name
 * holding a space and square brackets and checks that it exists under exactly that name.
 */
using System.Data.SqlClient;
using DbProcesses;

namespace DbProcesses.Tests;

// Creating a database with SqlDbGenerator on the SQL Server stand-in (STANDIN_SQL_CONNECTION, or 127.0.0.1,1433).
public class SqlDbGeneratorTests
{
    private static readonly string Server = Environment.GetEnvironmentVariable("STANDIN_SQL_CONNECTION")
        ?? "Data Source=127.0.0.1,1433;User ID=sa;Password=standin;Encrypt=False;";

    [Fact]
    public async Task A_new_database_gets_the_base_schema_and_seed()
    {
        var name = "dbgen_" + Guid.NewGuid().ToString("N")[..12];
        var master = new SqlConnectionStringBuilder(Server) { InitialCatalog = "master" };
        Assert.False(await SqlDbGenerator.IsDbExist(master, name));

        await SqlDbGenerator.CreateDatabaseIfNotExist(new SqlConnectionStringBuilder(Server), name);

        Assert.True(await SqlDbGenerator.IsDbExist(master, name));
        using var connection = new SqlConnection(new SqlConnectionStringBuilder(Server) { InitialCatalog = name }.ConnectionString);
        connection.Open();
        using var version = new SqlCommand("SELECT DBversion FROM DBUpdateVersion", connection);
        // The base schema leaves DBversion at 8.
        Assert.Equal(8, Convert.ToInt32(version.ExecuteScalar()));
        using var payments = new SqlCommand("SELECT odemetip FROM odemetipler WHERE id = @id", connection);
        payments.Parameters.AddWithValue("@id", 1);
        Assert.Equal("Nağd Ödəmə", payments.ExecuteScalar());
        // The insert leaves out sqiymet2, so the 0 read back has to come from the column's
        // default.
        using var insert = new SqlCommand("INSERT INTO mehsul (mehsul, barkod) VALUES (@ad, @barkod); SELECT sqiymet2 FROM mehsul WHERE barkod = @barkod", connection);
        insert.Parameters.AddWithValue("@ad", "Test");
        insert.Parameters.AddWithValue("@barkod", "T001-1");
        Assert.Equal(0m, Convert.ToDecimal(insert.ExecuteScalar()));
    }

    [Fact]
    public async Task A_database_name_with_brackets_is_created_under_that_name()
    {
        var name = "dbgen_" + Guid.NewGuid().ToString("N")[..8] + " [filial]";
        var master = new SqlConnectionStringBuilder(Server) { InitialCatalog = "master" };

        await SqlDbGenerator.CreateDatabaseIfNotExist(new SqlConnectionStringBuilder(Server), name);

        // IsDbExist has to find the database by the exact name, brackets and space included.
        Assert.True(await SqlDbGenerator.IsDbExist(master, name));
    }
}

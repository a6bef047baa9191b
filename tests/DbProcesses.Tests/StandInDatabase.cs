/*
 * Holds the helpers the DbProcesses tests use to reach the server: the connection string, creation
 * of a uniquely named database through SqlDbGenerator, and one-statement queries. Each Scalar call
 * opens and disposes its own connection, so calls share no session.
 */
using System.Data.SqlClient;

namespace DbProcesses.Tests;

// A database made by 001's own SqlDbGenerator on the SQL Server stand-in (STANDIN_SQL_CONNECTION, or 127.0.0.1,1433).
internal static class StandInDatabase
{
    public static readonly string Server = Environment.GetEnvironmentVariable("STANDIN_SQL_CONNECTION")
        ?? "Data Source=127.0.0.1,1433;User ID=sa;Password=standin;Encrypt=False;";

    public static async Task<string> CreateAsync(string prefix)
    {
        // For example, the prefix "chain" gives "chain_" followed by ten hex characters.
        var name = prefix + "_" + Guid.NewGuid().ToString("N")[..10];
        await SqlDbGenerator.CreateDatabaseIfNotExist(new SqlConnectionStringBuilder(Server), name);
        return name;
    }

    public static string ConnectionString(string database) => new SqlConnectionStringBuilder(Server) { InitialCatalog = database }.ConnectionString;

    public static object Scalar(string database, string sql, params (string name, object value)[] parameters)
    {
        using var connection = new SqlConnection(ConnectionString(database));
        connection.Open();
        using var command = new SqlCommand(sql, connection);
        foreach (var (name, value) in parameters) command.Parameters.AddWithValue(name, value);
        // Returns the first column of the first row: null when no row comes back, and DBNull.Value
        // for a SQL NULL.
        return command.ExecuteScalar();
    }
}

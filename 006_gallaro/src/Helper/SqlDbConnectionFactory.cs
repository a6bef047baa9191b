/*
 * Creates SQL Server connections for a named database by taking the DefaultConnectionBase
 * connection string and replacing only its initial catalog, so every branch database uses the same
 * server and login settings.
 */
using System.Data;
using Microsoft.Data.SqlClient;
using gallaro.Helper;

namespace gallaro.Helper;

/// <summary>
/// SQL Server-specific implementation of IDbConnectionFactory.
/// </summary>
public class SqlDbConnectionFactory : IDbConnectionFactory
{
    private readonly IConfiguration _configuration;

    public SqlDbConnectionFactory(IConfiguration configuration)
    {
        _configuration = configuration;
    }

    public IDbConnection CreateConnection(string databaseName)
    {
        var connectionString = _configuration.GetConnectionString("DefaultConnectionBase");
        var builder = new SqlConnectionStringBuilder(connectionString)
        {
            InitialCatalog = databaseName
        };
        // The connection is returned unopened; the caller opens and disposes it.
        return new SqlConnection(builder.ConnectionString);
    }
}

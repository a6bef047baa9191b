/*
 * Hands out a connection to one named database on the configured server. SqlDbConnectionFactory
 * is the implementation registered in Program.cs; controllers and services take this interface.
 */
using System.Data;

namespace gallaro.Helper;

public interface IDbConnectionFactory
{
    /// <summary>
    /// Returns an unopened connection whose initial catalog is databaseName; the caller opens and
    /// disposes it.
    /// </summary>
    IDbConnection CreateConnection(string databaseName);
}

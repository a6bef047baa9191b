/*
 * Thin async wrappers over Dapper that run raw SQL text on one injected connection and return a
 * DataTable, a JSON string or a success flag, plus a holder that exposes a single default
 * connection. Neither class opens, closes or disposes the connection it receives; that stays with
 * the caller.
 */
using System.Data;
using Dapper;
using Newtonsoft.Json;

namespace gallaro.Helper
{
    public class AsyncDatabaseHelper
    {
        private readonly IDbConnection _connection;

        public AsyncDatabaseHelper(IDbConnection connection)
        {
            _connection = connection;
        }

        public async Task<DataTable> ExecuteQueryToDataTableAsync(string query)
        {
            using var reader = await _connection.ExecuteReaderAsync(query);
            var dataTable = new DataTable();
            dataTable.Load(reader);
            return dataTable;
        }

        public async Task<string> ExecuteQueryToJsonAsync(string query)
        {
            var result = await _connection.QueryAsync(query);
            return JsonConvert.SerializeObject(result);
        }

        public async Task<bool> ExecAsync(string query)
        {
            try
            {
                await _connection.ExecuteAsync(query);
                return true;
            }
            catch (System.Exception)
            {
                // Any exception, from SQL or from the connection, becomes false and its detail is
                // dropped, so callers cannot tell one failure from another.
                return false;
            }
        }
    }

    public class DatabaseConnections
    {
        public IDbConnection DefaultConnection { get; }

        public DatabaseConnections(IDbConnection defaultConnection)
        {
            DefaultConnection = defaultConnection;
        }
    }
}

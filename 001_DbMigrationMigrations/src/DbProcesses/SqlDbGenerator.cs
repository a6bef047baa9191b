/*
 * Checks whether a SQL Server database exists, and creates and fills one from script templates.
 * CreateDatabaseIfNotExist copies the caller's connection settings, then runs three steps in order
 * on that single copy: create the database through master, run the schema script, then run the
 * content script. Each step sets InitialCatalog on the shared builder and opens its own
 * connection.
 */
using System.Threading.Tasks;
using System.Data.SqlClient;
using System;
using System.Linq;

namespace DbProcesses
{
    public static partial class SqlDbGenerator
    {
        public static async Task<bool> IsDbExist(SqlConnectionStringBuilder connStringBuilder, string dbName)
        {
            using (SqlConnection conn = new SqlConnection(connStringBuilder.ConnectionString))
            {
                conn.Open();
                SqlCommand command = new SqlCommand("select DB_ID(@dbName)", conn);
                command.Parameters.AddWithValue("@dbName", dbName ?? string.Empty);
                object value = await command.ExecuteScalarAsync();
                // DB_ID yields SQL NULL for an unknown name, which ExecuteScalarAsync returns as
                // DBNull.Value; a null name is sent as an empty string.
                bool isDbExist = value != DBNull.Value;
                conn.Close();
                return isDbExist;
            }
        }

        public static async Task CreateDatabaseIfNotExist(SqlConnectionStringBuilder connStringBuilder, string databaseName)
        {
            // The helpers below overwrite InitialCatalog, so working on a copy leaves the caller's
            // builder unchanged.
            connStringBuilder = new SqlConnectionStringBuilder(connStringBuilder.ConnectionString);
            await CreateDbFile(connStringBuilder, databaseName);
            await CreateDbSchema(connStringBuilder, databaseName);
            await CreateDbContent(connStringBuilder, databaseName);
        }

        private static async Task CreateDbFile(SqlConnectionStringBuilder connStringBuilder, string databaseName)
        {
            // The target database may not exist yet, so this step connects to master.
            connStringBuilder.InitialCatalog = "master";
            using (SqlConnection conn = new SqlConnection(connStringBuilder.ConnectionString))
            {
                conn.Open();
                // Doubling ']' keeps the name one bracketed identifier, e.g. "a]b" becomes "a]]b".
                var createTemplateCommand = string.Format(SqlScriptTemplate_CreateDbCommand, databaseName.Replace("]", "]]"));
                SqlCommand command = new SqlCommand(createTemplateCommand, conn);
                await command.ExecuteNonQueryAsync();
                conn.Close();
            }
        }

        private static async Task CreateDbSchema(SqlConnectionStringBuilder connStringBuilder, string databaseName)
        {
            // This needs CreateDbFile to have run first, since the connection opens inside the new
            // database.
            connStringBuilder.InitialCatalog = databaseName;
            using (SqlConnection conn = new SqlConnection(connStringBuilder.ConnectionString))
            {
                conn.Open();
                var sqlCommandFullText = string.Format(SqlScriptTemplate_CreateDbSchemaCommand, databaseName.Replace("]", "]]"));
                // Each piece between "GO" markers runs as its own command, in order, on this one
                // connection.
                var sqlCommandTextPartList = sqlCommandFullText.Split(new string[] { "GO" }, System.StringSplitOptions.RemoveEmptyEntries);
                for (int i = 0; i < sqlCommandTextPartList.Count(); i++)
                {
                    var sqlCommandText = sqlCommandTextPartList[i];
                    SqlCommand command = new SqlCommand(sqlCommandText, conn);
                    await command.ExecuteNonQueryAsync();
                }
                conn.Close();
            }
        }

        private static async Task CreateDbContent(SqlConnectionStringBuilder connStringBuilder, string databaseName)
        {
            connStringBuilder.InitialCatalog = databaseName;
            using (SqlConnection conn = new SqlConnection(connStringBuilder.ConnectionString))
            {
                conn.Open();
                var sqlCommandFullText = string.Format(SqlScriptTemplate_CreateDbContentCommand, databaseName);
                var sqlCommandTextPartList = sqlCommandFullText.Split(new string[] { "GO" }, System.StringSplitOptions.RemoveEmptyEntries);
                for (int i = 0; i < sqlCommandTextPartList.Count(); i++)
                {
                    var sqlCommandText = sqlCommandTextPartList[i];
                    SqlCommand command = new SqlCommand(sqlCommandText, conn);
                    await command.ExecuteNonQueryAsync();
                }
                conn.Close();
            }
        }
    }
}

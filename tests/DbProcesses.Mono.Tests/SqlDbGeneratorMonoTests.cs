/*
 * Creates a uniquely named database with SqlDbGenerator from the Mono test project and checks it
 * through System.Data.SqlClient. The name is first confirmed absent in master, then created from a
 * builder with no catalog, then found again in master. A connection to the new catalog then reads
 * the seeded users and the first customer. The server comes from STANDIN_SQL_CONNECTION when it is
 * set, else from the built-in string.
 */
using System;
using System.Data.SqlClient;
using System.Threading.Tasks;
using DbProcesses;
using Xunit;

namespace DbProcesses.Mono.Tests
{
    // Creating a database with SqlDbGenerator through 001's net48 build and Mono's System.Data.SqlClient, as 007 prepares
    // a database.
    public class SqlDbGeneratorMonoTests
    {
        private static readonly string Server = Environment.GetEnvironmentVariable("STANDIN_SQL_CONNECTION")
            ?? "Data Source=127.0.0.1,1433;User ID=sa;Password=standin;Encrypt=False;";

        [Fact]
        public async Task Creates_the_database_with_the_base_schema_and_seed_under_Mono()
        {
            // Twelve hex characters of a new Guid keep this name apart from databases that earlier
            // runs left behind, so the absence check can hold.
            var name = "monogen_" + Guid.NewGuid().ToString("N").Substring(0, 12);
            var master = new SqlConnectionStringBuilder(Server) { InitialCatalog = "master" };
            Assert.False(await SqlDbGenerator.IsDbExist(master, name));

            await SqlDbGenerator.CreateDatabaseIfNotExist(new SqlConnectionStringBuilder(Server), name);

            Assert.True(await SqlDbGenerator.IsDbExist(new SqlConnectionStringBuilder(Server) { InitialCatalog = "master" }, name));
            using (var connection = new SqlConnection(new SqlConnectionStringBuilder(Server) { InitialCatalog = name }.ConnectionString))
            {
                connection.Open();
                using (var users = new SqlCommand("SELECT COUNT(*) FROM istifadeciler", connection))
                    Assert.True(Convert.ToInt32(users.ExecuteScalar()) > 0);
                using (var customer = new SqlCommand("SELECT cariad FROM cariler WHERE id = @id", connection))
                {
                    customer.Parameters.AddWithValue("@id", 1);
                    // The seeded name is compared as stored, so its non-ASCII letters have to
                    // survive the round trip through the driver.
                    Assert.Equal("Pərakəndə Müştəri1", customer.ExecuteScalar());
                }
            }
        }
    }
}

// Creates a database with 001's base schema and seed if it is missing, migrates it to the latest version and
// prints what the library returns. Needs the SQL Server stand-in (scripts/start-services.sh).
// Usage: dotnet run --project examples/DbProcesses.Example [database]   (default: magaza)
using System.Data.SqlClient;
using DbProcesses;

var server = Environment.GetEnvironmentVariable("STANDIN_SQL_CONNECTION")
    ?? "Data Source=127.0.0.1,1433;User ID=sa;Password=standin;Encrypt=False;";
var database = args.Length > 0 ? args[0] : "magaza";

var master = new SqlConnectionStringBuilder(server) { InitialCatalog = "master" };
var exists = await SqlDbGenerator.IsDbExist(master, database);
Console.WriteLine($"IsDbExist({database}): {exists}");
if (!exists)
{
    await SqlDbGenerator.CreateDatabaseIfNotExist(new SqlConnectionStringBuilder(server), database);
    Console.WriteLine($"CreateDatabaseIfNotExist({database}): done, IsDbExist: {await SqlDbGenerator.IsDbExist(master, database)}");
}

try
{
    var result = DatabaseMigrationRunner.UpdateWithResult(new SqlConnectionStringBuilder(server) { InitialCatalog = database }.ConnectionString);
    Console.WriteLine($"UpdateWithResult: version {result.InitialVersion} -> {result.FinalVersion}, changes: {result.HasChanges}");
}
catch (DatabaseMigrationException ex)
{
    Console.WriteLine($"UpdateWithResult stopped at version {ex.CurrentVersion}: {ex.Message.Split('\n')[0]}");
}

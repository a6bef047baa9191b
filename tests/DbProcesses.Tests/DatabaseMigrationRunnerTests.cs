namespace DbProcesses.Tests;

// 001-2 and 001-3 through DatabaseMigrationRunner on the SQL Server stand-in. Without the scripts of migrations 177,
// 178, 185 and 186 (embedded .sql files) a run stops after 176 with DatabaseMigrationException(176); with them it
// reaches 193.
public class DatabaseMigrationRunnerTests
{
    private static readonly bool ScriptsPresent = typeof(DatabaseMigrationRunner).Assembly.GetManifestResourceNames()
        .Any(n => n.EndsWith("Migration_177_Mobile_Order_History_Up.sql", StringComparison.Ordinal));
    private static readonly long LastReachable = ScriptsPresent ? 193 : 176;

    [Fact]
    public async Task Two_runs_at_once_migrate_a_new_database_once_and_a_third_changes_nothing()
    {
        var database = await StandInDatabase.CreateAsync("migrate");
        var connectionString = StandInDatabase.ConnectionString(database);

        var runs = new[] { Task.Run(() => Run(connectionString)), Task.Run(() => Run(connectionString)) };
        var versions = await Task.WhenAll(runs);

        Assert.All(versions, v => Assert.Equal(LastReachable, v));
        Assert.Equal(0, Convert.ToInt32(StandInDatabase.Scalar(database, "SELECT COUNT(*) - COUNT(DISTINCT Version) FROM dbo.VersionInfo")));
        var applied = Convert.ToInt32(StandInDatabase.Scalar(database, "SELECT COUNT(*) FROM dbo.VersionInfo"));

        Assert.Equal(LastReachable, Run(connectionString));
        Assert.Equal(applied, Convert.ToInt32(StandInDatabase.Scalar(database, "SELECT COUNT(*) FROM dbo.VersionInfo")));
    }

    [Fact]
    public async Task Downgrade_takes_a_migrated_database_back_to_an_earlier_version()
    {
        var database = await StandInDatabase.CreateAsync("downgrade");
        var connectionString = StandInDatabase.ConnectionString(database);
        Run(connectionString);

        DatabaseMigrationRunner.Downgrade(connectionString, 170);

        Assert.Equal(170L, Convert.ToInt64(StandInDatabase.Scalar(database, "SELECT MAX(Version) FROM dbo.VersionInfo")));
        // migration 174 added Ayar.mehsulauditlogaktiv; its Down removes it again
        Assert.Equal(DBNull.Value, StandInDatabase.Scalar(database, "SELECT COL_LENGTH(N'dbo.Ayar', N'mehsulauditlogaktiv')"));
    }

    private static long Run(string connectionString)
    {
        try
        {
            return DatabaseMigrationRunner.UpdateWithResult(connectionString).FinalVersion;
        }
        catch (DatabaseMigrationException ex) when (!ScriptsPresent)
        {
            Assert.Contains("Migration_177", ex.Message);
            return ex.CurrentVersion;
        }
    }
}

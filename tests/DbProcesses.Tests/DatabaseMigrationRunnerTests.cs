/*
 * Runs DatabaseMigrationRunner against fresh databases from StandInDatabase and reads
 * dbo.VersionInfo to see what was applied. One test starts two updates at once on the same
 * database and then a third. It checks that each run reports the last version and that no version
 * row is doubled or added. The other test migrates fully and then downgrades to 170.
 */
namespace DbProcesses.Tests;

// Migrating and downgrading through DatabaseMigrationRunner on the SQL Server stand-in: a new database reaches 194,
// the last migration.
public class DatabaseMigrationRunnerTests
{
    private const long LastReachable = 194;

    [Fact]
    public async Task Two_runs_at_once_migrate_a_new_database_once_and_a_third_changes_nothing()
    {
        var database = await StandInDatabase.CreateAsync("migrate");
        var connectionString = StandInDatabase.ConnectionString(database);

        var runs = new[] { Task.Run(() => Run(connectionString)), Task.Run(() => Run(connectionString)) };
        var versions = await Task.WhenAll(runs);

        Assert.All(versions, v => Assert.Equal(LastReachable, v));
        // COUNT(*) minus COUNT(DISTINCT Version) is zero only when no version was recorded twice;
        // for example, 3 rows holding 2 distinct versions would give 1.
        Assert.Equal(0, Convert.ToInt32(StandInDatabase.Scalar(database, "SELECT COUNT(*) - COUNT(DISTINCT Version) FROM dbo.VersionInfo")));
        var applied = Convert.ToInt32(StandInDatabase.Scalar(database, "SELECT COUNT(*) FROM dbo.VersionInfo"));

        // The third run must report 194 and leave the row count it found unchanged.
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

    private static long Run(string connectionString) => DatabaseMigrationRunner.UpdateWithResult(connectionString).FinalVersion;
}

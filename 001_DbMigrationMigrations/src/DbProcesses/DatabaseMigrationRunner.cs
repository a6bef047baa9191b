/*
 * Runs FluentMigrator migrations from this assembly against SQL Server while holding a server-side
 * application lock, so only one client migrates a given database at a time. UpdateWithResult
 * sets TrustServerCertificate when the connection string leaves it unset and takes the session-owned lock. Under
 * the lock it reads the highest applied version from dbo.VersionInfo, migrates, reads the version
 * again and returns both numbers. Any failure other than DatabaseMigrationException is wrapped in
 * one that carries the version reached. Downgrade builds the same runner and migrates down to a
 * given version.
 */
using FluentMigrator.Runner;
using Microsoft.Data.SqlClient;
using Microsoft.Extensions.DependencyInjection;
using Microsoft.Extensions.Logging;
using System;
using System.Data;
using System.Reflection;

namespace DbProcesses
{
    public class DatabaseMigrationRunner
    {
        /// <summary>
        /// Every client that uses this resource name on the same database contends for one lock;
        /// application locks are scoped to the current database, so clients on different databases
        /// do not block each other.
        /// </summary>
        private const string MigrationLockResource = "SelviRo:DatabaseMigrations";
        private static readonly TimeSpan MigrationCommandTimeout = TimeSpan.FromMinutes(5);

        /// <summary>
        /// Owns the connection that holds the lock; the lock belongs to that session, so the
        /// connection must stay open for the whole migration, and closing it releases the lock.
        /// </summary>
        private sealed class MigrationExecutionLock : IDisposable
        {
            private readonly SqlConnection _connection;
            private bool _disposed;

            private MigrationExecutionLock(SqlConnection connection)
            {
                _connection = connection;
            }

            public static MigrationExecutionLock Acquire(string connectionString)
            {
                var connection = new SqlConnection(connectionString);
                try
                {
                    connection.Open();

                    using (var command = connection.CreateCommand())
                    {
                        command.CommandText = @"
DECLARE @LockResult int;
EXEC @LockResult = sys.sp_getapplock
    @Resource = @Resource,
    @LockMode = N'Exclusive',
    @LockOwner = N'Session',
    @LockTimeout = @LockTimeout;
SELECT @LockResult;";
                        command.CommandType = CommandType.Text;
                        // The server waits up to 60000 ms (60 s) for the lock, and the 75-second
                        // command timeout leaves 15 s beyond that, so the server's own timeout
                        // result arrives before the client gives up.
                        command.CommandTimeout = 75;
                        command.Parameters.Add("@Resource", SqlDbType.NVarChar, 255).Value = MigrationLockResource;
                        command.Parameters.Add("@LockTimeout", SqlDbType.Int).Value = 60000;

                        int lockResult = Convert.ToInt32(command.ExecuteScalar());
                        // sp_getapplock returns 0 or 1 when the lock is granted, either at once or
                        // after waiting, and a negative code when it is not, such as when the
                        // 60-second wait runs out.
                        if (lockResult < 0)
                            throw new TimeoutException("Another cash register is updating this database. Lock result: " + lockResult);
                    }

                    return new MigrationExecutionLock(connection);
                }
                catch
                {
                    // On any failure, including a refused lock, the connection is disposed here
                    // because no lock object will exist to own it.
                    connection.Dispose();
                    throw;
                }
            }

            public void Dispose()
            {
                // A second Dispose returns at once, so the release command runs at most once.
                if (_disposed) return;
                _disposed = true;

                try
                {
                    if (_connection.State == ConnectionState.Open)
                    {
                        using (var command = _connection.CreateCommand())
                        {
                            command.CommandText = @"
EXEC sys.sp_releaseapplock
    @Resource = @Resource,
    @LockOwner = N'Session';";
                            command.CommandType = CommandType.Text;
                            command.CommandTimeout = 15;
                            command.Parameters.Add("@Resource", SqlDbType.NVarChar, 255).Value = MigrationLockResource;
                            command.ExecuteNonQuery();
                        }
                    }
                }
                catch
                {
                    // The database lock is session-owned, so closing the connection
                    // also releases it if this explicit release command cannot complete.
                }
                finally
                {
                    _connection.Dispose();
                }
            }
        }

        public static void Update(string connectionString, long? version = null)
        {
            UpdateWithResult(connectionString, version);
        }

        public static DatabaseMigrationResult UpdateWithResult(string connectionString, long? version = null)
        {
            // Every later step uses the normalized string, so the lock, the version reads and the
            // runner all connect with the same settings.
            connectionString = AddTrustExpressionIfNecessary(connectionString);
            // Failures here map to 0, so an unreachable database does not throw before the lock;
            // the value is replaced once the lock is held.
            long initialVersion = SafeReadCurrentVersion(connectionString);

            try
            {
                using (AcquireMigrationLock(connectionString))
                {
                    // Read again under the lock because another register may have migrated while
                    // this one waited; if it moved the database from 100 to 120, the result
                    // reports 120 as the starting version.
                    initialVersion = ReadCurrentVersion(connectionString);

                    using (var serviceProvider = CreateServices(connectionString))
                    using (var scope = serviceProvider.CreateScope())
                        UpdateDatabase(scope.ServiceProvider, version);

                    long finalVersion = ReadCurrentVersion(connectionString);
                    return new DatabaseMigrationResult(initialVersion, finalVersion);
                }
            }
            catch (DatabaseMigrationException)
            {
                // This exception already carries a version, so it passes through rather than being
                // wrapped a second time.
                throw;
            }
            catch (Exception ex)
            {
                // The version is read again after the failure, so it reflects the migrations
                // recorded before the error, or 0 if the database cannot be read at all.
                throw new DatabaseMigrationException(SafeReadCurrentVersion(connectionString), ex);
            }
        }

        public static void Downgrade(string connectionString, long version)
        {
            connectionString = AddTrustExpressionIfNecessary(connectionString);
            using (var serviceProvider = CreateServices(connectionString))
            using (var scope = serviceProvider.CreateScope())
                DowngradeDatabase(scope.ServiceProvider, version);
        }

        static string AddTrustExpressionIfNecessary(string connectionString)
        {
            if (string.IsNullOrWhiteSpace(connectionString))
                throw new ArgumentException("Database connection string is empty.", nameof(connectionString));

            // The builder parses and rewrites the string, so the returned text is its normalized
            // form, with TrustServerCertificate=True added only when the string does not set it.
            var connectionStringBuilder = new SqlConnectionStringBuilder(connectionString);
            if (!connectionStringBuilder.ShouldSerialize("TrustServerCertificate"))
                connectionStringBuilder.TrustServerCertificate = true;
            return connectionStringBuilder.ConnectionString;
        }

        static ServiceProvider CreateServices(string connectionString)
        {
            // Migrations are found by scanning the assembly that contains this class; each command
            // runs with a five-minute timeout, and runner output goes to the console.
            return new ServiceCollection()
                .AddFluentMigratorCore()
                .ConfigureRunner(rb => rb
                    .AddSqlServer()
                    .WithGlobalConnectionString(connectionString)
                    .WithGlobalCommandTimeout(MigrationCommandTimeout)
                    .ScanIn(typeof(DatabaseMigrationRunner).Assembly).For.Migrations())
                .AddLogging(lb => lb.AddFluentMigratorConsole())
                .BuildServiceProvider(false);
        }

        static void UpdateDatabase(IServiceProvider serviceProvider, long? version = null)
        {
            var runner = serviceProvider.GetRequiredService<IMigrationRunner>();

            // A null version applies every pending migration; a value migrates up to and including
            // that version.
            if (version.HasValue) runner.MigrateUp(version.Value);
            else runner.MigrateUp();
        }

        static void DowngradeDatabase(IServiceProvider serviceProvider, long version)
        {
            IMigrationRunner runner = serviceProvider.GetRequiredService<IMigrationRunner>();
            // Rolls back the migrations above the given version, leaving that version as the
            // highest applied one.
            runner.MigrateDown(version);
        }

        static IDisposable AcquireMigrationLock(string connectionString)
        {
            return MigrationExecutionLock.Acquire(connectionString);
        }

        static long SafeReadCurrentVersion(string connectionString)
        {
            try
            {
                return ReadCurrentVersion(connectionString);
            }
            catch
            {
                // Any failure, such as an unreachable server, yields 0, the same value a database
                // with no migrations gives.
                return 0;
            }
        }

        static long ReadCurrentVersion(string connectionString)
        {
            using (var connection = new SqlConnection(connectionString))
            using (var command = connection.CreateCommand())
            {
                // dbo.VersionInfo is the table where FluentMigrator records applied migrations. A
                // missing or empty table yields 0; otherwise the query returns the highest version
                // number, not a count, so versions 1, 2 and 5 give 5.
                command.CommandText = @"
IF OBJECT_ID(N'dbo.VersionInfo', N'U') IS NULL
    SELECT CONVERT(bigint, 0);
ELSE
    SELECT ISNULL(MAX(Version), 0) FROM dbo.VersionInfo;";
                command.CommandType = CommandType.Text;
                command.CommandTimeout = 30;

                connection.Open();
                return Convert.ToInt64(command.ExecuteScalar());
            }
        }
    }
}

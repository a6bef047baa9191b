/*
 * Holds the schema version before and after a migration run; HasChanges is true only when the two
 * differ.
 */
namespace DbProcesses
{
    public sealed class DatabaseMigrationResult
    {
        public DatabaseMigrationResult(long initialVersion, long finalVersion)
        {
            InitialVersion = initialVersion;
            FinalVersion = finalVersion;
        }

        public long InitialVersion { get; }

        public long FinalVersion { get; }

        public bool HasChanges => InitialVersion != FinalVersion;
    }
}

/*
 * Raised when a migration run fails; it records the highest applied version read after the failure
 * together with the underlying error. Its message combines that version with the inner message, or
 * with "Unknown error." when no inner exception is given.
 */
using System;

namespace DbProcesses
{
    [Serializable]
    public sealed class DatabaseMigrationException : Exception
    {
        public DatabaseMigrationException(long currentVersion, Exception innerException)
            : base(BuildMessage(currentVersion, innerException), innerException)
        {
            CurrentVersion = currentVersion;
        }

        public long CurrentVersion { get; }

        private static string BuildMessage(long currentVersion, Exception innerException)
        {
            string reason = innerException == null ? "Unknown error." : innerException.Message;
            return string.Format("Database migration stopped after version {0}. Reason: {1}", currentVersion, reason);
        }
    }
}

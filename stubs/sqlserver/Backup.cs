// SQL Server stand-in: BACKUP DATABASE ... TO DISK and RESTORE (FILELISTONLY / DATABASE) with pg_dump / pg_restore.
namespace SqlServerStandIn
{
    public static class Backup
    {
        public static Task Run(Interpreter it, Session s, Frame f, List<Token> t, CancellationToken ct)
            => throw new TdsException(50000, "BACKUP / RESTORE is not supported by the stand-in yet.");
    }
}

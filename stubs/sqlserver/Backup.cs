// SQL Server stand-in: BACKUP DATABASE ... TO DISK and RESTORE (FILELISTONLY / DATABASE) with pg_dump / pg_restore
// (PostgreSQL's custom archive format in the named file).
using System.Diagnostics;
using Npgsql;

namespace SqlServerStandIn
{
    public sealed partial class Interpreter
    {
        const string PgBin = "/usr/lib/postgresql/15/bin/";

        async Task RunBackup(Session s, Frame f, List<Token> t, CancellationToken ct)
        {
            // BACKUP DATABASE name TO DISK = path [WITH ...]
            // RESTORE FILELISTONLY FROM DISK = path
            // RESTORE DATABASE name FROM DISK = path [WITH REPLACE, MOVE ..., ...]
            string kind = t[0].Up, what = t[1].Up;
            // HEADERONLY and LABELONLY return the same file-list rows as FILELISTONLY here, unlike
            // SQL Server, where each of the three returns its own set of columns.
            if (kind == "RESTORE" && what is "VERIFYONLY" or "HEADERONLY" or "LABELONLY" or "FILELISTONLY")
            {
                var path = await DiskPath(s, f, t);
                var dbName = await ArchiveDatabase(path);
                // VERIFYONLY here only needs pg_restore to list the archive and find a database
                // name in it, while SQL Server reads and checks the whole backup set.
                if (what == "VERIFYONLY") { s.Out.Message(false, 3262, 1, 0, $"The backup set on file 1 is valid.", "", 1); return; }
                var r = new PgResult
                {
                    Columns = new List<TdsWriter.Column>
                    {
                        new() { Name = "LogicalName", Type = "nvarchar", Length = 128 },
                        new() { Name = "PhysicalName", Type = "nvarchar", Length = 260 },
                        new() { Name = "Type", Type = "nvarchar", Length = 1 },
                        new() { Name = "FileGroupName", Type = "nvarchar", Length = 128 },
                        new() { Name = "Size", Type = "decimal", Precision = 20, Scale = 0 },
                        new() { Name = "MaxSize", Type = "decimal", Precision = 20, Scale = 0 },
                        new() { Name = "FileId", Type = "bigint" },
                    }
                };
                var size = (decimal)new FileInfo(path).Length;
                r.Rows.Add(new object[] { dbName, $"/var/opt/mssql/data/{dbName}.mdf", "D", "PRIMARY", size, 35184372080640m, 1L });
                r.Rows.Add(new object[] { dbName + "_log", $"/var/opt/mssql/data/{dbName}_log.ldf", "L", DBNull.Value, 0m, 2199023255552m, 2L });
                await SendResult(s, r, null);
                Done(s, f, CmdSelect, r.Rows.Count, true);
                return;
            }
            if (what != "DATABASE") throw new TdsException(3201, $"{kind} {what} is not supported by the stand-in.");
            var name = t[2].Kind == Tk.Var ? (f.TryGetVar(t[2].Text, out var v) ? v.Value as string : null) : t[2].Text;
            if (string.IsNullOrEmpty(name)) throw new TdsException(102, "Incorrect syntax near 'DATABASE'.", 15);
            var file = await DiskPath(s, f, t);
            var pg = PgName(name);
            var cs = new NpgsqlConnectionStringBuilder(_pgBase);
            if (kind == "BACKUP")
            {
                if (!await DatabaseExists(pg)) throw new TdsException(911, $"Database '{name}' does not exist. Make sure that the name is entered correctly.");
                var dir = Path.GetDirectoryName(Path.GetFullPath(file));
                if (!Directory.Exists(dir)) throw new TdsException(3201, $"Cannot open backup device '{file}'. Operating system error 3(The system cannot find the path specified.).");
                // Options after WITH are not read, and pg_dump writes the file afresh, whereas SQL
                // Server by default (NOINIT) appends a new backup set to an existing device.
                await RunTool("pg_dump", $"-Fc -h {cs.Host} -p {cs.Port} -U {cs.Username} -d {pg} -f \"{file}\"", ct);
                s.Out.Message(false, 3211, 1, 0, "100 percent processed.", "", 1);
                s.Out.Message(false, 3014, 1, 0, $"BACKUP DATABASE successfully processed.", "", 1);
                return;
            }
            if (!File.Exists(file)) throw new TdsException(3201, $"Cannot open backup device '{file}'. Operating system error 2(The system cannot find the file specified.).");
            bool exists = await DatabaseExists(pg);
            // MOVE and the other RESTORE options are ignored and only REPLACE is looked at, while
            // SQL Server uses MOVE to relocate the restored files.
            bool replace = t.Any(x => x.Is("REPLACE"));
            if (exists && !replace && await ArchiveDatabase(file) != pg)
                throw new TdsException(3154, "The backup set holds a backup of a database other than the existing '" + name + "' database.");
            // Only the calling session's own database counts as in use, and other connections are
            // cut off by the forced drop below; SQL Server fails with 3101 while any other session
            // uses the database.
            if (PgName(s.Database) == pg) throw new TdsException(3101, "Exclusive access could not be obtained because the database is in use.");
            await CreateLock.WaitAsync(ct);
            try
            {
                using (var c = new NpgsqlConnection(new NpgsqlConnectionStringBuilder(_pgBase) { Database = "postgres" }.ConnectionString))
                {
                    await c.OpenAsync(ct);
                    NpgsqlConnection.ClearAllPools();
                    using (var drop = new NpgsqlCommand($"DROP DATABASE IF EXISTS {Translator.QuoteIdent(pg)} WITH (FORCE)", c)) await drop.ExecuteNonQueryAsync(ct);
                    using (var create = new NpgsqlCommand($"CREATE DATABASE {Translator.QuoteIdent(pg)} TEMPLATE template0 ENCODING 'UTF8'", c)) await create.ExecuteNonQueryAsync(ct);
                    using (var comment = new NpgsqlCommand($"COMMENT ON DATABASE {Translator.QuoteIdent(pg)} IS {Translator.Lit(name)}", c)) await comment.ExecuteNonQueryAsync(ct);
                }
                using (var c = new NpgsqlConnection(new NpgsqlConnectionStringBuilder(_pgBase) { Database = pg }.ConnectionString))
                {
                    // bit defaults such as DEFAULT 0 need the integer-to-boolean assignment cast before the tables come back
                    await c.OpenAsync(ct);
                    using var cast = new NpgsqlCommand("UPDATE pg_cast SET castcontext = 'a' WHERE castsource = 'integer'::regtype AND casttarget = 'boolean'::regtype", c);
                    await cast.ExecuteNonQueryAsync(ct);
                }
                await RunTool("pg_restore", $"--no-owner -h {cs.Host} -p {cs.Port} -U {cs.Username} -d {pg} \"{file}\"", ct);
                using (var c = new NpgsqlConnection(new NpgsqlConnectionStringBuilder(_pgBase) { Database = pg }.ConnectionString))
                {
                    await c.OpenAsync(ct);
                    using var boot = new NpgsqlCommand(Bootstrap.Sql, c);
                    await boot.ExecuteNonQueryAsync(ct);
                }
                lock (Bootstrapped) { Bootstrapped.Add(pg); Remade.Add(pg); }
                ClearCaches();
                lock (_procCache) _procCache.Clear();
            }
            finally { CreateLock.Release(); }
            s.Out.Message(false, 3014, 1, 0, "RESTORE DATABASE successfully processed.", "", 1);
        }

        async Task<string> DiskPath(Session s, Frame f, List<Token> t)
        {
            int d = t.FindIndex(x => x.Is("DISK"));
            if (d < 0 || d + 2 >= t.Count) throw new TdsException(3201, "Only DISK backup devices are supported by the stand-in.");
            var v = await Scalar(s, "SELECT CAST(" + Translator.Translate(t.GetRange(d + 2, 1), f) + " AS text)");
            return v as string ?? throw new TdsException(3201, "Cannot open backup device ''.");
        }

        async Task<string> ArchiveDatabase(string path)
        {
            if (!File.Exists(path)) throw new TdsException(3201, $"Cannot open backup device '{path}'. Operating system error 2(The system cannot find the file specified.).");
            var list = await RunTool("pg_restore", $"-l \"{path}\"", default);
            foreach (var line in list.Split('\n'))
            {
                var l = line.Trim();
                if (l.StartsWith(";     Dbname:", StringComparison.OrdinalIgnoreCase) || l.StartsWith("; Dbname:", StringComparison.OrdinalIgnoreCase)) return l.Substring(l.IndexOf(':') + 1).Trim();
                if (l.Contains("Dbname:")) return l.Substring(l.IndexOf("Dbname:", StringComparison.Ordinal) + 7).Trim();
            }
            throw new TdsException(3241, "The media family on device is incorrectly formed. SQL Server cannot process this media family.");
        }

        static async Task<string> RunTool(string tool, string args, CancellationToken ct)
        {
            var psi = new ProcessStartInfo(PgBin + tool, args) { RedirectStandardOutput = true, RedirectStandardError = true, UseShellExecute = false };
            using var p = Process.Start(psi);
            var outTask = p.StandardOutput.ReadToEndAsync();
            var errTask = p.StandardError.ReadToEndAsync();
            await p.WaitForExitAsync(ct);
            var err = await errTask;
            if (p.ExitCode != 0) throw new TdsException(3013, $"{tool} failed: {err.Trim()}");
            return await outTask;
        }
    }
}

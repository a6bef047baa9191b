// SQL Server stand-in: running rewritten statements on PostgreSQL, mapping results to TDS columns and errors to
// SQL Server error numbers.
using System.Globalization;
using Npgsql;

namespace SqlServerStandIn
{
    public sealed class PgResult
    {
        public List<TdsWriter.Column> Columns;
        public List<object[]> Rows = new List<object[]>();
        public long Affected;
        public List<PgResult> More;
    }

    public sealed partial class Interpreter
    {
        /// <summary>Runs one statement; inside a transaction a savepoint keeps a failing statement from dooming it.</summary>
        public async Task<PgResult> Query(Session s, string sql, CancellationToken ct = default)
        {
            // Unlike SQL Server, whose statement errors leave the transaction open unless
            // XACT_ABORT is on, a PostgreSQL error dooms the whole transaction. This savepoint
            // around each statement inside an open transaction lets a failed statement be rolled
            // back alone.
            bool sp = s.TranCount > 0 && !s.XactAbort;
            if (sp) await Raw(s, "SAVEPOINT standin_stmt", ct);
            try
            {
                var r = await RawQuery(s, sql, ct);
                if (sp) await Raw(s, "RELEASE SAVEPOINT standin_stmt", ct);
                return r;
            }
            catch (PostgresException e)
            {
                if (sp) { try { await Raw(s, "ROLLBACK TO SAVEPOINT standin_stmt", default); await Raw(s, "RELEASE SAVEPOINT standin_stmt", default); } catch { } }
                throw Map(e, sql);
            }
            catch (NpgsqlException e) when (e.InnerException is TimeoutException || ct.IsCancellationRequested)
            {
                throw new OperationCanceledException();
            }
        }

        async Task Raw(Session s, string sql, CancellationToken ct)
        {
            using var cmd = new NpgsqlCommand(sql, s.Pg) { CommandTimeout = 0 };
            await cmd.ExecuteNonQueryAsync(ct);
        }

        static async Task<PgResult> RawQuery(Session s, string sql, CancellationToken ct)
        {
            if (Environment.GetEnvironmentVariable("STANDIN_TRACE") == "1") Console.Error.WriteLine($"[{s.Spid}] {sql}");
            using var cmd = new NpgsqlCommand(sql, s.Pg) { CommandTimeout = 0 };
            using var reg = ct.Register(() => { try { cmd.Cancel(); } catch { } });
            using var rd = await cmd.ExecuteReaderAsync(ct);
            PgResult first = null, cur = null;
            List<(TdsWriter.Column col, uint table, short attnum)> smallCols = null;
            do
            {
                var r = new PgResult();
                if (rd.FieldCount > 0)
                {
                    r.Columns = new List<TdsWriter.Column>();
                    var schema = rd.GetColumnSchema();
                    for (int i = 0; i < rd.FieldCount; i++)
                    {
                        r.Columns.Add(ColumnOf(rd, schema[i], i));
                        if (schema[i] is Npgsql.Schema.NpgsqlDbColumn nc && nc.TableOID != 0 && nc.ColumnAttributeNumber is short an)
                        {
                            (r.Columns[i].Table, r.Columns[i].AttNum) = (nc.TableOID, an);
                            if (r.Columns[i].Type == "smallint") (smallCols ??= new()).Add((r.Columns[i], nc.TableOID, an));
                        }
                    }
                    while (await rd.ReadAsync(ct))
                    {
                        var row = new object[rd.FieldCount];
                        for (int i = 0; i < row.Length; i++)
                        {
                            if (rd.IsDBNull(i)) { row[i] = DBNull.Value; continue; }
                            try { row[i] = r.Columns[i].Type == "nvarchar" && rd.GetFieldType(i) != typeof(string) ? rd.GetValue(i)?.ToString() : rd.GetValue(i); }
                            catch (InvalidCastException) { row[i] = rd.GetFieldValue<string>(i); }
                            catch (NotSupportedException) { row[i] = DBNull.Value; }
                            catch (OverflowException) { row[i] = (decimal)rd.GetFieldValue<double>(i); }
                        }
                        r.Rows.Add(row);
                    }
                }
                if (first == null) first = cur = r; else { (first.More ??= new List<PgResult>()).Add(r); cur = r; }
            } while (await rd.NextResultAsync(ct));
            first.Affected = rd.RecordsAffected;
            await rd.DisposeAsync();
            if (smallCols != null) await MarkTinyint(s, smallCols, ct);
            // numeric without a declared scale: take the largest scale of the values
            foreach (var r in first.More == null ? new[] { first } : new[] { first }.Concat(first.More))
            {
                if (r.Columns == null) continue;
                for (int i = 0; i < r.Columns.Count; i++)
                {
                    var c = r.Columns[i];
                    if (c.Type == "decimal" && c.Precision == 0)
                    {
                        int scale = 0; decimal maxAbs = 0;
                        foreach (var row in r.Rows) if (row[i] is decimal d) { scale = Math.Max(scale, (decimal.GetBits(d)[3] >> 16) & 0xFF); maxAbs = Math.Max(maxAbs, Math.Abs(d)); }
                        c.Scale = (byte)Math.Min(scale, 20); c.Precision = 38;
                    }
                    else if (c.Type == "nvarchar" && c.Length == 0)
                    {
                        int max = 1;
                        foreach (var row in r.Rows) if (row[i] is string str) max = Math.Max(max, str.Length);
                        c.Length = max > 4000 ? -1 : 4000;
                    }
                }
            }
            return first;
        }

        /// <summary>smallint result columns read straight from a column of the domain tinyint go to the client as tinyint
        /// (PostgreSQL describes a domain's values by its base type).</summary>
        static async Task MarkTinyint(Session s, List<(TdsWriter.Column col, uint table, short attnum)> cols, CancellationToken ct)
        {
            var keys = string.Join(",", cols.Select(x => $"({x.table}::oid,{x.attnum}::smallint)").Distinct());
            using var cmd = new NpgsqlCommand($"SELECT attrelid::bigint, attnum FROM pg_attribute WHERE atttypid = to_regtype('public.tinyint') AND (attrelid, attnum) IN ({keys})", s.Pg);
            var tiny = new HashSet<(long, short)>();
            using (var rd = await cmd.ExecuteReaderAsync(ct))
                while (await rd.ReadAsync(ct)) tiny.Add((rd.GetInt64(0), rd.GetInt16(1)));
            foreach (var x in cols) if (tiny.Contains((x.table, x.attnum))) x.col.Type = "tinyint";
        }

        static TdsWriter.Column ColumnOf(NpgsqlDataReader rd, System.Data.Common.DbColumn sc, int i)
        {
            var c = new TdsWriter.Column { Name = rd.GetName(i) };
            var tn = rd.GetDataTypeName(i);
            switch (tn)
            {
                case "integer": c.Type = "int"; break;
                case "bigint": c.Type = "bigint"; break;
                case "smallint": c.Type = "smallint"; break;
                case "boolean": c.Type = "bit"; break;
                case "double precision": c.Type = "float"; break;
                case "real": c.Type = "real"; break;
                case "date": c.Type = "date"; break;
                case "uuid": c.Type = "uniqueidentifier"; break;
                case "bytea": c.Type = "varbinary"; c.Length = -1; break;
                case "oid": case "regclass": case "regproc": case "xid": c.Type = "bigint"; break;
                default:
                    if (tn.StartsWith("numeric"))
                    {
                        c.Type = "decimal";
                        if (sc.NumericPrecision is int p && p > 0 && p <= 38) { c.Precision = (byte)p; c.Scale = (byte)(sc.NumericScale ?? 0); }
                    }
                    else if (tn.StartsWith("timestamp")) c.Type = "datetime";
                    else if (tn.StartsWith("time")) c.Type = "time";
                    else { c.Type = "nvarchar"; c.Length = 0; }
                    break;
            }
            return c;
        }

        public async Task<long> Exec(Session s, string sql, CancellationToken ct = default) => (await Query(s, sql, ct)).Affected;

        public async Task<object> Scalar(Session s, string sql, CancellationToken ct = default)
        {
            var r = await Query(s, sql, ct);
            return r.Rows.Count > 0 && r.Rows[0].Length > 0 ? r.Rows[0][0] : DBNull.Value;
        }

        async Task SendResult(Session s, PgResult r, Dictionary<string, string> caseMap)
        {
            await Spell(s, r.Columns, caseMap);
            s.Out.ColMetadata(r.Columns);
            foreach (var row in r.Rows)
            {
                s.Out.Byte(0xD1);
                for (int i = 0; i < row.Length; i++) s.Out.Value(r.Columns[i], row[i]);
            }
        }

        /// <summary>Result column names as SQL Server gives them: a name or alias as the statement writes it; a column read
        /// from a table or view as that one declares it (its column comment, see Declared); else the spelling a CREATE
        /// TABLE first gave the name (columns of SELECT INTO tables, expressions).</summary>
        async Task Spell(Session s, List<TdsWriter.Column> cols, Dictionary<string, string> caseMap)
        {
            List<TdsWriter.Column> read = null;
            foreach (var c in cols)
            {
                if (c.Name == "?column?" || c.Name.StartsWith("c?")) c.Name = "";
                else if (caseMap != null && caseMap.TryGetValue(c.Name, out var orig)) c.Name = orig;
                else if (c.Table != 0) (read ??= new()).Add(c);
                else if (NameCase.TryGetValue(c.Name, out var o2)) c.Name = o2;
            }
            if (read == null) return;
            var db = s.Pg.Database;
            var spelled = new Dictionary<(uint, short), string>();
            foreach (var c in read) if (_declared.TryGetValue((db, c.Table, c.AttNum), out var d)) spelled[(c.Table, c.AttNum)] = d;
            var keys = string.Join(",", read.Where(x => !spelled.ContainsKey((x.Table, x.AttNum))).Select(x => $"({x.Table}::oid,{x.AttNum})").Distinct());
            if (keys != "")
            {
                using (var cmd = new NpgsqlCommand($"SELECT objoid::bigint, objsubid, description FROM pg_description WHERE classoid = 'pg_class'::regclass AND (objoid, objsubid) IN ({keys})", s.Pg))
                using (var rd = await cmd.ExecuteReaderAsync())
                    while (await rd.ReadAsync()) spelled[((uint)rd.GetInt64(0), (short)rd.GetInt32(1))] = rd.GetString(2);
                if (_declared.Count > 100000) _declared.Clear();
                foreach (var c in read) _declared.TryAdd((db, c.Table, c.AttNum), spelled.GetValueOrDefault((c.Table, c.AttNum)));
            }
            foreach (var c in read)
                if (spelled.GetValueOrDefault((c.Table, c.AttNum)) is string d && d.ToLowerInvariant() == c.Name) c.Name = d;
                else if (NameCase.TryGetValue(c.Name, out var o2)) c.Name = o2;
        }

        /// <summary>Spellings read by Spell, by database, table and column number (null: none kept); DDL empties it.</summary>
        readonly System.Collections.Concurrent.ConcurrentDictionary<(string, uint, short), string> _declared = new();

        /// <summary>COMMENT statements keeping the spelling each column of the table was declared with (SELECT * returns it),
        /// with the table itself, so that it holds for that table alone and lasts through a restart and BACKUP/RESTORE.</summary>
        static string Declared(string table, IEnumerable<string> names) =>
            string.Concat(names.Select(n => $"; COMMENT ON COLUMN {table}.{Translator.QuoteIdent(n)} IS {Translator.Lit(n)}"));

        /// <summary>Spelling of column names seen in CREATE/ALTER TABLE, for result columns not read from a declared table.</summary>
        public static readonly System.Collections.Concurrent.ConcurrentDictionary<string, string> NameCase = new();

        static TdsException Map(PostgresException e, string sql)
        {
            string obj = e.TableName ?? "";
            string Quoted()
            {
                var m = System.Text.RegularExpressions.Regex.Match(e.MessageText, "\"([^\"]+)\"");
                return m.Success ? m.Groups[1].Value : "";
            }
            if (Environment.GetEnvironmentVariable("STANDIN_TRACE") == "2") Console.Error.WriteLine($"PGERR {e.SqlState} {e.MessageText}\n  {sql}");
            switch (e.SqlState)
            {
                case "42P01":
                    return e.MessageText.StartsWith("missing FROM-clause")
                        ? new TdsException(4104, $"The multi-part identifier \"{Quoted()}\" could not be bound.")
                        : new TdsException(208, $"Invalid object name '{Quoted()}'.");
                case "42703":
                    {
                        var m = System.Text.RegularExpressions.Regex.Match(e.MessageText, "column \"?([^\" ]+)\"? ");
                        return new TdsException(207, $"Invalid column name '{(m.Success ? m.Groups[1].Value : Quoted()).Split('.').Last()}'.");
                    }
                case "23505":
                    // A unique violation is reported as a PRIMARY KEY violation (2627) only when
                    // the constraint name begins with pk, in any case. Any other name gives 2601,
                    // the unique index error. SQL Server decides by the kind of constraint, and it
                    // also reports UNIQUE constraint violations as 2627.
                    return e.ConstraintName != null && e.ConstraintName.StartsWith("pk", StringComparison.OrdinalIgnoreCase)
                        ? new TdsException(2627, $"Violation of PRIMARY KEY constraint '{e.ConstraintName}'. Cannot insert duplicate key in object 'dbo.{obj}'. The duplicate key value is {e.Detail}.", 14)
                        : new TdsException(2601, $"Cannot insert duplicate key row in object 'dbo.{obj}' with unique index '{e.ConstraintName}'. The duplicate key value is {e.Detail}.", 14);
                case "23503": return new TdsException(547, $"The statement conflicted with the FOREIGN KEY constraint \"{e.ConstraintName}\". The conflict occurred in table \"dbo.{obj}\".");
                case "23514": return new TdsException(547, $"The statement conflicted with the CHECK constraint \"{e.ConstraintName}\". The conflict occurred in table \"dbo.{obj}\".");
                // This message always ends with INSERT fails and names the table without its
                // database. SQL Server's text names the database as well, and says UPDATE fails
                // when the statement is an update.
                case "23502": return new TdsException(515, $"Cannot insert the value NULL into column '{e.ColumnName}', table 'dbo.{obj}'; column does not allow nulls. INSERT fails.");
                case "22012": return new TdsException(8134, "Divide by zero error encountered.");
                case "42P07": return new TdsException(2714, $"There is already an object named '{Quoted()}' in the database.");
                case "42710": return new TdsException(2714, $"There is already an object named '{Quoted()}' in the database.");
                case "42701": return new TdsException(2705, $"Column names in each table must be unique. Column name '{Quoted()}' is specified more than once.");
                // These messages put PostgreSQL's own text after a short prefix instead of SQL
                // Server's wording, which names the value and the target type. SQL Server also
                // reports failed date and time conversions under 241, not 245.
                case "22P02": case "22007": case "22008": return new TdsException(245, "Conversion failed: " + e.MessageText);
                case "22003": return new TdsException(8115, "Arithmetic overflow error: " + e.MessageText);
                case "22001": return new TdsException(2628, "String or binary data would be truncated. " + e.MessageText);
                case "42883": return new TdsException(195, "'" + Quoted() + "' is not a recognized built-in function name. (" + e.MessageText + ")", 15);
                case "42601": return new TdsException(102, "Incorrect syntax: " + e.MessageText, 15);
                case "3D000": return new TdsException(911, $"Database '{Quoted()}' does not exist.");
                case "42P04": return new TdsException(1801, $"Database '{Quoted()}' already exists. Choose a different database name.");
                case "40P01": return new TdsException(1205, "Transaction was deadlocked on lock resources with another process and has been chosen as the deadlock victim. Rerun the transaction.", 13);
                case "57014": return new TdsException(3617, "The query was cancelled.", 11);
                case "P0001": return new TdsException(50000, e.MessageText);
                case "42704": return new TdsException(2715, "Column, parameter, or variable: cannot find data type. " + e.MessageText);
                case "2BP01": return new TdsException(3729, "Cannot drop the object because it is referenced by another object. " + e.MessageText);
                case "42804": case "42846": return new TdsException(206, "Operand type clash: " + e.MessageText);
                case "21000": return new TdsException(512, "Subquery returned more than 1 value. This is not permitted when the subquery follows =, !=, <, <= , >, >= or when the subquery is used as an expression.");
                // Any SQLSTATE not listed comes back as user error 50000 carrying PostgreSQL's
                // message and code. SQL Server would raise its own engine error number for that
                // condition.
                default: return new TdsException(50000, $"{e.MessageText} (PostgreSQL {e.SqlState})");
            }
        }
    }
}

// SQL Server stand-in: runs T-SQL batches, RPC calls and procedures; plain statements are rewritten (Translator) and
// sent to PostgreSQL, control flow, variables, procedures and triggers are run here.
using System.Globalization;
using System.Text;
using Npgsql;

namespace SqlServerStandIn
{
    public sealed partial class Session
    {
        public int TranCount;
        public bool NoCount, XactAbort;
        public long? LastIdentity;
        public long RowCount;
        public int LastError;
        public byte[] ContextInfo;
        public readonly HashSet<string> AppLocks = new HashSet<string>(StringComparer.OrdinalIgnoreCase);
        public int TriggerDepth;
        public readonly List<string> TriggerStack = new List<string>();
        public int TempCounter;
    }

    /// <summary>Variables of one batch or procedure call.</summary>
    public sealed class Frame : IScope
    {
        public readonly Session S;
        public readonly Dictionary<string, SqlValue> Vars = new Dictionary<string, SqlValue>(StringComparer.OrdinalIgnoreCase);
        public readonly Dictionary<string, string> VarTypes = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
        public readonly Dictionary<string, string> TableVars = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
        public readonly Dictionary<string, Cursor> Cursors = new Dictionary<string, Cursor>(StringComparer.OrdinalIgnoreCase);
        public string ProcName;
        public bool InProc;
        public int? ReturnValue;
        public TdsException CaughtError;
        public HashSet<string> UpdatedColumns; // in a trigger of an UPDATE: the columns it set (null: every column)
        public int Depth;
        public Frame(Session s) { S = s; }

        public bool TryGetVar(string name, out SqlValue v) => Vars.TryGetValue(name, out v);
        public string TableVar(string name) => TableVars.TryGetValue(name, out var t) ? t : null;
        public long? ScopeIdentity => S.LastIdentity;
        public string SysVar(string up) => up switch
        {
            "@@ROWCOUNT" => S.RowCount.ToString(CultureInfo.InvariantCulture),
            "@@ERROR" => S.LastError.ToString(CultureInfo.InvariantCulture),
            "@@IDENTITY" => S.LastIdentity?.ToString(CultureInfo.InvariantCulture) ?? "NULL::numeric",
            "@@TRANCOUNT" => S.TranCount.ToString(CultureInfo.InvariantCulture),
            "@@SPID" => (S.Pg?.ProcessID ?? S.Spid).ToString(CultureInfo.InvariantCulture),
            "@@VERSION" => Translator.Lit("Microsoft SQL Server 2019 (RTM) - 15.0.2000.5 (X64) (stand-in on PostgreSQL)"),
            "@@SERVERNAME" => "'STANDIN'",
            "@@FETCH_STATUS" => S.FetchStatus.ToString(CultureInfo.InvariantCulture),
            "@@NESTLEVEL" => Depth.ToString(CultureInfo.InvariantCulture),
            "@@LANGUAGE" => "'us_english'",
            "@@MAX_PRECISION" => "38",
            "@@DATEFIRST" => "7",
            "@@OPTIONS" => "0",
            "@@PROCID" => "0",
            "ERROR_MESSAGE()" => CaughtError == null ? "NULL::text" : Translator.Lit(CaughtError.Message),
            "ERROR_NUMBER()" => CaughtError == null ? "NULL::int" : CaughtError.Number.ToString(CultureInfo.InvariantCulture),
            "ERROR_SEVERITY()" => CaughtError == null ? "NULL::int" : CaughtError.Class.ToString(CultureInfo.InvariantCulture),
            "ERROR_STATE()" => CaughtError == null ? "NULL::int" : CaughtError.State.ToString(CultureInfo.InvariantCulture),
            "ERROR_LINE()" => CaughtError == null ? "NULL::int" : "1",
            "ERROR_PROCEDURE()" => CaughtError == null ? "NULL::text" : Translator.Lit(ProcName ?? ""),
            "XACT_STATE()" => S.TranCount > 0 ? "1" : "0",
            "TRIGGER_NESTLEVEL()" => S.TriggerDepth.ToString(CultureInfo.InvariantCulture),
            _ when up.StartsWith("UPDATE(") => UpdatedColumns == null || UpdatedColumns.Contains(up.Substring(7).TrimEnd(')')) ? "true" : "false",
            "CONTEXT_INFO()" => S.ContextInfo == null ? "NULL::bytea" : "'\\x" + Convert.ToHexString(S.ContextInfo) + "'::bytea",
            _ => "NULL"
        };
    }

    public sealed class Cursor { public List<Token> Query; public List<object[]> Rows; public int Pos; }

    public sealed partial class Session { public int FetchStatus = -1; public List<object[]> Capture; }

    sealed class ReturnSignal : Exception { }
    sealed class BreakSignal : Exception { }
    sealed class ContinueSignal : Exception { }

    public sealed partial class Interpreter
    {
        readonly string _pgBase;
        public Interpreter(string pgBase) { _pgBase = pgBase; }

        public static string PgName(string db) => db.ToLowerInvariant();

        // ================= databases =================
        public async Task UseDatabase(Session s, string name, bool envChange)
        {
            var pgName = PgName(name);
            if (!await DatabaseExists(pgName))
            {
                if (pgName == "master" || pgName == "tempdb") await CreateDatabase("master".Equals(pgName) ? "master" : pgName);
                else throw new TdsException(911, $"Database '{name}' does not exist. Make sure that the name is entered correctly.");
            }
            var cs = new NpgsqlConnectionStringBuilder(_pgBase) { Database = pgName, ApplicationName = "standin", SearchPath = "public,sys" };
            var conn = new NpgsqlConnection(cs.ConnectionString);
            await conn.OpenAsync();
            bool fresh, reload;
            lock (Bootstrapped) { fresh = Bootstrapped.Add(pgName); reload = Remade.Remove(pgName); }
            if (fresh)
            {
                try
                {
                    using var bc = new NpgsqlCommand(Bootstrap.Sql, conn);
                    await bc.ExecuteNonQueryAsync();
                }
                catch (PostgresException e) { Console.Error.WriteLine($"bootstrap of {pgName}: {e.MessageText}"); }
            }
            if (reload || fresh) await conn.ReloadTypesAsync(); // the database was made again (its type ids changed) or got its types now
            if (s.TranCount > 0) await RollbackTran(s);
            var old = s.Database;
            if (s.Pg != null) { await EndSession(s); s.Pg.Dispose(); }
            s.Pg = conn;
            s.Database = await OriginalName(conn, name);
            if (envChange)
            {
                s.Out.EnvChange(1, s.Database, old);
                s.Out.Message(false, 5701, 1, 0, $"Changed database context to '{s.Database}'.", "", 1);
            }
        }

        public async Task EndSession(Session s)
        {
            if (s.Pg == null || s.Pg.State != System.Data.ConnectionState.Open) return;
            foreach (var l in s.AppLocks.ToList())
                await Scalar(s, "SELECT pg_advisory_unlock(hashtext(" + Translator.Lit(l.ToLowerInvariant()) + "))");
            s.AppLocks.Clear();
            if (s.TranCount > 0) { try { await Exec(s, "ROLLBACK"); } catch { } s.TranCount = 0; }
        }

        async Task<string> OriginalName(NpgsqlConnection c, string name)
        {
            using var cmd = new NpgsqlCommand("SELECT shobj_description(oid, 'pg_database') FROM pg_database WHERE datname = current_database()", c);
            var v = await cmd.ExecuteScalarAsync();
            return v is string s && s.Length > 0 ? s : name;
        }

        async Task<bool> DatabaseExists(string pgName)
        {
            using var c = new NpgsqlConnection(new NpgsqlConnectionStringBuilder(_pgBase) { Database = "postgres" }.ConnectionString);
            await c.OpenAsync();
            using var cmd = new NpgsqlCommand("SELECT 1 FROM pg_database WHERE datname = @n", c);
            cmd.Parameters.AddWithValue("n", pgName);
            return await cmd.ExecuteScalarAsync() != null;
        }

        static readonly HashSet<string> Bootstrapped = new HashSet<string>();
        static readonly HashSet<string> Remade = new HashSet<string>();
        static readonly SemaphoreSlim CreateLock = new SemaphoreSlim(1, 1);

        async Task CreateDatabase(string name)
        {
            var pgName = PgName(name);
            await CreateLock.WaitAsync();
            try
            {
                if (await DatabaseExists(pgName)) throw new TdsException(1801, $"Database '{name}' already exists. Choose a different database name.");
                using (var c = new NpgsqlConnection(new NpgsqlConnectionStringBuilder(_pgBase) { Database = "postgres" }.ConnectionString))
                {
                    await c.OpenAsync();
                    using var cmd = new NpgsqlCommand($"CREATE DATABASE {Translator.QuoteIdent(pgName)} TEMPLATE template0 ENCODING 'UTF8'", c);
                    await cmd.ExecuteNonQueryAsync();
                    using var cmd2 = new NpgsqlCommand($"COMMENT ON DATABASE {Translator.QuoteIdent(pgName)} IS {Translator.Lit(name)}", c);
                    await cmd2.ExecuteNonQueryAsync();
                }
                using (var c = new NpgsqlConnection(new NpgsqlConnectionStringBuilder(_pgBase) { Database = pgName }.ConnectionString))
                {
                    await c.OpenAsync();
                    using var cmd = new NpgsqlCommand(Bootstrap.Sql, c);
                    await cmd.ExecuteNonQueryAsync();
                    lock (Bootstrapped) { Bootstrapped.Add(pgName); Remade.Add(pgName); }
                    ClearCaches(); // a database of this name may have been dropped before
                    lock (_procCache) _procCache.Clear();
                }
            }
            finally { CreateLock.Release(); }
        }

        // ================= transactions =================
        public async Task BeginTran(Session s)
        {
            if (s.TranCount == 0)
            {
                await Exec(s, "BEGIN");
                s.Out.EnvChangeBytes(8, BitConverter.GetBytes((long)s.Spid), Array.Empty<byte>());
            }
            s.TranCount++;
        }

        public async Task CommitTran(Session s, bool fromTm)
        {
            if (s.TranCount == 0) throw new TdsException(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.");
            s.TranCount--;
            if (s.TranCount == 0)
            {
                await Exec(s, "COMMIT");
                s.Out.EnvChangeBytes(9, Array.Empty<byte>(), BitConverter.GetBytes((long)s.Spid));
            }
        }

        public async Task RollbackTran(Session s)
        {
            if (s.TranCount == 0) throw new TdsException(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.");
            s.TranCount = 0;
            await Exec(s, "ROLLBACK");
            s.Out.EnvChangeBytes(10, Array.Empty<byte>(), BitConverter.GetBytes((long)s.Spid));
        }

        // ================= entry points =================
        public async Task RunBatch(Session s, string sql, Frame frame, CancellationToken ct)
        {
            var f = frame ?? new Frame(s);
            bool ok = await RunTop(s, f, sql, ct);
            s.Out.Done(0xFD, ok ? 0 : TdsWriter.DoneError, 0, 0);
        }

        /// <summary>Runs a batch in a frame; errors become ERROR tokens; returns false on error.</summary>
        async Task<bool> RunTop(Session s, Frame f, string sql, CancellationToken ct)
        {
            // Any error with severity above 10 that no TRY block catches ends the whole batch
            // here. For most errors SQL Server ends only the failing statement and goes on with
            // the rest of the batch.
            try
            {
                var stmts = Parser.Parse(Lexer.Lex(sql));
                try { await RunList(s, f, stmts, ct); }
                catch (ReturnSignal) { }
                return true;
            }
            catch (TdsException e)
            {
                s.LastError = e.Number;
                s.Out.Message(true, e.Number, e.State, e.Class, e.Message, f.ProcName ?? "", 1);
                return false;
            }
            catch (ArgumentOutOfRangeException)
            {
                // a statement that ends before its parts do
                s.Out.Message(true, 102, 1, 15, "Incorrect syntax near the end of the batch.", f.ProcName ?? "", 1);
                return false;
            }
            finally { await DropTableVars(s, f); }
        }

        /// <summary>A statement with declared parameters (sp_executesql, sp_prepexec, sp_execute); a prepared statement's handle goes back first.</summary>
        public async Task RunExecuteSql(Session s, string sql, string decl, List<Session.RpcParam> ps, CancellationToken ct, bool rpc, Session.RpcParam handle = null)
        {
            var f = new Frame(s) { InProc = true };
            var outs = BindDeclared(f, decl, ps);
            var (saveNoCount, saveXactAbort) = (s.NoCount, s.XactAbort); // a SET in the statement ends with it, as in a procedure
            var temps = await TempTables(s, sql.Contains('#'));
            bool ok;
            try { ok = await RunTop(s, f, sql, ct); }
            finally { (s.NoCount, s.XactAbort) = (saveNoCount, saveXactAbort); await DropTempTables(s, temps); }
            if (rpc)
            {
                s.Out.Byte(0x79); s.Out.Int(0);
                if (handle != null)
                {
                    var col = ColumnForParam(handle.Type, handle.Name);
                    s.Out.Byte(0xAC); s.Out.UShort(0); s.Out.BVarchar(handle.Name); s.Out.Byte(0x01); s.Out.Int(0); s.Out.UShort(0);
                    s.Out.TypeInfo(col);
                    s.Out.Value(col, ConvertOut(handle.Value.Value, col.Type));
                }
                WriteOutputs(s, f, ps, outs);
                s.Out.Done(0xFE, ok ? 0 : TdsWriter.DoneError, 0xE0, 0);
            }
        }

        List<(int idx, string name, string type)> BindDeclared(Frame f, string decl, List<Session.RpcParam> ps)
        {
            var outs = new List<(int, string, string)>();
            var defs = ParseParamDecl(decl);
            int pos = 0;
            for (int i = 0; i < defs.Count; i++)
            {
                var d = defs[i];
                Session.RpcParam p = ps.FirstOrDefault(x => string.Equals(x.Name, d.name, StringComparison.OrdinalIgnoreCase));
                if (p == null && pos < ps.Count && string.IsNullOrEmpty(ps[pos].Name)) p = ps[pos];
                pos++;
                var v = p?.Value ?? new SqlValue(d.type, DBNull.Value);
                if (p == null && d.def != null) v = new SqlValue(d.type, d.def);
                if (v.Value is TableValue tv) { f.Vars[d.name] = v; continue; }
                f.Vars[d.name] = Coerce(v, d.type);
                f.VarTypes[d.name] = d.type;
                if (p != null && p.Output) outs.Add((ps.IndexOf(p), d.name, d.type));
            }
            foreach (var p in ps) if (!string.IsNullOrEmpty(p.Name) && !f.Vars.ContainsKey(p.Name)) { f.Vars[p.Name] = p.Value; }
            return outs;
        }

        void WriteOutputs(Session s, Frame f, List<Session.RpcParam> ps, List<(int idx, string name, string type)> outs)
        {
            foreach (var (idx, name, type) in outs)
            {
                var p = ps[idx];
                var v = f.Vars.TryGetValue(name, out var vv) ? vv : new SqlValue(type, DBNull.Value);
                var col = ColumnForParam(p.Type, name);
                var w = s.Out;
                w.Byte(0xAC); w.UShort(idx); w.BVarchar(p.Name); w.Byte(0x01); w.Int(0); w.UShort(0);
                w.TypeInfo(col);
                w.Value(col, ConvertOut(v.Value, col.Type));
            }
        }

        static object ConvertOut(object v, string type)
        {
            if (v is DBNull || v == null) return DBNull.Value;
            try
            {
                return type switch
                {
                    "int" or "bigint" or "smallint" or "tinyint" => Convert.ToInt64(v is bool b ? (b ? 1 : 0) : v, CultureInfo.InvariantCulture),
                    "decimal" => Convert.ToDecimal(v, CultureInfo.InvariantCulture),
                    "float" or "real" => Convert.ToDouble(v, CultureInfo.InvariantCulture),
                    "bit" => v is string str ? str == "1" || str.Equals("true", StringComparison.OrdinalIgnoreCase) : Convert.ToBoolean(v, CultureInfo.InvariantCulture),
                    _ => v
                };
            }
            catch { return DBNull.Value; }
        }

        static TdsWriter.Column ColumnForParam(TdsReader.TypeInfo t, string name)
        {
            var c = new TdsWriter.Column { Name = name };
            switch (t.TypeName)
            {
                case "tinyint": case "smallint": case "int": case "bigint": c.Type = t.TypeName; break;
                case "bit": c.Type = "bit"; break;
                case "decimal": c.Type = "decimal"; c.Precision = t.Prec == 0 ? (byte)38 : t.Prec; c.Scale = t.Scale; break;
                case "money": case "smallmoney": c.Type = "decimal"; c.Precision = 19; c.Scale = 4; break;
                case "float": c.Type = "float"; break;
                case "real": c.Type = "real"; break;
                case "datetime": case "smalldatetime": case "datetime2": case "datetimeoffset": c.Type = "datetime"; break;
                case "date": c.Type = "date"; break;
                case "time": c.Type = "time"; break;
                case "uniqueidentifier": c.Type = "uniqueidentifier"; break;
                case "varbinary": case "image": c.Type = "varbinary"; c.Length = -1; break;
                default: c.Type = "nvarchar"; c.Length = t.Plp || t.Len <= 0 ? -1 : 4000; break;
            }
            return c;
        }

        public async Task RunProcRpc(Session s, string proc, List<Session.RpcParam> ps, CancellationToken ct)
        {
            var f = new Frame(s);
            bool ok = true;
            int rc = 0;
            List<(int idx, string name, string type)> outs = new();
            try
            {
                var args = ps.Select(p => (p.Name, p.Value, p.Output)).ToList();
                var res = await CallProc(s, f, proc, args, ct);
                rc = res.rc;
                foreach (var (name, val) in res.outputs)
                {
                    int idx = ps.FindIndex(p => string.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase));
                    if (idx >= 0 && ps[idx].Output) { f.Vars[name] = val; outs.Add((idx, name, val.Type)); }
                }
            }
            catch (TdsException e)
            {
                ok = false;
                s.LastError = e.Number;
                s.Out.Message(true, e.Number, e.State, e.Class, e.Message, proc, 1);
            }
            s.Out.Byte(0x79); s.Out.Int(rc);
            WriteOutputs(s, f, ps, outs);
            s.Out.Done(0xFE, ok ? 0 : TdsWriter.DoneError, 0xE0, 0);
        }

        // ================= statements =================
        async Task RunList(Session s, Frame f, List<Stmt> list, CancellationToken ct)
        {
            foreach (var st in list) await Run(s, f, st, ct);
        }

        async Task Run(Session s, Frame f, Stmt st, CancellationToken ct)
        {
            ct.ThrowIfCancellationRequested();
            switch (st)
            {
                case BlockStmt b: await RunList(s, f, b.Body, ct); return;
                case IfStmt i:
                    if (await Truth(s, f, i.Cond)) await Run(s, f, i.Then, ct);
                    else if (i.Else != null) await Run(s, f, i.Else, ct);
                    return;
                case WhileStmt w:
                    {
                        int guard = 0;
                        while (await Truth(s, f, w.Cond))
                        {
                            // SQL Server puts no cap on WHILE iterations. This stub stops a loop
                            // with error 50000 after ten million passes.
                            if (++guard > 10_000_000) throw new TdsException(50000, "WHILE loop ran too long.");
                            try { await Run(s, f, w.Body, ct); }
                            catch (BreakSignal) { break; }
                            catch (ContinueSignal) { }
                        }
                        return;
                    }
                case TryStmt t:
                    try { await RunList(s, f, t.Try, ct); }
                    catch (TdsException e)
                    {
                        s.LastError = e.Number;
                        var prev = f.CaughtError;
                        f.CaughtError = e;
                        try { await RunList(s, f, t.Catch, ct); }
                        finally { f.CaughtError = prev; }
                    }
                    return;
                case SqlStmt q:
                    try { await RunSimple(s, f, q, ct); }
                    catch (TdsException e) when (e.Class > 10) { s.LastError = e.Number; throw; }
                    return;
            }
        }

        async Task<bool> Truth(Session s, Frame f, List<Token> cond)
        {
            var sql = "SELECT CASE WHEN " + Translator.Translate(cond, f) + " THEN 1 ELSE 0 END";
            var v = await Scalar(s, sql);
            return Convert.ToInt32(v) == 1;
        }

        const int CmdSelect = 0xC1, CmdInsert = 0xC3, CmdDelete = 0xC4, CmdUpdate = 0xC5;

        async Task RunSimple(Session s, Frame f, SqlStmt q, CancellationToken ct)
        {
            var t = q.T;
            if (t.Count == 0) return;
            string k = t[0].Up, k2 = t.Count > 1 ? t[1].Up : "";
            switch (k)
            {
                case "SELECT": await RunSelect(s, f, t, ct); return;
                case "INSERT": case "UPDATE": case "DELETE": case "MERGE": await RunDml(s, f, t, ct); return;
                case "WITH":
                    {
                        int i = FindCteBody(t);
                        if (i >= 0 && t[i].Up == "SELECT") await RunSelect(s, f, t, ct); else await RunDml(s, f, t, ct);
                        return;
                    }
                case "DECLARE": await RunDeclare(s, f, t, ct); return;
                case "SET": await RunSet(s, f, t, ct); return;
                case "PRINT": { var v = await Scalar(s, "SELECT CAST(" + Translator.Translate(t.GetRange(1, t.Count - 1), f) + " AS text)"); s.Out.Message(false, 0, 1, 0, v as string ?? "", f.ProcName ?? "", q.Line); return; }
                case "RETURN":
                    if (t.Count > 1) f.ReturnValue = Convert.ToInt32(await Scalar(s, "SELECT CAST(" + Translator.Translate(t.GetRange(1, t.Count - 1), f) + " AS int)"));
                    throw new ReturnSignal();
                case "BREAK": throw new BreakSignal();
                case "CONTINUE": throw new ContinueSignal();
                case "END": case "ELSE": throw new TdsException(102, $"Incorrect syntax near '{t[0].Text}'.", 15);
                case "RAISERROR": await RunRaiserror(s, f, t); return;
                case "THROW": await RunThrow(s, f, t); return;
                case "BEGIN": await BeginTran(s); return;
                case "COMMIT": if (s.TranCount > 0) await CommitTran(s, false); else throw new TdsException(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION."); return;
                case "ROLLBACK": await RollbackTran(s); return;
                // SAVE TRANSACTION makes no savepoint here. ROLLBACK with a savepoint name still
                // rolls back everything and sets @@TRANCOUNT to 0. SQL Server would roll back only
                // to the savepoint and leave @@TRANCOUNT as it was.
                case "SAVE": return;
                case "USE": await UseDatabase(s, t[1].Text, true); return;
                case "EXEC": case "EXECUTE": await RunExec(s, f, t, ct); return;
                case "GOTO": throw new TdsException(50000, "GOTO is not supported by the stand-in.");
                case "WAITFOR":
                    {
                        // WAITFOR DELAY 'hh:mm:ss[.fff]' waits (an attention ends it); WAITFOR TIME is not kept
                        if (t.Count > 2 && t[1].Up == "DELAY" && await Scalar(s, "SELECT CAST(" + Translator.Translate(t.GetRange(2, t.Count - 2), f) + " AS text)") is string d
                            && TimeSpan.TryParse(d, CultureInfo.InvariantCulture, out var span))
                            await Task.Delay(span, ct);
                        return;
                    }
                // GRANT, DENY, REVOKE and CHECKPOINT are accepted and do nothing in this stub,
                // while SQL Server carries them out.
                case "GRANT": case "DENY": case "REVOKE": case "CHECKPOINT": return;
                case "KILL":
                    {
                        int pid = Convert.ToInt32(await Scalar(s, "SELECT " + Translator.Translate(t.GetRange(1, t.Count - 1), f)));
                        if (s.Pg.ProcessID == pid) throw new TdsException(6104, "Cannot use KILL to kill your own process.");
                        var victim = Session.All.Keys.FirstOrDefault(x => x.Pg != null && x.Pg.ProcessID == pid);
                        if (victim != null) victim.Kill();
                        else if (await Scalar(s, $"SELECT pg_terminate_backend({pid})") is not true) throw new TdsException(6106, $"Process ID {pid} is not an active process ID.");
                        return;
                    }
                case "DBCC": await RunDbcc(s, f, t); return;
                case "OPEN": case "FETCH": case "CLOSE": case "DEALLOCATE": await RunCursor(s, f, t, ct); return;
                case "CREATE": case "ALTER": case "DROP": case "TRUNCATE": case "ENABLE": case "DISABLE":
                    await RunDdl(s, f, t, ct); return;
                case "BACKUP": case "RESTORE": await RunBackup(s, f, t, ct); return;
            }
            throw new TdsException(102, $"Incorrect syntax near '{t[0].Text}'.", 15);
        }

        static int FindCteBody(List<Token> t)
        {
            int d = 0;
            for (int i = 1; i < t.Count; i++)
            {
                if (t[i].Is("(")) d++;
                else if (t[i].Is(")")) d--;
                else if (d == 0 && t[i].Kind == Tk.Word && t[i].Up is "SELECT" or "INSERT" or "UPDATE" or "DELETE" or "MERGE") return i;
            }
            return -1;
        }

        // ---------- SELECT ----------
        async Task RunSelect(Session s, Frame f, List<Token> t, CancellationToken ct)
        {
            if (t.Any(x => x.Kind == Tk.Word && x.Up == "PIVOT")) t = await RewritePivot(s, f, t, ct);
            var sql = Translator.Translate(t, f, out var tr) + await KeyOrder(s, t, ct);
            if (tr.AssignTargets != null)
            {
                // each row assigns in turn: "=" keeps the last row, "+=" / "-=" add up over the rows
                void AssignRow(object[] row)
                {
                    for (int i = 0; i < tr.AssignTargets.Count; i++)
                    {
                        var name = tr.AssignTargets[i];
                        object val = row[i];
                        if (tr.AssignOps[i] != "=" && f.Vars.TryGetValue(name, out var cur))
                        {
                            if (cur.IsNull || val is DBNull) val = DBNull.Value;
                            else val = tr.AssignOps[i] == "+=" ? (cur.Value is string cs ? cs + TdsWriter.ToText(val) : (object)(Convert.ToDecimal(cur.Value) + Convert.ToDecimal(val))) : Convert.ToDecimal(cur.Value) - Convert.ToDecimal(val);
                        }
                        Assign(f, name, val);
                    }
                }
                int count;
                if (tr.AssignPerRow && tr.FoldRows != null && await Fold(s, f, tr, AssignRow, ct) is int folded)
                    count = folded;
                else if (tr.AssignPerRow)
                {
                    // the added expression reads the variable too: each row sees what the rows before it left (a query per row)
                    count = Convert.ToInt32(await Scalar(s, $"SELECT count(*) FROM ({sql}) standin_q", ct));
                    for (int k = 0; k < count; k++)
                        foreach (var row in (await Query(s, $"SELECT * FROM ({Translator.Translate(t, f, out _)}) standin_q OFFSET {k} LIMIT 1", ct)).Rows) AssignRow(row);
                }
                else
                {
                    var res = await Query(s, sql, ct);
                    foreach (var row in res.Rows) AssignRow(row);
                    count = res.Rows.Count;
                }
                s.RowCount = count;
                return;
            }
            var r = await Query(s, sql, ct);
            s.RowCount = r.Rows.Count;
            if (r.Columns == null) { Done(s, f, CmdSelect, r.Affected, true); return; }
            if (s.Capture != null) { s.Capture.AddRange(r.Rows); return; }
            await SendResult(s, r, tr.CaseMap);
            Done(s, f, CmdSelect, r.Rows.Count, true);
        }

        /// <summary>A plain SELECT from one table, with no ORDER BY, reads it in its primary key's order, as SQL Server reads a
        /// clustered index; PostgreSQL gives the rows as they lie, and an update or a reused slot moves them. Other
        /// statements stay as they are.</summary>
        async Task<string> KeyOrder(Session s, List<Token> t, CancellationToken ct)
        {
            int from = -1, d = 0;
            for (int i = 1; i < t.Count; i++)
            {
                var x = t[i];
                if (from < 0 && x.Kind == Tk.Word && x.Up is "COUNT" or "COUNT_BIG" or "SUM" or "MIN" or "MAX" or "AVG" && i + 1 < t.Count && t[i + 1].Is("(")) return "";
                if (x.Is("(")) d++;
                else if (x.Is(")")) d--;
                else if (d > 0) continue;
                else if (x.Is("FROM") && from < 0) from = i;
                else if (x.Kind == Tk.Word && x.Up is "FROM" or "DISTINCT" or "TOP" or "INTO" or "JOIN" or "APPLY" or "GROUP" or "HAVING" or "ORDER" or "UNION" or "EXCEPT" or "INTERSECT" or "FOR" or "OPTION" || from > 0 && x.Is(","))
                    return "";
            }
            if (!t[0].Is("SELECT") || from < 0 || from + 1 >= t.Count || !t[from + 1].IsName || t[from + 1].Text.StartsWith("#")) return "";
            int at = from + 1;
            while (at + 2 < t.Count && t[at + 1].Is(".")) at += 2;
            var alias = t[at];
            if (at + 1 < t.Count && t[at + 1].Is("AS")) at++;
            if (at + 1 < t.Count && t[at + 1].IsName && !t[at + 1].Is("WHERE")) alias = t[++at];
            if (at + 1 < t.Count && !t[at + 1].Is("WHERE")) return "";
            var qtable = TableName(t, from + 1);
            var key = "key|" + s.Pg.Database + "|" + qtable;
            string cols;
            lock (_identCache) _identCache.TryGetValue(key, out cols);
            if (cols == null)
            {
                cols = await Scalar(s, $"SELECT COALESCE(string_agg(a.attname::text, ',' ORDER BY k.n), '') FROM pg_index i CROSS JOIN unnest(i.indkey) WITH ORDINALITY k(att, n) JOIN pg_attribute a ON a.attrelid = i.indrelid AND a.attnum = k.att WHERE i.indrelid = to_regclass({Translator.Lit(qtable)}) AND i.indisprimary", ct) as string ?? "";
                lock (_identCache) _identCache[key] = cols;
            }
            return cols == "" ? "" : " ORDER BY " + string.Join(", ", cols.Split(',').Select(c => Translator.QuoteIdent(alias.Text) + "." + Translator.QuoteIdent(c)));
        }

        /// <summary>SELECT @v = @v + expr FROM ...: the rows are read once, then expr is worked out for each row with its
        /// column values and what the rows before it left in @v. Null where the plan doesn't run here (the caller then
        /// queries row by row); the variable and the transaction are as they were before.</summary>
        async Task<int?> Fold(Session s, Frame f, Translator tr, Action<object[]> assignRow, CancellationToken ct)
        {
            var target = tr.AssignTargets[0];
            var before = f.Vars[target];
            bool sp = s.TranCount > 0;
            if (sp) await Raw(s, "SAVEPOINT standin_fold", ct);
            try
            {
                var rows = (await Query(s, Translator.Translate(tr.FoldRows, f), ct)).Rows;
                foreach (var row in rows)
                {
                    for (int j = 0; j < tr.FoldVars.Count; j++) f.Vars[tr.FoldVars[j]] = new SqlValue("sql_variant", row[j]);
                    foreach (var r in (await Query(s, Translator.Translate(tr.FoldStep, f), ct)).Rows) assignRow(r);
                }
                if (sp) await Raw(s, "RELEASE SAVEPOINT standin_fold", ct);
                return rows.Count;
            }
            catch (TdsException)
            {
                f.Vars[target] = before;
                if (sp) { await Raw(s, "ROLLBACK TO SAVEPOINT standin_fold", ct); await Raw(s, "RELEASE SAVEPOINT standin_fold", ct); }
                return null;
            }
            finally
            {
                foreach (var v in tr.FoldVars) f.Vars.Remove(v);
            }
        }

        void Done(Session s, Frame f, int cmd, long count, bool isSelect)
        {
            int status = TdsWriter.DoneMore | (s.NoCount && !isSelect ? 0 : TdsWriter.DoneCount);
            if (s.TriggerDepth > 0) return;
            s.Out.Done(f.InProc ? 0xFF : 0xFD, status, cmd, count);
        }

        void Assign(Frame f, string name, object val)
        {
            if (!f.Vars.ContainsKey(name)) throw new TdsException(137, $"Must declare the scalar variable \"{name}\".", 15, 2);
            var type = f.VarTypes.TryGetValue(name, out var ty) ? ty : "sql_variant";
            f.Vars[name] = Coerce(new SqlValue(type, val), type);
        }

        // ---------- DECLARE / SET ----------
        async Task RunDeclare(Session s, Frame f, List<Token> t, CancellationToken ct)
        {
            // DECLARE c CURSOR ... FOR select
            if (t.Count > 2 && t[1].Kind != Tk.Var)
            {
                int forAt = t.FindIndex(x => x.Is("FOR"));
                f.Cursors[t[1].Text] = new Cursor { Query = t.GetRange(forAt + 1, t.Count - forAt - 1) };
                return;
            }
            int i = 1;
            while (i < t.Count)
            {
                var name = t[i].Text; i++;
                if (i < t.Count && t[i].Is("AS")) i++;
                if (t[i].Is("TABLE"))
                {
                    int e = MatchParen(t, i + 1);
                    var tmp = "\"@" + name.TrimStart('@').ToLowerInvariant() + "_" + (++s.TempCounter) + "\"";
                    var names = new List<string>();
                    var body = TranslateColumnDefs(s, t, i + 2, e, f, null, null, null, names);
                    await Exec(s, $"CREATE TEMP TABLE {tmp} ({body}){Declared(tmp, names)}");
                    f.TableVars[name] = tmp;
                    i = e + 1;
                }
                else
                {
                    int te = Translator.TypeEnd(t, i, t.Count);
                    var type = TypeText(t, i, te);
                    var (tt, declared) = await TableTypeColumns(s, type);
                    if (tt != null)
                    {
                        var tmp = "\"@" + name.TrimStart('@').ToLowerInvariant() + "_" + (++s.TempCounter) + "\"";
                        await Exec(s, $"CREATE TEMP TABLE {tmp} ({tt}){Declared(tmp, declared)}");
                        f.TableVars[name] = tmp;
                        i = te;
                    }
                    else
                    {
                        f.VarTypes[name] = type;
                        f.Vars[name] = new SqlValue(type, DBNull.Value);
                        i = te;
                        if (i < t.Count && t[i].Is("="))
                        {
                            int e = NextTopComma(t, i + 1);
                            var v = await Scalar(s, "SELECT " + Translator.Translate(t.GetRange(i + 1, e - i - 1), f));
                            Assign(f, name, v);
                            i = e;
                        }
                    }
                }
                if (i < t.Count && t[i].Is(",")) i++;
                else break;
            }
        }

        static string TypeText(List<Token> t, int from, int to)
        {
            var sb = new StringBuilder();
            for (int j = from; j < to; j++) { if (t[j].Is(".") || (j > from && t[j - 1].Is("."))) { sb.Append(t[j].Text); continue; } sb.Append(t[j].Text.ToLowerInvariant()); }
            var r = sb.ToString();
            if (r.StartsWith("dbo.")) r = r.Substring(4);
            return r;
        }

        static int NextTopComma(List<Token> t, int from)
        {
            int d = 0, cs = 0;
            for (int j = from; j < t.Count; j++)
            {
                if (t[j].Is("(")) d++; else if (t[j].Is(")")) d--;
                else if (d == 0 && t[j].Is("CASE")) cs++; else if (d == 0 && t[j].Is("END") && cs > 0) cs--;
                else if (d == 0 && cs == 0 && t[j].Is(",")) return j;
            }
            return t.Count;
        }

        static int MatchParen(List<Token> t, int i)
        {
            int d = 0;
            for (int j = i; j < t.Count; j++) { if (t[j].Is("(")) d++; else if (t[j].Is(")")) { d--; if (d == 0) return j; } }
            throw new TdsException(102, "Incorrect syntax near '('.", 15);
        }

        async Task RunSet(Session s, Frame f, List<Token> t, CancellationToken ct)
        {
            if (t.Count > 2 && t[1].Kind == Tk.Var)
            {
                var name = t[1].Text;
                var op = t[2].Text;
                if (f.Cursors.ContainsKey(name)) return;
                var expr = t.GetRange(3, t.Count - 3);
                object v = await Scalar(s, "SELECT " + Translator.Translate(expr, f));
                if (op != "=" && f.Vars.TryGetValue(name, out var cur))
                {
                    if (cur.IsNull || v is DBNull) v = DBNull.Value;
                    else if (op == "+=") v = cur.Value is string cs ? cs + TdsWriter.ToText(v) : (object)(Convert.ToDecimal(cur.Value) + Convert.ToDecimal(v));
                    else if (op == "-=") v = Convert.ToDecimal(cur.Value) - Convert.ToDecimal(v);
                    else if (op == "*=") v = Convert.ToDecimal(cur.Value) * Convert.ToDecimal(v);
                    else if (op == "/=") v = Convert.ToDecimal(cur.Value) / Convert.ToDecimal(v);
                }
                Assign(f, name, v);
                return;
            }
            var opt = t.Count > 1 ? t[1].Up : "";
            bool on = t.Count > 0 && t[^1].Is("ON");
            switch (opt)
            {
                case "NOCOUNT": s.NoCount = on; return;
                case "XACT_ABORT": s.XactAbort = on; return;
                case "IDENTITY_INSERT":
                    if (!on)
                    {
                        var tbl = TableName(t, 2);
                        await ResyncIdentity(s, tbl);
                    }
                    return;
                case "CONTEXT_INFO":
                    {
                        var v = await Scalar(s, "SELECT " + Translator.Translate(t.GetRange(2, t.Count - 2), f));
                        s.ContextInfo = v as byte[];
                        return;
                    }
                case "DATEFORMAT":
                    {
                        // the order of day, month and year in date strings
                        var fmt = (t.Count > 2 ? t[2].Text : "mdy").ToLowerInvariant();
                        var order = fmt.StartsWith("d") ? "DMY" : fmt.StartsWith("y") ? "YMD" : "MDY";
                        await Exec(s, $"SET DateStyle = 'ISO, {order}'");
                        return;
                    }
                default: return; // ANSI_NULLS, QUOTED_IDENTIFIER, TRANSACTION ISOLATION LEVEL, ...
            }
        }

        static string TableName(List<Token> t, int i)
        {
            // name or dbo.name or db.dbo.name; returns quoted PG name
            var names = new List<Token> { t[i] };
            while (i + 2 < t.Count && t[i + 1].Is(".")) { i += 2; names.Add(t[i]); }
            var last = names[^1];
            return Translator.QuoteIdent(last.Text);
        }

        async Task ResyncIdentity(Session s, string qtable)
        {
            var col = await IdentityColumn(s, qtable);
            if (col == null) return;
            await Exec(s, $"SELECT setval(pg_get_serial_sequence({Translator.Lit(qtable)}, {Translator.Lit(col)}), GREATEST(COALESCE((SELECT max({Translator.QuoteIdent(col)}) FROM {qtable}), 0), 1), COALESCE((SELECT max({Translator.QuoteIdent(col)}) FROM {qtable}), 0) > 0)");
        }

        readonly Dictionary<string, string> _identCache = new Dictionary<string, string>();

        async Task<string> IdentityColumn(Session s, string qtable)
        {
            var key = s.Pg.Database + "|" + qtable;
            lock (_identCache) if (_identCache.TryGetValue(key, out var c)) return c;
            var v = await Scalar(s, $"SELECT attname::text FROM pg_attribute WHERE attrelid = to_regclass({Translator.Lit(qtable)}) AND attidentity <> '' AND NOT attisdropped LIMIT 1");
            var col = v as string;
            if (!qtable.StartsWith("\"#") && !qtable.StartsWith("\"@")) lock (_identCache) _identCache[key] = col;
            return col;
        }

        void ClearCaches() { lock (_identCache) _identCache.Clear(); lock (_triggerCache) _triggerCache.Clear(); _declared.Clear(); }

        // ---------- RAISERROR / THROW ----------
        async Task RunRaiserror(Session s, Frame f, List<Token> t)
        {
            int open = 1;
            List<Token> inner;
            int withAt = -1;
            // Options after WITH, such as NOWAIT or SETERROR, are located but have no effect in
            // this stub.
            if (t[1].Is("(")) { int e = MatchParen(t, 1); inner = t.GetRange(2, e - 2); if (e + 1 < t.Count && t[e + 1].Is("WITH")) withAt = e + 1; }
            else inner = t.GetRange(open, t.Count - open);
            var parts = SplitCommas(inner);
            var vals = new List<object>();
            foreach (var p in parts) vals.Add(await Scalar(s, "SELECT " + Translator.Translate(p, f)));
            string msg; int number = 50000;
            // A numeric message id gets the text "Error n" here, whereas SQL Server looks the
            // number up in sys.messages.
            if (vals[0] is string str) msg = str;
            else { number = Convert.ToInt32(vals[0]); msg = $"Error {number}"; }
            int sev = vals.Count > 1 ? Convert.ToInt32(vals[1]) : 16;
            int state = vals.Count > 2 ? Convert.ToInt32(vals[2]) : 1;
            msg = FormatMessage(msg, vals.Skip(3).ToList());
            if (sev <= 10) { s.Out.Message(false, number, state, sev, msg, f.ProcName ?? "", 1); return; }
            throw new TdsException(number, msg, sev, state);
        }

        static string FormatMessage(string fmt, List<object> args)
        {
            var sb = new StringBuilder();
            int a = 0;
            for (int i = 0; i < fmt.Length; i++)
            {
                if (fmt[i] == '%' && i + 1 < fmt.Length)
                {
                    int j = i + 1;
                    while (j < fmt.Length && "-+ #0123456789.lhI".IndexOf(fmt[j]) >= 0) j++;
                    if (j < fmt.Length && "disuxXo".IndexOf(fmt[j]) >= 0) { sb.Append(a < args.Count ? TdsWriter.ToText(args[a++]) : ""); i = j; continue; }
                    if (fmt[i + 1] == '%') { sb.Append('%'); i++; continue; }
                }
                sb.Append(fmt[i]);
            }
            return sb.ToString();
        }

        async Task RunThrow(Session s, Frame f, List<Token> t)
        {
            if (t.Count == 1)
            {
                if (f.CaughtError != null) throw f.CaughtError;
                throw new TdsException(10704, "To rethrow an error, a THROW statement must be used inside a CATCH block.", 15);
            }
            var parts = SplitCommas(t.GetRange(1, t.Count - 1));
            var vals = new List<object>();
            foreach (var p in parts) vals.Add(await Scalar(s, "SELECT " + Translator.Translate(p, f)));
            throw new TdsException(Convert.ToInt32(vals[0]), TdsWriter.ToText(vals[1]), 16, vals.Count > 2 ? Convert.ToInt32(vals[2]) : 1);
        }

        static List<List<Token>> SplitCommas(List<Token> t)
        {
            var r = new List<List<Token>>();
            int st = 0;
            while (st <= t.Count)
            {
                int e = NextTopComma(t, st);
                if (e > st) r.Add(t.GetRange(st, e - st));
                st = e + 1;
            }
            return r;
        }

        // ---------- DBCC ----------
        async Task RunDbcc(Session s, Frame f, List<Token> t)
        {
            if (t[1].Up == "CHECKIDENT")
            {
                int e = MatchParen(t, 2);
                var parts = SplitCommas(t.GetRange(3, e - 3));
                var nameTok = parts[0][0];
                var name = nameTok.Kind == Tk.Str ? Lexer.Lex(nameTok.Text) : parts[0];
                name = Translator.Clean(name);
                var q = Translator.QuoteIdent(name[^1].Text);
                var col = await IdentityColumn(s, q);
                if (col == null) throw new TdsException(7997, $"'{name[^1].Text}' does not contain an identity column.");
                if (parts.Count >= 3 && parts[1][0].Up == "RESEED")
                {
                    long n = Convert.ToInt64(await Scalar(s, "SELECT " + Translator.Translate(parts[2], f)));
                    // SQL Server: next value is n+1 once rows were ever inserted, else n itself
                    var used = await Scalar(s, $"SELECT is_called FROM {PgSequence(s, q, col)}");
                    bool called = used is bool b && b;
                    if (called) await Exec(s, $"SELECT setval(pg_get_serial_sequence({Translator.Lit(q)}, {Translator.Lit(col)}), {Math.Max(n, 1)}, {(n >= 1 ? "true" : "false")})");
                    else await Exec(s, $"SELECT setval(pg_get_serial_sequence({Translator.Lit(q)}, {Translator.Lit(col)}), {Math.Max(n, 1)}, false)");
                }
                else await ResyncIdentity(s, q);
                s.Out.Message(false, 0, 1, 0, "DBCC execution completed. If DBCC printed error messages, contact your system administrator.", "", 1);
                return;
            }
            // Every DBCC command other than CHECKIDENT only prints the completion message here and
            // does no work, unlike SQL Server.
            s.Out.Message(false, 0, 1, 0, "DBCC execution completed. If DBCC printed error messages, contact your system administrator.", "", 1);
        }

        static string PgSequence(Session s, string qtable, string col) => $"(SELECT * FROM pg_sequences WHERE schemaname || '.' || sequencename = pg_get_serial_sequence({Translator.Lit(qtable)}, {Translator.Lit(col)})) q, LATERAL (SELECT last_value IS NOT NULL AS is_called) x";

        // ---------- cursors ----------
        async Task RunCursor(Session s, Frame f, List<Token> t, CancellationToken ct)
        {
            string k = t[0].Up;
            int ni = 1;
            if (k == "FETCH") { ni = t.FindIndex(x => x.Is("FROM")) + 1; if (ni == 0) ni = t[1].Up == "NEXT" ? 2 : 1; }
            if (t[ni].Is("GLOBAL")) ni++;
            var name = t[ni].Text;
            if (!f.Cursors.TryGetValue(name, out var c)) throw new TdsException(16916, $"A cursor with the name '{name}' does not exist.");
            switch (k)
            {
                case "OPEN": c.Rows = (await Query(s, Translator.Translate(c.Query, f), ct)).Rows; c.Pos = 0; return;
                case "CLOSE": c.Rows = null; return;
                case "DEALLOCATE": f.Cursors.Remove(name); return;
                case "FETCH":
                    {
                        int into = t.FindIndex(x => x.Is("INTO"));
                        // FETCH always takes the next row, so PRIOR, FIRST, LAST, ABSOLUTE and
                        // RELATIVE move forward too. A fetch on a cursor that is not open sets
                        // @@FETCH_STATUS to -1 instead of raising the error SQL Server raises.
                        if (c.Rows == null || c.Pos >= c.Rows.Count) { s.FetchStatus = -1; return; }
                        var row = c.Rows[c.Pos++];
                        s.FetchStatus = 0;
                        if (into > 0)
                        {
                            var vars = t.Skip(into + 1).Where(x => x.Kind == Tk.Var).ToList();
                            for (int i = 0; i < vars.Count && i < row.Length; i++) Assign(f, vars[i].Text, row[i]);
                        }
                        return;
                    }
            }
        }

        async Task DropTableVars(Session s, Frame f)
        {
            if (f.TableVars.Count == 0 || s.Pg == null) return;
            try { await Exec(s, "DROP TABLE IF EXISTS " + string.Join(", ", f.TableVars.Values)); } catch { }
            f.TableVars.Clear();
        }

        /// <summary>The session's temp tables (#t) before a call whose text may make one (null where it can't).</summary>
        async Task<List<string>> TempTables(Session s, bool mayMake)
        {
            if (!mayMake || s.Pg == null) return null;
            return (await Query(s, "SELECT relname::text FROM pg_class WHERE relnamespace = pg_my_temp_schema() AND relkind = 'r' AND relname LIKE '#%'")).Rows.Select(r => (string)r[0]).ToList();
        }

        /// <summary>A temp table made in sp_executesql, EXEC or a procedure is dropped when that call ends, as in SQL Server.</summary>
        public async Task DropTempTables(Session s, List<string> before)
        {
            if (before == null) return;
            try
            {
                var made = (await TempTables(s, true)).Except(before).Select(Translator.QuoteIdent).ToList();
                if (made.Count > 0) await Exec(s, "DROP TABLE IF EXISTS " + string.Join(", ", made));
            }
            catch { }
        }

        // ================= value coercion =================
        public static SqlValue Coerce(SqlValue v, string type)
        {
            if (v.IsNull) return new SqlValue(type, DBNull.Value);
            var o = v.Value;
            var bt = type.Split('(')[0].Trim();
            try
            {
                switch (bt)
                {
                    // The integer types round a fractional value, using Convert's
                    // round-half-to-even, while SQL Server truncates. So DECLARE @i int = 2.7
                    // gives 3 here and 2 in SQL Server.
                    case "int": case "integer": return new SqlValue("int", Convert.ToInt32(NumOf(o), CultureInfo.InvariantCulture));
                    case "bigint": return new SqlValue("bigint", Convert.ToInt64(NumOf(o), CultureInfo.InvariantCulture));
                    case "smallint": return new SqlValue("smallint", Convert.ToInt16(NumOf(o), CultureInfo.InvariantCulture));
                    case "tinyint": return new SqlValue("tinyint", Convert.ToByte(NumOf(o), CultureInfo.InvariantCulture));
                    case "bit": return new SqlValue("bit", o is string bs ? (bs == "1" || bs.Equals("true", StringComparison.OrdinalIgnoreCase)) : Convert.ToBoolean(o, CultureInfo.InvariantCulture));
                    case "decimal": case "numeric": case "money": case "smallmoney":
                        {
                            var d = Convert.ToDecimal(NumOf(o), CultureInfo.InvariantCulture);
                            var m = System.Text.RegularExpressions.Regex.Match(type, @"\(\s*\d+\s*,\s*(\d+)\s*\)");
                            int scale = m.Success ? int.Parse(m.Groups[1].Value) : bt is "money" or "smallmoney" ? 4 : bt is "decimal" or "numeric" && !type.Contains('(') ? 0 : -1;
                            if (scale >= 0) d = Math.Round(d, scale, MidpointRounding.AwayFromZero);
                            return new SqlValue("decimal", d);
                        }
                    case "float": case "real": return new SqlValue("float", Convert.ToDouble(NumOf(o), CultureInfo.InvariantCulture));
                    case "datetime": case "datetime2": case "smalldatetime": case "date":
                        {
                            var d = o is string ds ? DateTime.Parse(ds, CultureInfo.InvariantCulture) : TdsWriter.ToDateTime(o);
                            return new SqlValue(bt == "date" ? "date" : "datetime", bt == "date" ? d.Date : d);
                        }
                    case "time": return new SqlValue("time", o is TimeSpan ts ? ts : o is TimeOnly to ? to.ToTimeSpan() : TdsWriter.ToDateTime(o).TimeOfDay);
                    case "uniqueidentifier": return new SqlValue("uniqueidentifier", o is Guid g ? g : Guid.Parse(o.ToString()));
                    case "varbinary": case "binary": case "image": return new SqlValue("varbinary", o is byte[] ? o : Encoding.Unicode.GetBytes(TdsWriter.ToText(o)));
                    case "nvarchar": case "varchar": case "nchar": case "char": case "sysname": case "ntext": case "text":
                        {
                            var str = o is byte[] b ? Encoding.Unicode.GetString(b) : TdsWriter.ToText(o);
                            var m = System.Text.RegularExpressions.Regex.Match(type, @"\(\s*(\d+)\s*\)");
                            if (m.Success) { int n = int.Parse(m.Groups[1].Value); if (str.Length > n) str = str.Substring(0, n); }
                            else if (bt is "varchar" or "nvarchar" or "char" or "nchar" && !type.Contains('(') && str.Length > 1 && false) str = str.Substring(0, 1);
                            return new SqlValue("nvarchar", str);
                        }
                }
            }
            catch (Exception e) when (e is FormatException || e is InvalidCastException || e is OverflowException)
            {
                throw new TdsException(245, $"Conversion failed when converting the value '{TdsWriter.ToText(o)}' to data type {bt}.");
            }
            return new SqlValue(v.Type, o);
        }

        static object NumOf(object o) => o is bool b ? (b ? 1 : 0) : o is string s ? decimal.Parse(s.Trim(), NumberStyles.Float, CultureInfo.InvariantCulture) : o;

        static List<(string name, string type, string def, bool output)> ParseParamDecl(string decl)
        {
            var r = new List<(string, string, string, bool)>();
            if (string.IsNullOrWhiteSpace(decl)) return r;
            var t = Lexer.Lex(decl);
            foreach (var part in SplitCommas(t))
            {
                if (part.Count == 0 || part[0].Kind != Tk.Var) continue;
                int i = 1;
                if (i < part.Count && part[i].Is("AS")) i++;
                int te = Translator.TypeEnd(part, i, part.Count);
                var type = TypeText(part, i, te);
                string def = null; bool output = false;
                for (int j = te; j < part.Count; j++)
                {
                    if (part[j].Is("=") && j + 1 < part.Count) { var dt = part[j + 1]; def = dt.Is("NULL") ? null : dt.Is("-") && j + 2 < part.Count ? "-" + part[j + 2].Text : dt.Text; }
                    if (part[j].Is("OUTPUT") || part[j].Is("OUT")) output = true;
                }
                r.Add((part[0].Text, type, def, output));
            }
            return r;
        }
    }
}

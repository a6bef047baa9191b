// SQL Server stand-in: EXEC of stored procedures (kept as T-SQL), dynamic SQL, sp_executesql and the system
// procedures the suite calls (sp_getapplock, sp_releaseapplock, sp_rename); scalar functions made in PostgreSQL.
using System.Globalization;
using System.Text;

namespace SqlServerStandIn
{
    public sealed partial class Interpreter
    {
        sealed class ProcDef
        {
            public string Name;
            public List<(string name, string type, List<Token> def, bool output)> Params = new();
            public List<Stmt> Body;
            public bool Temps; // its text names a #temp table
        }

        readonly Dictionary<string, ProcDef> _procCache = new();

        async Task<ProcDef> LoadProc(Session s, string name)
        {
            var key = s.Pg.Database + "|" + name.ToLowerInvariant();
            lock (_procCache) if (_procCache.TryGetValue(key, out var p)) return p;
            var def = await Scalar(s, $"SELECT definition FROM standin_modules WHERE type = 'P' AND name = {Translator.Lit(name)}") as string;
            if (def == null) return null;
            var t = Translator.Clean(Lexer.Lex(def));
            var pd = new ProcDef { Name = name, Temps = def.Contains('#') };
            int ni = NameEnd(t, 2);
            int asAt = FindAs(t);
            int i = ni + 1;
            int hdrEnd = asAt;
            // WITH RECOMPILE / EXECUTE AS ... before AS
            int w = FindTopWord(t.GetRange(0, asAt), ni + 1, "WITH");
            if (w > 0) hdrEnd = w;
            var hdr = t.GetRange(i, hdrEnd - i);
            if (hdr.Count > 0 && hdr[0].Is("(") && hdr[^1].Is(")")) hdr = hdr.GetRange(1, hdr.Count - 2);
            foreach (var part in SplitCommas(hdr))
            {
                if (part.Count == 0 || part[0].Kind != Tk.Var) continue;
                int j = 1;
                if (part[j].Is("AS")) j++;
                int te = Translator.TypeEnd(part, j, part.Count);
                var type = TypeText(part, j, te);
                List<Token> dv = null; bool output = false;
                for (int k = te; k < part.Count; k++)
                {
                    if (part[k].Is("=")) { int e = k + 1; while (e < part.Count && !(part[e].Is("OUTPUT") || part[e].Is("OUT") || part[e].Is("READONLY"))) e++; dv = part.GetRange(k + 1, e - k - 1); k = e - 1; }
                    else if (part[k].Is("OUTPUT") || part[k].Is("OUT")) output = true;
                }
                pd.Params.Add((part[0].Text, type, dv, output));
            }
            pd.Body = Parser.Parse(t.GetRange(asAt + 1, t.Count - asAt - 1));
            lock (_procCache) _procCache[key] = pd;
            return pd;
        }

        static string BareName(string proc)
        {
            var n = proc.Trim();
            var parts = n.Split('.');
            n = parts[^1].Trim('[', ']');
            return n;
        }

        async Task<(int rc, List<(string name, SqlValue val)> outputs)> CallProc(Session s, Frame caller, string proc, List<(string name, SqlValue val, bool output)> args, CancellationToken ct)
        {
            var name = BareName(proc);
            var sys = await SystemProc(s, caller, name, args, ct);
            if (sys != null) return (sys.Value, new List<(string, SqlValue)>());
            var pd = await LoadProc(s, name);
            if (pd == null) throw new TdsException(2812, $"Could not find stored procedure '{proc}'.");
            var f = new Frame(s) { ProcName = name, InProc = true, Depth = caller.Depth + 1 };
            if (f.Depth > 32) throw new TdsException(217, "Maximum stored procedure, function, trigger, or view nesting level exceeded (limit 32).");
            var outMap = new List<(string param, string callerName)>();
            for (int i = 0; i < pd.Params.Count; i++)
            {
                var (pname, ptype, pdef, pout) = pd.Params[i];
                int ai = args.FindIndex(a => string.Equals(a.name, pname, StringComparison.OrdinalIgnoreCase));
                if (ai < 0 && i < args.Count && string.IsNullOrEmpty(args[i].name)) ai = i;
                SqlValue v;
                if (ai >= 0 && !(args[ai].val?.Type == "default")) v = args[ai].val;
                else if (pdef != null) v = new SqlValue(ptype, await Scalar(s, "SELECT " + Translator.Translate(pdef, f)));
                else throw new TdsException(201, $"Procedure or function '{name}' expects parameter '{pname}', which was not supplied.");
                if (v.Value is TableValue tv) { await BindTvp(s, f, pname, ptype, tv); continue; }
                f.Vars[pname] = Coerce(v, ptype);
                f.VarTypes[pname] = ptype;
                if (ai >= 0 && args[ai].output) outMap.Add((pname, args[ai].name ?? pname));
            }
            foreach (var a in args)
                if (!string.IsNullOrEmpty(a.name) && !pd.Params.Any(p => string.Equals(p.name, a.name, StringComparison.OrdinalIgnoreCase)))
                    throw new TdsException(8145, $"{a.name} is not a parameter for procedure {name}.");
            var saveNoCount = s.NoCount;
            var temps = await TempTables(s, pd.Temps);
            try
            {
                try { await RunList(s, f, pd.Body, ct); }
                catch (ReturnSignal) { }
            }
            finally { s.NoCount = saveNoCount; await DropTableVars(s, f); await DropTempTables(s, temps); }
            var outs = outMap.Select(o => (o.callerName, f.Vars[o.param])).ToList();
            return (f.ReturnValue ?? 0, outs);
        }

        async Task BindTvp(Session s, Frame f, string pname, string ptype, TableValue tv)
        {
            var (cols, declared) = await TableTypeColumns(s, ptype);
            if (cols == null) throw new TdsException(2715, $"Column, parameter, or variable {pname}: Cannot find data type {ptype}.");
            var tmp = "\"@" + pname.TrimStart('@').ToLowerInvariant() + "_" + (++s.TempCounter) + "\"";
            await Exec(s, $"CREATE TEMP TABLE {tmp} ({cols}){Declared(tmp, declared)}");
            f.TableVars[pname] = tmp;
            if (tv.Rows.Count == 0) return;
            var names = await Query(s, $"SELECT attname::text FROM pg_attribute WHERE attrelid = to_regclass({Translator.Lit(tmp)}) AND attnum > 0 AND NOT attisdropped ORDER BY attnum");
            var colList = string.Join(", ", names.Rows.Take(tv.ColumnNames.Count).Select(r => Translator.QuoteIdent((string)r[0])));
            var sb = new StringBuilder($"INSERT INTO {tmp} ({colList}) VALUES ");
            sb.Append(string.Join(", ", tv.Rows.Select(r => "(" + string.Join(", ", r.Select((v, i) => Translator.Literal(new SqlValue(tv.ColumnTypes[i], v)))) + ")")));
            await Exec(s, sb.ToString());
        }

        /// <summary>EXEC proc ... / EXEC (@sql) / EXEC sp_executesql ...</summary>
        async Task RunExec(Session s, Frame f, List<Token> t, CancellationToken ct)
        {
            int i = 1;
            if (t[i].Is("("))
            {
                int e = MatchParen(t, i);
                var sql = await Scalar(s, "SELECT CAST(" + Translator.Translate(t.GetRange(i + 1, e - i - 1), f) + " AS text)") as string;
                var df = new Frame(s) { InProc = f.InProc, Depth = f.Depth + 1 };
                foreach (var kv in f.TableVars) df.TableVars[kv.Key] = kv.Value;
                var stmts = Parser.Parse(Lexer.Lex(sql ?? ""));
                var temps = await TempTables(s, sql?.Contains('#') == true);
                try { await RunList(s, df, stmts, ct); } catch (ReturnSignal) { }
                finally { foreach (var kv in f.TableVars) df.TableVars.Remove(kv.Key); await DropTableVars(s, df); await DropTempTables(s, temps); }
                return;
            }
            string rcVar = null;
            if (t[i].Kind == Tk.Var && i + 1 < t.Count && t[i + 1].Is("=")) { rcVar = t[i].Text; i += 2; }
            var clean = Translator.Clean(t.GetRange(i, t.Count - i));
            int ne = 0;
            while (ne + 2 < clean.Count && clean[ne + 1].Is(".")) ne += 2;
            string proc;
            if (clean[ne].Kind == Tk.Var)
            {
                f.TryGetVar(clean[ne].Text, out var pv);
                proc = pv?.Value as string ?? throw new TdsException(2812, "Could not find stored procedure ''.");
            }
            else proc = clean[ne].Text;
            var argToks = clean.GetRange(ne + 1, clean.Count - ne - 1);
            var args = new List<(string name, SqlValue val, bool output)>();
            var outTargets = new List<(string argName, string var)>();
            foreach (var a in SplitCommas(argToks))
            {
                if (a.Count == 0) continue;
                string name = null; int j = 0;
                if (a[0].Kind == Tk.Var && a.Count > 1 && a[1].Is("=")) { name = a[0].Text; j = 2; }
                bool output = a[^1].Is("OUTPUT") || a[^1].Is("OUT");
                var expr = a.GetRange(j, a.Count - j - (output ? 1 : 0));
                SqlValue v;
                if (expr.Count == 1 && expr[0].Is("DEFAULT")) v = new SqlValue("default", DBNull.Value);
                else if (expr.Count == 1 && expr[0].Kind == Tk.Var && f.TableVar(expr[0].Text) is string tvTable)
                    v = new SqlValue("table", await TableVarValue(s, tvTable));
                else if (expr.Count == 1 && expr[0].Kind == Tk.Var && f.TryGetVar(expr[0].Text, out var vv)) v = vv;
                else if (expr.Count == 1 && expr[0].Kind == Tk.Word && !Translator.IsKnownWord(expr[0].Up)) v = new SqlValue("nvarchar", expr[0].Text);
                else v = new SqlValue("sql_variant", await Scalar(s, "SELECT " + Translator.Translate(expr, f)));
                if (v.Value is string && !(v.Type is "nvarchar" or "varchar")) v = new SqlValue("nvarchar", v.Value);
                args.Add((name, v, output));
                if (output && expr.Count == 1 && expr[0].Kind == Tk.Var) outTargets.Add((name, expr[0].Text));
            }
            if (BareName(proc).Equals("sp_executesql", StringComparison.OrdinalIgnoreCase))
            {
                var sql = args[0].val.Value as string ?? "";
                var decl = args.Count > 1 ? args[1].val.Value as string : null;
                var ps = args.Skip(2).Select(a => new Session.RpcParam { Name = a.name, Output = a.output, Value = a.val }).ToList();
                var df = new Frame(s) { InProc = true, Depth = f.Depth + 1 };
                var outs = BindDeclared(df, decl, ps);
                var stmts = Parser.Parse(Lexer.Lex(sql));
                var temps = await TempTables(s, sql.Contains('#'));
                try { await RunList(s, df, stmts, ct); } catch (ReturnSignal) { }
                finally { await DropTableVars(s, df); await DropTempTables(s, temps); }
                for (int k = 0; k < outTargets.Count; k++)
                {
                    var target = outTargets[k];
                    var inner = target.argName ?? ParseParamDecl(decl).Where(d => d.output).Select(d => d.name).ElementAtOrDefault(k);
                    if (inner != null && df.Vars.TryGetValue(inner, out var val)) Assign(f, target.var, val.Value);
                }
                if (rcVar != null) Assign(f, rcVar, 0);
                return;
            }
            var (rc, outputs) = await CallProc(s, f, proc, args, ct);
            foreach (var (argName, v) in outTargets)
            {
                var o = outputs.FirstOrDefault(x => string.Equals(x.name, argName, StringComparison.OrdinalIgnoreCase));
                if (o.val != null) Assign(f, v, o.val.Value);
                else if (argName == null)
                {
                    // positional OUTPUT argument: match by position
                    int pos = args.FindIndex(a => a.output && a.val == (f.Vars.TryGetValue(v, out var cur) ? cur : null));
                    var pd = await LoadProc(s, BareName(proc));
                    if (pd != null && pos >= 0 && pos < pd.Params.Count)
                    {
                        var pn = pd.Params[pos].name;
                        var ov = outputs.FirstOrDefault(x => string.Equals(x.name, pn, StringComparison.OrdinalIgnoreCase));
                        if (ov.val != null) Assign(f, v, ov.val.Value);
                    }
                }
            }
            if (rcVar != null) Assign(f, rcVar, rc);
        }

        async Task<TableValue> TableVarValue(Session s, string table)
        {
            var r = await Query(s, $"SELECT * FROM {table}");
            return new TableValue { ColumnNames = r.Columns.Select(c => c.Name).ToList(), ColumnTypes = r.Columns.Select(c => c.Type).ToList(), Rows = r.Rows };
        }

        /// <summary>INSERT ... EXEC: runs the procedure with its result sets kept back; returns the rows of the first.</summary>
        async Task<List<object[]>> CaptureExec(Session s, Frame f, List<Token> t)
        {
            var saved = s.Out; var savedCap = s.Capture;
            s.Out = new TdsWriter();
            var rows = new List<object[]>();
            try
            {
                s.Capture = rows;
                await RunExec(s, f, t, default);
            }
            finally { s.Out = saved; s.Capture = savedCap; }
            return rows;
        }

        // ---------- system procedures ----------
        async Task<int?> SystemProc(Session s, Frame f, string name, List<(string name, SqlValue val, bool output)> args, CancellationToken ct)
        {
            object Arg(string pname, int pos)
            {
                int i = args.FindIndex(a => string.Equals(a.name, pname, StringComparison.OrdinalIgnoreCase));
                if (i < 0 && pos < args.Count && string.IsNullOrEmpty(args[pos].name)) i = pos;
                return i < 0 ? null : args[i].val.Value is DBNull ? null : args[i].val.Value;
            }
            switch (name.ToLowerInvariant())
            {
                // The @LockMode argument is never read: every granted lock is an exclusive
                // PostgreSQL advisory lock, and success always returns 0. SQL Server honours
                // Shared, Update and the other modes, and returns 1 when the lock was granted only
                // after waiting.
                case "sp_getapplock":
                    {
                        var res = Arg("@Resource", 0) as string ?? throw new TdsException(201, "Procedure or function 'sp_getapplock' expects parameter '@Resource', which was not supplied.");
                        var owner = (Arg("@LockOwner", 2) as string) ?? "Transaction";
                        int timeout = Arg("@LockTimeout", 3) is object to ? Convert.ToInt32(to) : -1;
                        bool session = owner.Equals("Session", StringComparison.OrdinalIgnoreCase);
                        if (!session && s.TranCount == 0) return -999;
                        var key = PgName(s.Database) + ":" + res.ToLowerInvariant();
                        var fn = session ? "pg_try_advisory_lock" : "pg_try_advisory_xact_lock";
                        var start = DateTime.UtcNow;
                        while (true)
                        {
                            if (await Scalar(s, $"SELECT {fn}(hashtext({Translator.Lit(key)}))", ct) is true)
                            {
                                if (session) s.AppLocks.Add(key);
                                return 0;
                            }
                            if (timeout >= 0 && (DateTime.UtcNow - start).TotalMilliseconds >= timeout) return -1;
                            await Task.Delay(50, ct);
                        }
                    }
                case "sp_releaseapplock":
                    {
                        var res = Arg("@Resource", 0) as string ?? "";
                        var key = PgName(s.Database) + ":" + res.ToLowerInvariant();
                        if (!s.AppLocks.Contains(key))
                            throw new TdsException(1223, $"Cannot release the application lock (Database Principal: 'public', Resource: '{res}') because it is not currently held.");
                        await Scalar(s, $"SELECT pg_advisory_unlock(hashtext({Translator.Lit(key)}))");
                        s.AppLocks.Remove(key);
                        return 0;
                    }
                case "sp_rename":
                    {
                        var obj = Arg("@objname", 0) as string ?? "";
                        var nn = Arg("@newname", 1) as string ?? "";
                        var type = (Arg("@objtype", 2) as string ?? "").ToUpperInvariant();
                        var parts = obj.Split('.').Select(x => x.Trim('[', ']')).Where(x => !x.Equals("dbo", StringComparison.OrdinalIgnoreCase)).ToList();
                        if (type == "COLUMN" || parts.Count == 2 && type != "INDEX")
                            await Exec(s, $"ALTER TABLE {Translator.QuoteIdent(parts[0])} RENAME COLUMN {Translator.QuoteIdent(parts[1])} TO {Translator.QuoteIdent(nn)}{Declared(Translator.QuoteIdent(parts[0]), new[] { nn })}");
                        else if (type == "INDEX") await Exec(s, $"ALTER INDEX {Translator.QuoteIdent(parts[^1])} RENAME TO {Translator.QuoteIdent(nn)}");
                        else
                        {
                            var kind = await Scalar(s, $"SELECT relkind::text FROM pg_class WHERE oid = to_regclass({Translator.Lit(Translator.QuoteIdent(parts[^1]))})") as string;
                            if (kind == "v") await Exec(s, $"ALTER VIEW {Translator.QuoteIdent(parts[^1])} RENAME TO {Translator.QuoteIdent(nn)}");
                            else if (kind != null) await Exec(s, $"ALTER TABLE {Translator.QuoteIdent(parts[^1])} RENAME TO {Translator.QuoteIdent(nn)}");
                            else await Exec(s, $"UPDATE standin_modules SET name = {Translator.Lit(nn)} WHERE name = {Translator.Lit(parts[^1])}");
                        }
                        ClearCaches();
                        s.Out.Message(false, 15477, 1, 10, "Caution: Changing any part of an object name could break scripts and stored procedures.", "", 1);
                        return 0;
                    }
                case "sp_refreshview": case "sp_refreshsqlmodule":
                    {
                        // the view is made again from its T-SQL, so that "*" takes in columns added since
                        var view = BareName(Arg("@viewname", 0) as string ?? Arg("@name", 0) as string ?? "");
                        if (await Scalar(s, $"SELECT 1 FROM standin_modules WHERE type = 'V' AND name = {Translator.Lit(view)}") is DBNull)
                        {
                            if (name.Equals("sp_refreshview", StringComparison.OrdinalIgnoreCase)) throw new TdsException(15165, $"Could not find object '{view}' or you do not have permission.", 11);
                            return 0;
                        }
                        await Exec(s, $"DROP VIEW IF EXISTS {Translator.QuoteIdent(view)} CASCADE");
                        await RestoreViews(s);
                        return 0;
                    }
                // These procedures accept any arguments, change nothing and return 0, unlike SQL
                // Server. Extended properties are not stored, and session context is not set for
                // SESSION_CONTEXT to read. Configuration, recompile marks and trigger order also
                // stay as they were.
                case "sp_addextendedproperty": case "sp_updateextendedproperty": case "sp_dropextendedproperty": case "sp_recompile":
                case "sp_set_session_context": case "sp_configure": case "sp_settriggerorder":
                    return 0;
            }
            return null;
        }

        // ---------- scalar functions as PostgreSQL functions ----------
        sealed class FnScope : IScope
        {
            public readonly Dictionary<string, string> Params = new(StringComparer.OrdinalIgnoreCase);
            public bool TryGetVar(string name, out SqlValue v)
            {
                if (Params.TryGetValue(name, out var p)) { v = new SqlValue("__raw", p); return true; }
                v = null; return false;
            }
            public string TableVar(string name) => null;
            public string SysVar(string up) => "NULL";
            public long? ScopeIdentity => null;
        }

        /// <summary>A scalar function whose body is RETURN expr, or DECLARE @r; SELECT @r = expr ...; RETURN @r, becomes a
        /// PostgreSQL SQL function so that queries can call it.</summary>
        async Task CreatePgFunction(Session s, string name, string type, string def)
        {
            if (type != "FN") return;
            var t = Translator.Clean(Lexer.Lex(def));
            int ni = NameEnd(t, 2);
            int ret = t.FindIndex(x => x.Is("RETURNS"));
            int asAt = t.FindIndex(ret, x => x.Is("AS") || x.Is("BEGIN"));
            var hdr = t.GetRange(ni + 1, ret - ni - 1);
            if (hdr.Count > 0 && hdr[0].Is("(")) hdr = hdr.GetRange(1, hdr.Count - 2);
            var sc = new FnScope();
            var ps = new List<string>();
            foreach (var part in SplitCommas(hdr))
            {
                if (part.Count == 0) continue;
                int j = 1; if (part[j].Is("AS")) j++;
                int te = Translator.TypeEnd(part, j, part.Count);
                var pn = "p_" + part[0].Text.TrimStart('@').ToLowerInvariant();
                sc.Params[part[0].Text] = pn;
                // parameters take the widest type of their kind: PostgreSQL casts no integer to smallint for a call
                var pt = Translator.MapType(part, j, te, false, out _).Replace("varchar", "text").Split('(')[0];
                ps.Add(pn + " " + (pt == "smallint" ? "integer" : pt));
            }
            int rte = Translator.TypeEnd(t, ret + 1, t.Count);
            var rtype = Translator.MapType(t, ret + 1, rte, false, out _);
            var body = t.GetRange(asAt, t.Count - asAt);
            if (body[0].Is("AS")) body.RemoveAt(0);
            while (body.Count > 0 && body[^1].Is(";")) body.RemoveAt(body.Count - 1);
            if (body.Count > 0 && body[0].Is("BEGIN") && body[^1].Is("END")) body = body.GetRange(1, body.Count - 2);
            var stmts = Parser.Parse(body).OfType<SqlStmt>().ToList();
            string sel = null;
            if (stmts.Count == 1 && stmts[0].First == "RETURN")
                sel = "SELECT CAST((" + Translator.Translate(stmts[0].T.GetRange(1, stmts[0].T.Count - 1), sc) + ") AS " + rtype + ")";
            else if (stmts.Count == 3 && stmts[0].First == "DECLARE" && stmts[1].First == "SELECT" && stmts[2].First == "RETURN" && stmts[1].T.Count > 3 && stmts[1].T[1].Kind == Tk.Var && stmts[1].T[2].Is("="))
            {
                var sel2 = new List<Token> { stmts[1].T[0] };
                sel2.AddRange(stmts[1].T.Skip(3));
                sel = "SELECT CAST((" + Translator.Translate(sel2, sc) + ") AS " + rtype + ")";
            }
            if (sel == null) throw new TdsException(50000, "function body is not a single expression");
            var q = Translator.QuoteIdent(name);
            await Exec(s, $"DROP FUNCTION IF EXISTS {q} CASCADE; CREATE FUNCTION {q}({string.Join(", ", ps)}) RETURNS {rtype} LANGUAGE sql STABLE AS {DollarQuote(sel)}");
        }

        static string DollarQuote(string s) => "$standin$" + s + "$standin$";
    }
}

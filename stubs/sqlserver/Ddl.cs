// SQL Server stand-in: CREATE / ALTER / DROP for tables, indexes, views, procedures, functions, triggers, types and
// databases. Tables, indexes, keys, defaults and views become PostgreSQL objects; procedures, functions and triggers
// are kept as T-SQL in standin_modules and run by the interpreter.
using System.Text;

namespace SqlServerStandIn
{
    public sealed partial class Interpreter
    {
        async Task RunDdl(Session s, Frame f, List<Token> t0, CancellationToken ct)
        {
            var t = t0;
            string k = t[0].Up;
            if (k == "TRUNCATE")
            {
                var c = Translator.Clean(t);
                await Exec(s, $"TRUNCATE TABLE {TableRef(f, c, 2)} RESTART IDENTITY", ct);
                Done(s, f, 0xC6, 0, false);
                return;
            }
            if (k == "ENABLE" || k == "DISABLE")
            {
                // ENABLE/DISABLE TRIGGER name|ALL ON table
                var c = Translator.Clean(t);
                int on = c.FindIndex(x => x.Is("ON"));
                var names = c.GetRange(2, (on < 0 ? c.Count : on) - 2).Where(x => x.IsName).Select(x => x.Text).ToList();
                await SetTriggersEnabled(s, k == "ENABLE", names, on < 0 ? null : c[^1].Text);
                return;
            }
            string what = t.Count > 1 ? t[1].Up : "";
            bool orAlter = k == "CREATE" && what == "OR" && t.Count > 2 && t[2].Is("ALTER");
            if (orAlter) { t = new List<Token> { t[0] }.Concat(t.Skip(3)).ToList(); what = t[1].Up; }
            // CLUSTERED and NONCLUSTERED both give the same ordinary index here, while SQL Server
            // stores a table's rows in the order of its clustered index.
            if (what is "UNIQUE" or "CLUSTERED" or "NONCLUSTERED" && k == "CREATE") what = "INDEX";
            switch (k + " " + what)
            {
                case "CREATE TABLE": await CreateTable(s, f, Translator.Clean(t), ct); return;
                case "ALTER TABLE": await AlterTable(s, f, Translator.Clean(t), ct); return;
                case "CREATE INDEX": await CreateIndex(s, f, Translator.Clean(t), ct); return;
                case "CREATE VIEW": case "ALTER VIEW": await CreateView(s, f, t, k == "ALTER" || orAlter, ct); return;
                case "CREATE PROCEDURE": case "CREATE PROC": case "ALTER PROCEDURE": case "ALTER PROC":
                case "CREATE FUNCTION": case "ALTER FUNCTION": case "CREATE TRIGGER": case "ALTER TRIGGER":
                    await CreateModule(s, f, t, k == "ALTER" || orAlter, ct); return;
                case "CREATE TYPE": await CreateType(s, f, Translator.Clean(t), ct); return;
                case "CREATE DATABASE": await CreateDatabase(t[2].Text); return;
                case "DROP DATABASE": await DropDatabase(s, t); return;
                // These statements succeed here without doing anything, while SQL Server changes
                // database settings, schemas, statistics, indexes, ownership, logins or users.
                case "ALTER DATABASE": case "CREATE SCHEMA": case "CREATE STATISTICS": case "ALTER INDEX": case "ALTER AUTHORIZATION": case "CREATE LOGIN": case "CREATE USER": case "ALTER LOGIN": case "ALTER USER": return;
                case "DROP TABLE": case "DROP VIEW": case "DROP PROCEDURE": case "DROP PROC": case "DROP FUNCTION": case "DROP TRIGGER": case "DROP INDEX": case "DROP TYPE": case "DROP STATISTICS": case "DROP SCHEMA":
                    await Drop(s, f, Translator.Clean(t), ct); return;
            }
            throw new TdsException(102, $"Incorrect syntax near '{(t.Count > 1 ? t[1].Text : t[0].Text)}'. ({k} {what} is not supported by the stand-in)", 15);
        }

        static string TableRef(Frame f, List<Token> t, int i)
        {
            if (t[i].Kind == Tk.Var) return f.TableVar(t[i].Text) ?? throw new TdsException(1087, $"Must declare the table variable \"{t[i].Text}\".", 15);
            while (i + 2 < t.Count && t[i + 1].Is(".")) i += 2;
            // Schema and database parts of a multi-part name are skipped and only the last part is
            // used, so objects that SQL Server would keep apart in different schemas share one
            // name here.
            return Translator.QuoteIdent(t[i].Text);
        }

        static int NameEnd(List<Token> t, int i)
        {
            while (i + 2 < t.Count && t[i + 1].Is(".")) i += 2;
            return i;
        }

        // ---------- CREATE TABLE ----------
        async Task CreateTable(Session s, Frame f, List<Token> t, CancellationToken ct)
        {
            int ni = NameEnd(t, 2);
            var nameTok = t[ni];
            // Names starting with # become session-local PostgreSQL temporary tables, ## names
            // included, which SQL Server makes visible to every session.
            bool temp = nameTok.Text.StartsWith("#");
            var table = Translator.QuoteIdent(nameTok.Text);
            int open = ni + 1;
            if (!t[open].Is("(")) throw new TdsException(102, $"Incorrect syntax near '{t[open].Text}'.", 15);
            int close = MatchParen(t, open);
            var defaults = new List<(string col, string name)>();
            var extra = new List<string>();
            var names = new List<string>();
            var cols = TranslateColumnDefs(s, t, open + 1, close, f, table, defaults, extra, names);
            await Exec(s, $"CREATE {(temp ? "TEMP " : "")}TABLE {table} ({cols}){Declared(table, names)}", ct);
            foreach (var x in extra) await Exec(s, x, ct);
            foreach (var (col, name) in defaults) await RecordDefault(s, table, col, name);
            ClearCaches();
            await RowversionTriggers(s, table);
            if (!temp) await RestoreViews(s);
        }

        /// <summary>A rowversion column gets a new value on every update of its row.</summary>
        async Task RowversionTriggers(Session s, string table)
        {
            var r = await Query(s, $@"SELECT a.attname::text FROM pg_attribute a JOIN pg_attrdef d ON d.adrelid = a.attrelid AND d.adnum = a.attnum
                WHERE a.attrelid = to_regclass({Translator.Lit(table)}) AND pg_get_expr(d.adbin, d.adrelid) LIKE '%standin_rowversion()%'
                  AND NOT EXISTS (SELECT 1 FROM pg_trigger g WHERE g.tgrelid = a.attrelid AND g.tgname = 'standin_rv_' || a.attname)");
            foreach (var row in r.Rows)
            {
                var col = (string)row[0];
                await Exec(s, $"CREATE TRIGGER {Translator.QuoteIdent("standin_rv_" + col)} BEFORE UPDATE ON {table} FOR EACH ROW EXECUTE FUNCTION standin_rowversion_trigger({Translator.Lit(col)})");
            }
        }

        async Task RecordDefault(Session s, string table, string col, string name)
        {
            await Exec(s, $"DELETE FROM standin_defaults WHERE name = {Translator.Lit(name)} OR (tbl = {Translator.Lit(table.Trim('"'))} AND col = {Translator.Lit(col)}); INSERT INTO standin_defaults (tbl, col, name) VALUES ({Translator.Lit(table.Trim('"'))}, {Translator.Lit(col)}, {Translator.Lit(name)})");
        }

        static readonly HashSet<string> ColStop = new HashSet<string> { "NOT", "NULL", "CONSTRAINT", "PRIMARY", "UNIQUE", "CHECK", "REFERENCES", "IDENTITY", "ROWGUIDCOL", "SPARSE", "DEFAULT", "FOREIGN", "WITH" };

        /// <summary>Column definitions and table constraints of CREATE TABLE / DECLARE TABLE / ALTER TABLE ADD.</summary>
        string TranslateColumnDefs(Session s, List<Token> t, int from, int to, Frame f, string table, List<(string col, string name)> defaults, List<string> extra = null, List<string> names = null)
        {
            var parts = new List<string>();
            foreach (var item in SplitCommas(t.GetRange(from, to - from)))
            {
                var x = item;
                if (x.Count == 0) continue;
                if (x[0].Is("CONSTRAINT") || x[0].Is("PRIMARY") || x[0].Is("UNIQUE") || x[0].Is("FOREIGN") || x[0].Is("CHECK"))
                {
                    parts.Add(TableConstraint(x, 0, f, table, defaults, out _));
                    continue;
                }
                if (x[0].Is("INDEX"))
                {
                    if (extra != null && table != null)
                    {
                        int o = x.FindIndex(y => y.Is("("));
                        extra.Add($"CREATE {(x.Any(y => y.Is("UNIQUE")) ? "UNIQUE " : "")}INDEX {Translator.QuoteIdent(x[1].Text)} ON {table} ({IndexCols(x, o)})");
                    }
                    continue;
                }
                parts.Add(ColumnDef(x, f, table, defaults));
                names?.Add(x[0].Text);
            }
            return string.Join(", ", parts);
        }

        static string IndexCols(List<Token> x, int open)
        {
            int e = MatchParen(x, open);
            var cols = new List<string>();
            foreach (var c in SplitCommas(x.GetRange(open + 1, e - open - 1)))
                cols.Add(Translator.QuoteIdent(c[0].Text) + (c.Count > 1 && c[1].Is("DESC") ? " DESC" : ""));
            return string.Join(", ", cols);
        }

        static string PlainCols(List<Token> x, int open, out int end)
        {
            end = MatchParen(x, open);
            return string.Join(", ", x.GetRange(open + 1, end - open - 1).Where(y => y.IsName && !y.Is("ASC") && !y.Is("DESC")).Select(y => Translator.QuoteIdent(y.Text)));
        }

        string TableConstraint(List<Token> x, int i, Frame f, string table, List<(string col, string name)> defaults, out string defaultFor)
        {
            defaultFor = null;
            var sb = new StringBuilder();
            string cname = null;
            if (x[i].Is("CONSTRAINT")) { cname = x[i + 1].Text; sb.Append("CONSTRAINT " + Translator.QuoteIdent(cname) + " "); i += 2; }
            var k = x[i].Up;
            if (k == "PRIMARY" || k == "UNIQUE")
            {
                sb.Append(k == "PRIMARY" ? "PRIMARY KEY" : "UNIQUE");
                int o = x.FindIndex(i, y => y.Is("("));
                sb.Append(" (" + PlainCols(x, o, out _) + ")");
                return sb.ToString();
            }
            if (k == "FOREIGN")
            {
                int o = x.FindIndex(i, y => y.Is("("));
                sb.Append("FOREIGN KEY (" + PlainCols(x, o, out var e) + ")");
                int r = e + 1;
                if (x[r].Is("REFERENCES")) sb.Append(" " + References(x, r, out _));
                return sb.ToString();
            }
            if (k == "CHECK")
            {
                int o = i + 1;
                if (x[o].Is("NOT")) o += 3; // NOT FOR REPLICATION
                int e = MatchParen(x, o);
                sb.Append("CHECK (" + Translator.Translate(x.GetRange(o + 1, e - o - 1), f) + ")");
                return sb.ToString();
            }
            if (k == "DEFAULT")
            {
                int forAt = x.FindLastIndex(y => y.Is("FOR"));
                defaultFor = x[forAt + 1].Text;
                // A default without a CONSTRAINT name is called DF__table__column here, while SQL
                // Server's generated names also carry a generated hex suffix.
                defaults?.Add((defaultFor.ToLowerInvariant(), cname ?? $"DF__{table?.Trim('"')}__{defaultFor}"));
                return Translator.Translate(x.GetRange(i + 1, forAt - i - 1), f);
            }
            throw new TdsException(102, $"Incorrect syntax near '{x[i].Text}'.", 15);
        }

        static string References(List<Token> x, int r, out int end)
        {
            var sb = new StringBuilder("REFERENCES ");
            int ni = NameEnd(x, r + 1);
            sb.Append(Translator.QuoteIdent(x[ni].Text));
            int j = ni + 1;
            if (j < x.Count && x[j].Is("(")) { sb.Append(" (" + PlainCols(x, j, out var e) + ")"); j = e + 1; }
            while (j + 1 < x.Count && x[j].Is("ON") && (x[j + 1].Is("DELETE") || x[j + 1].Is("UPDATE")))
            {
                sb.Append(" ON " + x[j + 1].Up);
                j += 2;
                if (x[j].Is("NO")) { sb.Append(" NO ACTION"); j += 2; }
                else if (x[j].Is("SET")) { sb.Append(" SET " + x[j + 1].Up); j += 2; }
                else { sb.Append(" " + x[j].Up); j++; }
            }
            if (j + 2 < x.Count && x[j].Is("NOT") && x[j + 1].Is("FOR")) j += 3;
            end = j;
            return sb.ToString();
        }

        string ColumnDef(List<Token> x, Frame f, string table, List<(string col, string name)> defaults)
        {
            var name = x[0].Text;
            var qn = Translator.QuoteIdent(name);
            Interpreter.NameCase.TryAdd(name.ToLowerInvariant(), name);
            if (x.Count > 1 && x[1].Is("AS"))
            {
                // computed column: kept as a generated column of a type the expression suggests
                int end = x.FindIndex(2, y => y.Is("PERSISTED"));
                var expr = Translator.Translate(x.GetRange(2, (end < 0 ? x.Count : end) - 2), f);
                // Every computed column is declared numeric and stored, whatever its expression
                // and whether or not PERSISTED is given; SQL Server takes the type from the
                // expression and computes non-persisted columns when they are read.
                return $"{qn} numeric GENERATED ALWAYS AS ({expr}) STORED";
            }
            int te = Translator.TypeEnd(x, 1, x.Count);
            var type = Translator.MapType(x, 1, te, true, out var bt);
            var sb = new StringBuilder(qn + " " + type);
            int i = te;
            string cname = null;
            while (i < x.Count)
            {
                var k = x[i];
                if (k.Is("IDENTITY"))
                {
                    string seed = "1", inc = "1";
                    if (i + 1 < x.Count && x[i + 1].Is("("))
                    {
                        int e = MatchParen(x, i + 1);
                        var a = SplitCommas(x.GetRange(i + 2, e - i - 2));
                        seed = string.Concat(a[0].Select(y => y.Text)); if (a.Count > 1) inc = string.Concat(a[1].Select(y => y.Text));
                        i = e + 1;
                    }
                    else i++;
                    sb.Append($" GENERATED BY DEFAULT AS IDENTITY (START WITH {seed} INCREMENT BY {inc})");
                    continue;
                }
                if (k.Is("NOT") && i + 1 < x.Count && x[i + 1].Is("NULL")) { sb.Append(" NOT NULL"); i += 2; continue; }
                if (k.Is("NOT") && i + 1 < x.Count && x[i + 1].Is("FOR")) { i += 3; continue; }
                if (k.Is("NULL")) { sb.Append(" NULL"); i++; continue; }
                if (k.Is("CONSTRAINT")) { cname = x[i + 1].Text; i += 2; continue; }
                if (k.Is("DEFAULT"))
                {
                    int e = i + 1, d = 0;
                    for (; e < x.Count; e++) { if (x[e].Is("(")) d++; else if (x[e].Is(")")) d--; else if (d == 0 && x[e].Kind == Tk.Word && ColStop.Contains(x[e].Up)) break; }
                    sb.Append(" DEFAULT " + Translator.Translate(x.GetRange(i + 1, e - i - 1), f));
                    defaults?.Add((name.ToLowerInvariant(), cname ?? $"DF__{table?.Trim('"')}__{name}"));
                    cname = null; i = e; continue;
                }
                if (k.Is("PRIMARY")) { sb.Append((cname != null ? " CONSTRAINT " + Translator.QuoteIdent(cname) : "") + " PRIMARY KEY"); cname = null; i += 2; while (i < x.Count && (x[i].Is("CLUSTERED") || x[i].Is("NONCLUSTERED"))) i++; continue; }
                if (k.Is("UNIQUE")) { sb.Append((cname != null ? " CONSTRAINT " + Translator.QuoteIdent(cname) : "") + " UNIQUE"); cname = null; i++; while (i < x.Count && (x[i].Is("CLUSTERED") || x[i].Is("NONCLUSTERED"))) i++; continue; }
                if (k.Is("CHECK")) { int e = MatchParen(x, i + 1); sb.Append((cname != null ? " CONSTRAINT " + Translator.QuoteIdent(cname) : "") + " CHECK (" + Translator.Translate(x.GetRange(i + 2, e - i - 2), f) + ")"); cname = null; i = e + 1; continue; }
                if (k.Is("REFERENCES")) { sb.Append((cname != null ? " CONSTRAINT " + Translator.QuoteIdent(cname) : "") + " " + References(x, i, out var e)); cname = null; i = e; continue; }
                if (k.Is("FOREIGN") && i + 1 < x.Count && x[i + 1].Is("KEY")) { i += 2; continue; }
                if (k.Is("WITH") && i + 1 < x.Count && x[i + 1].Is("(")) { i = MatchParen(x, i + 1) + 1; continue; }
                i++; // ROWGUIDCOL, SPARSE, CLUSTERED, ...
            }
            return sb.ToString();
        }

        // ---------- ALTER TABLE ----------
        async Task AlterTable(Session s, Frame f, List<Token> t, CancellationToken ct)
        {
            int ni = NameEnd(t, 2);
            var table = Translator.QuoteIdent(t[ni].Text);
            int i = ni + 1;
            bool noCheck = false;
            if (t[i].Is("WITH")) { noCheck = t[i + 1].Is("NOCHECK"); i += 2; }
            var k = t[i].Up;
            // Turning constraint checking on or off has no effect here, while SQL Server enables
            // or disables the named constraints for later changes.
            if (k == "CHECK" || k == "NOCHECK") return; // CHECK / NOCHECK CONSTRAINT
            if (k == "ENABLE" || k == "DISABLE")
            {
                var names = t.Skip(i + 2).Where(x => x.IsName).Select(x => x.Text).ToList();
                await SetTriggersEnabled(s, k == "ENABLE", names, t[ni].Text);
                return;
            }
            // SET options such as LOCK_ESCALATION and REBUILD do nothing here, while SQL Server
            // applies the setting or rebuilds the table.
            if (k == "SET" || k == "REBUILD") return;
            if (k == "ADD")
            {
                var items = SplitCommas(t.GetRange(i + 1, t.Count - i - 1));
                var alters = new List<string>();
                var defaults = new List<(string col, string name)>();
                var names = new List<string>();
                foreach (var it in items)
                {
                    if (it[0].Is("CONSTRAINT") && it.Count > 2 && it[2].Is("DEFAULT") || it[0].Is("DEFAULT"))
                    {
                        var expr = TableConstraint(it, 0, f, table, defaults, out var col);
                        alters.Add($"ALTER COLUMN {Translator.QuoteIdent(col)} SET DEFAULT {expr}");
                    }
                    else if (it[0].Is("CONSTRAINT") || it[0].Is("PRIMARY") || it[0].Is("UNIQUE") || it[0].Is("FOREIGN") || it[0].Is("CHECK"))
                    {
                        var c = TableConstraint(it, 0, f, table, defaults, out _);
                        alters.Add("ADD " + c + (noCheck && (c.Contains("FOREIGN KEY") || c.Contains("CHECK (")) ? " NOT VALID" : ""));
                    }
                    else
                    {
                        var x = it[0].Is("COLUMN") ? it.Skip(1).ToList() : it;
                        alters.Add("ADD COLUMN " + ColumnDef(x, f, table, defaults));
                        names.Add(x[0].Text);
                    }
                }
                await Exec(s, $"ALTER TABLE {table} {string.Join(", ", alters)}{Declared(table, names)}", ct);
                foreach (var (col, name) in defaults) await RecordDefault(s, table, col, name);
                ClearCaches();
                await RowversionTriggers(s, table);
                return;
            }
            if (k == "DROP")
            {
                var alters = new List<string>();
                int j = i + 1;
                string mode = "COLUMN";
                var rest = t.GetRange(j, t.Count - j);
                foreach (var it0 in SplitCommas(rest))
                {
                    var it = it0;
                    int p = 0;
                    if (it[p].Is("CONSTRAINT")) { mode = "CONSTRAINT"; p++; }
                    else if (it[p].Is("COLUMN")) { mode = "COLUMN"; p++; }
                    bool ifExists = false;
                    if (it[p].Is("IF")) { ifExists = true; p += 2; }
                    var name = it[p].Text;
                    if (mode == "CONSTRAINT")
                    {
                        var col = await Scalar(s, $"SELECT col FROM standin_defaults WHERE name = {Translator.Lit(name)}") as string;
                        if (col != null)
                        {
                            alters.Add($"ALTER COLUMN {Translator.QuoteIdent(col)} DROP DEFAULT");
                            await Exec(s, $"DELETE FROM standin_defaults WHERE name = {Translator.Lit(name)}");
                            continue;
                        }
                        var exists = await Scalar(s, $"SELECT 1 FROM pg_constraint WHERE conname = {Translator.Lit(name.ToLowerInvariant())} AND conrelid = to_regclass({Translator.Lit(table)})");
                        if (exists is DBNull)
                        {
                            if (ifExists) continue;
                            throw new TdsException(3728, $"'{name}' is not a constraint.");
                        }
                        alters.Add($"DROP CONSTRAINT {Translator.QuoteIdent(name)}");
                    }
                    else
                    {
                        alters.Add($"DROP COLUMN {(ifExists ? "IF EXISTS " : "")}{Translator.QuoteIdent(name)}");
                        await Exec(s, $"DELETE FROM standin_defaults WHERE tbl = {Translator.Lit(table.Trim('"'))} AND col = {Translator.Lit(name.ToLowerInvariant())}");
                    }
                }
                if (alters.Count == 0) return;
                var dropped = await DropDependentViews(s, table);
                await Exec(s, $"ALTER TABLE {table} {string.Join(", ", alters)}", ct);
                ClearCaches();
                if (dropped) await RestoreViews(s);
                return;
            }
            if (k == "ALTER" && t[i + 1].Is("COLUMN"))
            {
                var col = Translator.QuoteIdent(t[i + 2].Text);
                int te = Translator.TypeEnd(t, i + 3, t.Count);
                var type = Translator.MapType(t, i + 3, te, true, out _);
                var cur = await Scalar(s, $"SELECT format_type(atttypid, atttypmod) FROM pg_attribute WHERE attrelid = to_regclass({Translator.Lit(table)}) AND attname = {Translator.Lit(t[i + 2].Text.ToLowerInvariant())}") as string;
                if (cur == null) throw new TdsException(4924, $"ALTER TABLE ALTER COLUMN failed because column '{t[i + 2].Text}' does not exist in table '{t[ni].Text}'.");
                var alters = new List<string>();
                bool typeChange = !SameType(cur, type);
                if (typeChange) alters.Add($"ALTER COLUMN {col} TYPE {type} USING {col}::{type}");
                bool notNull = te + 1 < t.Count && t[te].Is("NOT") && t[te + 1].Is("NULL");
                alters.Add($"ALTER COLUMN {col} {(notNull ? "SET" : "DROP")} NOT NULL");
                bool dropped = typeChange && await DropDependentViews(s, table);
                await Exec(s, $"ALTER TABLE {table} {string.Join(", ", alters)}", ct);
                ClearCaches();
                if (dropped) await RestoreViews(s);
                return;
            }
            throw new TdsException(102, $"Incorrect syntax near '{t[i].Text}'.", 15);
        }

        static bool SameType(string pg, string mapped)
        {
            pg = pg.Replace("timestamp(3) without time zone", "timestamp(3)").Replace("timestamp(6) without time zone", "timestamp(6)").Replace("time without time zone", "time");
            return string.Equals(pg.Replace(" ", ""), mapped.Replace(" ", ""), StringComparison.OrdinalIgnoreCase);
        }

        /// <summary>Views that read the table are dropped before a change PostgreSQL would refuse; RestoreViews makes them again.</summary>
        async Task<bool> DropDependentViews(Session s, string table)
        {
            var r = await Query(s, $@"SELECT DISTINCT v.relname::text FROM pg_depend d JOIN pg_rewrite w ON w.oid = d.objid JOIN pg_class v ON v.oid = w.ev_class
                WHERE d.refobjid = to_regclass({Translator.Lit(table)}) AND v.oid <> d.refobjid AND v.relkind = 'v'");
            if (r.Rows.Count == 0) return false;
            await Exec(s, "DROP VIEW IF EXISTS " + string.Join(", ", r.Rows.Select(x => Translator.QuoteIdent((string)x[0]))) + " CASCADE");
            return true;
        }

        async Task RestoreViews(Session s)
        {
            var r = await Query(s, "SELECT name::text, definition FROM standin_modules m WHERE type = 'V' AND to_regclass(quote_ident(lower(m.name))) IS NULL ORDER BY object_id");
            for (int pass = 0; pass < 3; pass++)
            {
                bool any = false;
                foreach (var row in r.Rows)
                {
                    var name = (string)row[0];
                    if (!(await Scalar(s, $"SELECT to_regclass({Translator.Lit(Translator.QuoteIdent(name))}) IS NULL") is true)) continue;
                    try { await Exec(s, ViewSql(Lexer.Lex((string)row[1]), new Frame(s), out var caseMap)); await SpellView(s, Translator.QuoteIdent(name), caseMap); any = true; }
                    catch (TdsException) { }
                }
                if (!any) break;
            }
        }

        // ---------- indexes ----------
        async Task CreateIndex(Session s, Frame f, List<Token> t, CancellationToken ct)
        {
            bool unique = t.Take(4).Any(x => x.Is("UNIQUE"));
            int ix = t.FindIndex(x => x.Is("INDEX"));
            var name = t[ix + 1].Text;
            int on = ix + 2;
            int ni = NameEnd(t, on + 1);
            var table = TableRef(f, t, on + 1);
            int open = ni + 1;
            var sb = new StringBuilder($"CREATE {(unique ? "UNIQUE " : "")}INDEX {Translator.QuoteIdent(name)} ON {table} ({IndexCols(t, open)})");
            int j = MatchParen(t, open) + 1;
            while (j < t.Count)
            {
                if (t[j].Is("INCLUDE")) { sb.Append(" INCLUDE (" + PlainCols(t, j + 1, out var e) + ")"); j = e + 1; continue; }
                if (t[j].Is("WHERE"))
                {
                    int e = j + 1, d = 0;
                    for (; e < t.Count; e++) { if (t[e].Is("(")) d++; else if (t[e].Is(")")) d--; else if (d == 0 && (t[e].Is("WITH") || t[e].Is("ON"))) break; }
                    sb.Append(" WHERE " + Translator.Translate(t.GetRange(j + 1, e - j - 1), f));
                    j = e; continue;
                }
                // Index options in WITH (...) are dropped, so IGNORE_DUP_KEY for example has no
                // effect and a duplicate key in a unique index still fails the statement.
                if (t[j].Is("WITH") && j + 1 < t.Count && t[j + 1].Is("(")) { j = MatchParen(t, j + 1) + 1; continue; }
                if (t[j].Is("ON")) { j += 2; continue; }
                j++;
            }
            await Exec(s, sb.ToString(), ct);
        }

        // ---------- views ----------
        string ViewSql(List<Token> t, Frame f, out Dictionary<string, string> caseMap)
        {
            int vi = t.FindIndex(x => x.Is("VIEW"));
            int ni = NameEnd(t, vi + 1);
            var name = Translator.QuoteIdent(t[ni].Text);
            int j = ni + 1;
            string cols = "";
            if (t[j].Is("(")) { cols = " (" + PlainCols(t, j, out var e) + ")"; j = e + 1; }
            // View options such as SCHEMABINDING are skipped, so the tables under the view are not
            // kept from being dropped or altered as SQL Server keeps them for a schema-bound view.
            if (t[j].Is("WITH")) { j += 2; while (t[j].Is(",")) j += 2; }
            if (!t[j].Is("AS")) throw new TdsException(102, $"Incorrect syntax near '{t[j].Text}'.", 15);
            var body = t.GetRange(j + 1, t.Count - j - 1);
            while (body.Count > 0 && body[^1].Is(";")) body.RemoveAt(body.Count - 1);
            // ORDER BY of a TOP 100 PERCENT view carries no meaning; keep it (PostgreSQL accepts it)
            var sql = $"CREATE VIEW {name}{cols} AS {Translator.Translate(body, f, out var tr)}";
            caseMap = tr.CaseMap;
            return sql;
        }

        /// <summary>A view's columns keep the spelling its query returns them under, as a table's do (Declared).</summary>
        async Task SpellView(Session s, string view, Dictionary<string, string> caseMap)
        {
            var def = (string)await Scalar(s, $"SELECT pg_get_viewdef(to_regclass({Translator.Lit(view)}))");
            var cols = (await Query(s, $"SELECT * FROM ({def.Trim().TrimEnd(';')}) standin_v LIMIT 0")).Columns;
            await Spell(s, cols, caseMap);
            var sql = Declared(view, cols.Select(c => c.Name).Where(n => n != ""));
            if (sql != "") await Exec(s, sql.Substring(2));
        }

        async Task CreateView(Session s, Frame f, List<Token> t, bool replace, CancellationToken ct)
        {
            int vi = t.FindIndex(x => x.Is("VIEW"));
            var clean = Translator.Clean(t);
            int ni = NameEnd(clean, clean.FindIndex(x => x.Is("VIEW")) + 1);
            var name = clean[ni].Text;
            var q = Translator.QuoteIdent(name);
            var sql = ViewSql(clean, f, out var caseMap);
            if (replace) await Exec(s, $"DROP VIEW IF EXISTS {q} CASCADE");
            else if (await ObjectExists(s, name)) throw new TdsException(2714, $"There is already an object named '{name}' in the database.");
            await Exec(s, sql, ct);
            await SpellView(s, q, caseMap);
            await SaveModule(s, name, "V", null, null, Original(t, "CREATE"));
            await RestoreViews(s);
        }

        static string Original(List<Token> t, string firstWord)
        {
            // rebuild the T-SQL text from tokens (comments and layout are not kept)
            var sb = new StringBuilder();
            int line = t.Count > 0 ? t[0].Line : 0;
            for (int i = 0; i < t.Count; i++)
            {
                var k = t[i];
                if (i == 0 && firstWord != null && (k.Is("ALTER") || k.Is("CREATE"))) { sb.Append(firstWord); continue; }
                if (i == 1 && t[0].Is("CREATE") && k.Is("OR") && i + 1 < t.Count && t[i + 1].Is("ALTER")) { i++; continue; }
                sb.Append(k.Line != line ? "\n" : " ");
                line = k.Line;
                sb.Append(k.Kind switch
                {
                    Tk.Str => (k.Unicode ? "N'" : "'") + k.Text.Replace("'", "''") + "'",
                    Tk.Ident => k.Text.StartsWith("#") ? k.Text : "[" + k.Text.Replace("]", "]]") + "]",
                    Tk.Bin => "0x" + k.Text,
                    _ => k.Text
                });
            }
            return sb.ToString();
        }

        async Task<bool> ObjectExists(Session s, string name)
        {
            var v = await Scalar(s, $"SELECT object_id({Translator.Lit(name)})");
            return !(v is DBNull);
        }

        async Task SaveModule(Session s, string name, string type, string parent, string events, string def)
        {
            await Exec(s, $@"INSERT INTO standin_modules (name, type, parent, events, definition) VALUES ({Translator.Lit(name)}, {Translator.Lit(type)}, {(parent == null ? "NULL" : Translator.Lit(parent))}, {(events == null ? "NULL" : Translator.Lit(events))}, {Translator.Lit(def)})
                ON CONFLICT (name) DO UPDATE SET type = EXCLUDED.type, parent = EXCLUDED.parent, events = EXCLUDED.events, definition = EXCLUDED.definition, modified = now()");
            ClearCaches();
            lock (_procCache) _procCache.Clear();
        }

        // ---------- procedures, functions, triggers ----------
        async Task CreateModule(Session s, Frame f, List<Token> t, bool alter, CancellationToken ct)
        {
            var c = Translator.Clean(t);
            string kind = c[1].Up;
            int ni = NameEnd(c, 2);
            var name = c[ni].Text;
            if (name.Contains('.')) name = name.Split('.').Last();
            var def = Original(t, "CREATE");
            string type = kind is "PROC" or "PROCEDURE" ? "P" : kind == "TRIGGER" ? "TR" : "FN";
            string parent = null, events = null;
            if (type == "TR")
            {
                int on = ni + 1;
                int pe = NameEnd(c, on + 1);
                parent = c[pe].Text;
                var hdr = c.Skip(pe + 1).TakeWhile(x => !x.Is("AS")).Select(x => x.Up).ToList();
                // INSTEAD OF triggers are refused here, while SQL Server supports them on tables
                // and views.
                if (hdr.Contains("INSTEAD")) throw new TdsException(50000, "INSTEAD OF triggers are not supported by the stand-in.");
                events = string.Join(",", hdr.Where(x => x is "INSERT" or "UPDATE" or "DELETE"));
                await EnsureCapture(s, parent);
            }
            if (type == "FN")
            {
                int p = c.FindIndex(x => x.Is("RETURNS"));
                if (p > 0 && (c[p + 1].Is("TABLE") || c[p + 1].Kind == Tk.Var)) type = c[p + 1].Is("TABLE") ? "IF" : "TF";
            }
            if (!alter && await ObjectExists(s, name)) throw new TdsException(2714, $"There is already an object named '{name}' in the database.");
            await SaveModule(s, name, type, parent, events, def);
            if (type != "P" && type != "TR")
            {
                try { await CreatePgFunction(s, name, type, def); }
                catch (TdsException e) { Console.Error.WriteLine($"[{s.Spid}] function {name} kept for the interpreter only: {e.Message}"); }
            }
        }

        async Task EnsureCapture(Session s, string parent)
        {
            var q = Translator.QuoteIdent(parent);
            var has = await Scalar(s, $"SELECT 1 FROM pg_trigger WHERE tgrelid = to_regclass({Translator.Lit(q)}) AND tgname = 'standin_cap_i'");
            if (!(has is DBNull)) return;
            await Exec(s, $@"CREATE TRIGGER standin_cap_i AFTER INSERT ON {q} REFERENCING NEW TABLE AS standin_new FOR EACH STATEMENT EXECUTE FUNCTION standin_capture();
                CREATE TRIGGER standin_cap_u AFTER UPDATE ON {q} REFERENCING OLD TABLE AS standin_old NEW TABLE AS standin_new FOR EACH STATEMENT EXECUTE FUNCTION standin_capture();
                CREATE TRIGGER standin_cap_d AFTER DELETE ON {q} REFERENCING OLD TABLE AS standin_old FOR EACH STATEMENT EXECUTE FUNCTION standin_capture();");
        }

        async Task SetTriggersEnabled(Session s, bool enable, List<string> names, string table)
        {
            if (names.Count == 1 && names[0].Equals("ALL", StringComparison.OrdinalIgnoreCase))
                await Exec(s, $"UPDATE standin_modules SET enabled = {(enable ? "true" : "false")} WHERE type = 'TR' AND lower(parent) = {Translator.Lit(table.ToLowerInvariant())}");
            else
                foreach (var n in names)
                {
                    var r = await Exec(s, $"UPDATE standin_modules SET enabled = {(enable ? "true" : "false")} WHERE type = 'TR' AND name = {Translator.Lit(n)}");
                    if (r == 0) throw new TdsException(3701, $"Cannot find the object \"{n}\", because it does not exist or you do not have permissions.", 11);
                }
            ClearCaches();
        }

        async Task CreateType(Session s, Frame f, List<Token> t, CancellationToken ct)
        {
            int ni = NameEnd(t, 2);
            var name = t[ni].Text;
            if (t[ni + 1].Is("AS") && t[ni + 2].Is("TABLE"))
            {
                if (await Scalar(s, $"SELECT 1 FROM standin_modules WHERE name = {Translator.Lit(name)}") is not DBNull)
                    throw new TdsException(219, $"The type '{name}' already exists, or you do not have permission to create it.");
                await SaveModule(s, name, "TT", null, null, Original(t, "CREATE"));
                return;
            }
            if (t[ni + 1].Is("FROM"))
            {
                var pgType = Translator.MapType(t, ni + 2, Translator.TypeEnd(t, ni + 2, t.Count), true, out _);
                await Exec(s, $"CREATE DOMAIN {Translator.QuoteIdent(name)} AS {pgType}");
                await SaveModule(s, name, "T", null, null, Original(t, "CREATE"));
                return;
            }
            throw new TdsException(102, $"Incorrect syntax near '{t[ni + 1].Text}'.", 15);
        }

        /// <summary>Column list of a table type (CREATE TYPE ... AS TABLE) in PostgreSQL terms and the names it declares, or null.</summary>
        async Task<(string cols, List<string> names)> TableTypeColumns(Session s, string type)
        {
            var name = type.Contains('.') ? type.Split('.').Last() : type;
            if (BuiltinTypes.Contains(name.Split('(')[0].Trim())) return (null, null);
            var def = await Scalar(s, $"SELECT definition FROM standin_modules WHERE type = 'TT' AND name = {Translator.Lit(name)}") as string;
            if (def == null) return (null, null);
            var t = Translator.Clean(Lexer.Lex(def));
            int open = t.FindIndex(x => x.Is("("));
            int close = MatchParen(t, open);
            var names = new List<string>();
            return (TranslateColumnDefs(s, t, open + 1, close, new Frame(s), null, null, null, names), names);
        }

        static readonly HashSet<string> BuiltinTypes = new(StringComparer.OrdinalIgnoreCase)
        {
            "int", "integer", "bigint", "smallint", "tinyint", "bit", "decimal", "numeric", "money", "smallmoney", "float", "real", "datetime", "datetime2",
            "smalldatetime", "date", "time", "datetimeoffset", "nvarchar", "varchar", "nchar", "char", "ntext", "text", "sysname", "uniqueidentifier",
            "varbinary", "binary", "image", "xml", "sql_variant", "rowversion", "timestamp"
        };

        async Task DropDatabase(Session s, List<Token> t)
        {
            int i = 2;
            bool ifExists = false;
            if (t[i].Is("IF")) { ifExists = true; i += 2; }
            var name = t[i].Text;
            var pg = PgName(name);
            if (!await DatabaseExists(pg)) { if (ifExists) return; throw new TdsException(3701, $"Cannot drop the database '{name}', because it does not exist or you do not have permission.", 11); }
            if (PgName(s.Database) == pg) throw new TdsException(3702, $"Cannot drop database \"{name}\" because it is currently in use.");
            // Other sessions on the database are terminated before it is dropped, while SQL Server
            // refuses with 3702 as long as any session uses it.
            await Exec(s, $"SELECT pg_terminate_backend(pid) FROM pg_stat_activity WHERE datname = {Translator.Lit(pg)} AND pid <> pg_backend_pid()");
            using var c = new Npgsql.NpgsqlConnection(new Npgsql.NpgsqlConnectionStringBuilder(_pgBase) { Database = "postgres" }.ConnectionString);
            await c.OpenAsync();
            using var cmd = new Npgsql.NpgsqlCommand($"DROP DATABASE {Translator.QuoteIdent(pg)} WITH (FORCE)", c);
            await cmd.ExecuteNonQueryAsync();
        }

        async Task Drop(Session s, Frame f, List<Token> t, CancellationToken ct)
        {
            string what = t[1].Up;
            int i = 2;
            bool ifExists = false;
            if (t[i].Is("IF") && t[i + 1].Is("EXISTS")) { ifExists = true; i += 2; }
            var names = new List<(string name, string table)>();
            foreach (var part in SplitCommas(t.GetRange(i, t.Count - i)))
            {
                // DROP INDEX ix ON t  /  DROP INDEX t.ix
                int on = part.FindIndex(x => x.Is("ON"));
                if (on > 0) names.Add((part[on - 1].Text, part[^1].Text));
                else if (what == "INDEX" && part.Count >= 3 && part[^2].Is(".")) names.Add((part[^1].Text, part[^3].Text));
                else names.Add((part[^1].Text, null));
            }
            foreach (var (name, table) in names)
            {
                var q = Translator.QuoteIdent(name);
                switch (what)
                {
                    case "TABLE":
                        {
                            bool exists = !(await Scalar(s, $"SELECT to_regclass({Translator.Lit(q)})::text") is DBNull);
                            if (!exists) { if (ifExists) break; throw new TdsException(3701, $"Cannot drop the table '{name}', because it does not exist or you do not have permission.", 11); }
                            // Views reading the table are dropped with it and come back only if
                            // RestoreViews can make them again; SQL Server leaves such views in
                            // place, failing only when they are used.
                            bool dropped = await DropDependentViews(s, q);
                            await Exec(s, $"DROP TABLE {q}", ct);
                            await Exec(s, $"DELETE FROM standin_defaults WHERE tbl = {Translator.Lit(name.ToLowerInvariant())}; DELETE FROM standin_modules WHERE type = 'TR' AND lower(parent) = {Translator.Lit(name.ToLowerInvariant())}");
                            ClearCaches();
                            if (dropped) await RestoreViews(s);
                            break;
                        }
                    case "VIEW":
                        {
                            bool exists = !(await Scalar(s, $"SELECT to_regclass({Translator.Lit(q)})::text") is DBNull);
                            if (!exists) { if (ifExists) break; throw new TdsException(3701, $"Cannot drop the view '{name}', because it does not exist or you do not have permission.", 11); }
                            // CASCADE also drops views built on this one, while SQL Server leaves
                            // them defined; their saved definitions stay in standin_modules for
                            // RestoreViews.
                            await Exec(s, $"DROP VIEW {q} CASCADE; DELETE FROM standin_modules WHERE name = {Translator.Lit(name)}", ct);
                            break;
                        }
                    case "INDEX":
                        {
                            bool exists = !(await Scalar(s, $"SELECT to_regclass({Translator.Lit(q)})::text") is DBNull);
                            if (!exists) { if (ifExists) break; throw new TdsException(3701, $"Cannot drop the index '{(table != null ? table + "." : "")}{name}', because it does not exist or you do not have permission.", 11); }
                            await Exec(s, $"DROP INDEX {q}", ct);
                            break;
                        }
                    // DROP STATISTICS and DROP SCHEMA do nothing here, while SQL Server removes
                    // the statistics or the schema.
                    case "STATISTICS": case "SCHEMA": break;
                    default:
                        {
                            string type = what is "PROCEDURE" or "PROC" ? "'P'" : what == "TRIGGER" ? "'TR'" : what == "TYPE" ? "'TT','T'" : "'FN','IF','TF'";
                            var n = await Exec(s, $"DELETE FROM standin_modules WHERE name = {Translator.Lit(name)} AND type IN ({type})");
                            if (n == 0 && !ifExists) throw new TdsException(3701, $"Cannot drop the {what.ToLowerInvariant()} '{name}', because it does not exist or you do not have permission.", 11);
                            if (what == "FUNCTION") await Exec(s, $"DROP FUNCTION IF EXISTS {q} CASCADE");
                            if (what == "TYPE") await Exec(s, $"DROP DOMAIN IF EXISTS {q}");
                            ClearCaches();
                            lock (_procCache) _procCache.Clear();
                            break;
                        }
                }
            }
        }
    }
}

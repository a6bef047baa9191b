// SQL Server stand-in: rewrites one T-SQL statement (as tokens) into PostgreSQL text. Compatibility functions and
// operators live in PostgreSQL (Bootstrap.sql); this does the lexical part: names, literals, TOP, CONVERT, hints, DDL forms.
using System.Globalization;
using System.Text;

namespace SqlServerStandIn
{
    /// <summary>What the translator asks of the running batch: variable values, table variables, @@ values.</summary>
    public interface IScope
    {
        bool TryGetVar(string name, out SqlValue v);
        string TableVar(string name);
        string SysVar(string upName);
        long? ScopeIdentity { get; }
    }

    public sealed class Translator
    {
        readonly List<Token> T;
        readonly IScope S;
        readonly StringBuilder O = new StringBuilder();
        public readonly Dictionary<string, string> CaseMap = new Dictionary<string, string>();
        /// <summary>Names given as column aliases: the result column keeps the alias as written, as SQL Server returns it.</summary>
        readonly HashSet<string> Aliased = new HashSet<string>();
        /// <summary>Targets of SELECT @v = ... (in select-list order); the select list is emitted as c0, c1, ...</summary>
        public List<string> AssignTargets;
        public List<string> AssignOps;
        public bool AssignPerRow;   // SELECT @v = @v + expr where expr reads @v too
        /// <summary>For AssignPerRow with one plain item: a SELECT of the column references expr reads, over the statement's
        /// FROM/WHERE/ORDER BY (run once), and SELECT expr with those references as FoldVars, run for each of its rows.</summary>
        public List<Token> FoldRows, FoldStep;
        public List<string> FoldVars;

        Translator(List<Token> t, IScope s) { T = t; S = s; }

        public static string Translate(List<Token> toks, IScope s, out Translator tr)
        {
            tr = new Translator(Clean(toks), s);
            tr.Emit(0, tr.T.Count);
            return tr.O.ToString();
        }

        public static string Translate(List<Token> toks, IScope s) => Translate(toks, s, out _);

        public static string Expr(List<Token> toks, IScope s) => Translate(toks, s);

        // ---------- pre-pass: schema prefixes, hints, COLLATE ----------
        static readonly HashSet<string> Hints = new HashSet<string> { "NOLOCK", "UPDLOCK", "ROWLOCK", "HOLDLOCK", "READPAST", "TABLOCK", "TABLOCKX", "XLOCK", "NOWAIT", "PAGLOCK", "READUNCOMMITTED", "READCOMMITTED", "SERIALIZABLE", "REPEATABLEREAD", "INDEX", "FORCESEEK", "SNAPSHOT" };

        public static List<Token> Clean(List<Token> t)
        {
            var r = new List<Token>(t.Count);
            for (int i = 0; i < t.Count; i++)
            {
                var k = t[i];
                // db..name  /  db.dbo.name  /  dbo.name
                if (k.IsName && i + 2 < t.Count && t[i + 1].Is(".") && t[i + 2].Is(".") && i + 3 < t.Count && t[i + 3].IsName) { i += 2; continue; }
                if (k.IsName && k.Up == "INFORMATION_SCHEMA") { r.Add(new Token(Tk.Ident, "standin_is", k.Line)); continue; }
                if (k.IsName && i + 3 < t.Count && t[i + 1].Is(".") && t[i + 2].IsName && (t[i + 2].Up == "DBO" || t[i + 2].Up == "SYS") && t[i + 3].Is(".") && !(i > 0 && t[i - 1].Is(".")) && k.Up != "DBO" && k.Up != "SYS" && k.Up != "INFORMATION_SCHEMA")
                {
                    if (t[i + 2].Up == "DBO") { i += 3; continue; }
                    i += 1; continue;
                }
                if (k.IsName && k.Up == "DBO" && i + 1 < t.Count && t[i + 1].Is(".") && !(i > 0 && t[i - 1].Is("."))) { i++; if (i + 1 < t.Count && t[i + 1].Is(".")) i++; continue; }
                if (k.Is("."))
                {
                    if (r.Count > 0 && r[^1].Is(".")) continue; // collapse db..name
                }
                // WITH (NOLOCK, ...) and bare (NOLOCK)
                if ((k.Is("WITH") && i + 2 < t.Count && t[i + 1].Is("(") && t[i + 2].Kind == Tk.Word && Hints.Contains(t[i + 2].Up))
                    || (k.Is("(") && i + 2 < t.Count && t[i + 1].Kind == Tk.Word && Hints.Contains(t[i + 1].Up) && t[i + 1].Up != "INDEX" && (t[i + 2].Is(")") || t[i + 2].Is(",")) && r.Count > 0 && r[^1].IsName))
                {
                    // Table hints are removed with their parentheses, so this stub takes no locks
                    // or isolation change from them, unlike SQL Server, where NOLOCK reads
                    // uncommitted rows and UPDLOCK or HOLDLOCK hold locks for the transaction.
                    int j = k.Is("WITH") ? i + 1 : i, d = 0;
                    for (; j < t.Count; j++) { if (t[j].Is("(")) d++; else if (t[j].Is(")")) { d--; if (d == 0) break; } }
                    i = j; continue;
                }
                // The COLLATE clause and its collation name are dropped, so this stub compares
                // with the column's usual rules, unlike SQL Server, which applies the named
                // collation (for example a case-sensitive one) to that comparison.
                if (k.Is("COLLATE") && i + 1 < t.Count) { i++; continue; }
                if (k.Is(".") && r.Count > 0 && r[^1].Is(")") && i + 2 < t.Count && t[i + 1].IsName && t[i + 1].Up == "VALUE" && t[i + 2].Is("("))
                {
                    // The whole .value('path', 'type') call is dropped, leaving the xml expression
                    // before it, whereas SQL Server evaluates the XQuery path and returns a scalar
                    // of the named type.
                    int d = 0, j = i + 2;
                    for (; j < t.Count; j++) { if (t[j].Is("(")) d++; else if (t[j].Is(")")) { d--; if (d == 0) break; } }
                    i = j; continue;
                }
                // query hints: OPTION (RECOMPILE), OPTION (MAXRECURSION n), ...
                if (k.Is("OPTION") && i + 1 < t.Count && t[i + 1].Is("("))
                {
                    // OPTION (...) is dropped whole, so OPTION (MAXRECURSION n) sets no limit
                    // here, unlike SQL Server, which stops a recursive CTE with an error past n
                    // levels (100 by default).
                    int d = 0, j = i + 1;
                    for (; j < t.Count; j++) { if (t[j].Is("(")) d++; else if (t[j].Is(")")) { d--; if (d == 0) break; } }
                    i = j; continue;
                }
                r.Add(k);
            }
            return r;
        }

        // ---------- emission ----------
        void W(string s)
        {
            if (O.Length > 0 && s.Length > 0)
            {
                char last = O[O.Length - 1];
                if (!(last == '(' || last == '.' || s[0] == ')' || s[0] == ',' || s[0] == '.'))
                    O.Append(' ');
            }
            O.Append(s);
        }

        static string Q(string name) => "\"" + name.ToLowerInvariant().Replace("\"", "\"\"") + "\"";
        public static string QuoteIdent(string name) => Q(name);

        void Ident(Token t)
        {
            var lc = t.Text.ToLowerInvariant();
            if (!Aliased.Contains(lc) && (!CaseMap.ContainsKey(lc) || CaseMap[lc] == lc)) CaseMap[lc] = t.Text;
            W(Q(t.Text));
        }

        public static string Lit(string s) => "'" + s.Replace("'", "''") + "'";

        public static string Literal(SqlValue v)
        {
            if (v != null && v.Type == "__raw") return (string)v.Value;
            if (v == null || v.IsNull)
                // a typed NULL keeps arithmetic on NULL variables resolvable (NULL * NULL / 100)
                return v?.Type?.Split('(')[0].Trim() switch
                {
                    "int" or "smallint" or "tinyint" => "NULL::int",
                    "bigint" => "NULL::bigint",
                    "decimal" or "numeric" or "money" or "smallmoney" => "NULL::numeric",
                    "float" or "real" => "NULL::float8",
                    "datetime" or "datetime2" or "smalldatetime" => "NULL::timestamp",
                    "date" => "NULL::date",
                    _ => "NULL"
                };
            object o = v.Value;
            switch (o)
            {
                case bool b: return b ? "true" : "false";
                case byte or short or int or long: { var s = Convert.ToInt64(o).ToString(CultureInfo.InvariantCulture); return s.StartsWith("-") ? "(" + s + ")" : s; }
                case decimal d: { var s = d.ToString(CultureInfo.InvariantCulture); if (!s.Contains('.')) s += ".0"; return d < 0 ? "(" + s + ")" : s; }
                case double db: return "(" + db.ToString("R", CultureInfo.InvariantCulture) + "::float8)";
                case float f: return "(" + f.ToString("R", CultureInfo.InvariantCulture) + "::float4)";
                case DateTime dt:
                    return v.Type == "date" ? "'" + dt.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture) + "'::date"
                        : "'" + dt.ToString("yyyy-MM-dd HH:mm:ss.FFFFFFF", CultureInfo.InvariantCulture).TrimEnd('.') + "'::timestamp";
                case TimeSpan ts: return "'" + ts.ToString("c", CultureInfo.InvariantCulture) + "'::time";
                case Guid g: return "'" + g + "'::uuid";
                case byte[] bytes: return "'\\x" + Convert.ToHexString(bytes) + "'::bytea";
                case TableValue: throw new TdsException(137, "A table-valued parameter can't be used as a scalar.");
                default: return Lit(TdsWriter.ToText(o));
            }
        }

        int Match(int i)
        {
            int d = 0;
            for (int j = i; j < T.Count; j++)
            {
                if (T[j].Is("(")) d++;
                else if (T[j].Is(")")) { d--; if (d == 0) return j; }
            }
            throw new TdsException(102, "Incorrect syntax near '('.", 15);
        }

        /// <summary>Index of the next depth-0 token in [from,to) that is one of the words, or -1.</summary>
        int FindTop(int from, int to, params string[] words)
        {
            int d = 0, cs = 0;
            for (int j = from; j < to; j++)
            {
                var t = T[j];
                if (t.Is("(")) d++;
                else if (t.Is(")")) { if (d == 0) return -1; d--; }
                else if (d == 0 && t.Is("CASE")) cs++;
                else if (d == 0 && t.Is("END") && cs > 0) cs--;
                else if (d == 0 && cs == 0 && (t.Kind == Tk.Word || t.Kind == Tk.Op) && words.Contains(t.Up)) return j;
            }
            return -1;
        }

        List<(int s, int e)> SplitTop(int from, int to)
        {
            var r = new List<(int, int)>();
            int d = 0, st = from;
            for (int j = from; j < to; j++)
            {
                if (T[j].Is("(")) d++;
                else if (T[j].Is(")")) d--;
                else if (d == 0 && T[j].Is(",")) { r.Add((st, j)); st = j + 1; }
            }
            if (st < to) r.Add((st, to));
            return r;
        }

        void Emit(int from, int to)
        {
            int i = from;
            while (i < to) i = EmitOne(i, to);
        }

        static readonly HashSet<string> DateParts = new HashSet<string> { "DATEADD", "DATEDIFF", "DATEPART", "DATENAME", "DATEDIFF_BIG", "DATETRUNC" };

        /// <summary>
        /// USER_NAME maps to the same function as SUSER_SNAME here, whereas SQL Server returns the
        /// database user name for USER_NAME and the login name for SUSER_SNAME. SYSDATETIMEOFFSET
        /// maps to the same function as GETDATE, while SQL Server returns a datetimeoffset that
        /// carries the offset.
        /// </summary>
        static readonly Dictionary<string, string> FuncMap = new Dictionary<string, string>
        {
            ["GETDATE"] = "getdate", ["SYSDATETIME"] = "getdate", ["CURRENT_TIMESTAMP"] = "getdate", ["GETUTCDATE"] = "getutcdate", ["SYSUTCDATETIME"] = "getutcdate", ["SYSDATETIMEOFFSET"] = "getdate",
            ["NEWID"] = "gen_random_uuid", ["COUNT_BIG"] = "count", ["CEILING"] = "ceiling", ["LEN"] = "len", ["ISNULL"] = "isnull",
            ["SUSER_SNAME"] = "suser_sname", ["SUSER_NAME"] = "suser_sname", ["USER_NAME"] = "suser_sname", ["HOST_NAME"] = "host_name", ["APP_NAME"] = "app_name",
            ["STDEV"] = "stddev_samp", ["STDEVP"] = "stddev_pop", ["VAR"] = "var_samp", ["VARP"] = "var_pop",
        };

        int EmitOne(int i, int to)
        {
            var t = T[i];
            switch (t.Kind)
            {
                case Tk.Str: W(Lit(t.Text)); return i + 1;
                case Tk.Num: W(t.Text.EndsWith(".") ? t.Text + "0" : t.Text); return i + 1;
                case Tk.Bin: W("'\\x" + t.Text + "'::bytea"); return i + 1;
                case Tk.Var: return EmitVar(i);
                case Tk.Ident:
                    if (i + 1 < to && T[i + 1].Is("(") && !(i > 0 && (T[i - 1].Is("INTO") || T[i - 1].Is("TABLE") || T[i - 1].Is("REFERENCES") || T[i - 1].Is("ON") || T[i - 1].Is("VIEW") || T[i - 1].Is("INDEX"))))
                    { W(Q(t.Text)); return i + 1; }
                    Ident(t); return i + 1;
                case Tk.Op:
                    if (t.Text == "=" && i + 1 < to && T[i + 1].Is("*")) { W("="); return i + 1; }
                    W(t.Text == "!<" ? ">=" : t.Text == "!>" ? "<=" : t.Text); return i + 1;
            }
            // words
            string u = t.Up;
            bool call = i + 1 < to && T[i + 1].Is("(");
            if (u == "SELECT") return EmitSelect(i, to);
            if (call)
            {
                if (u == "CAST" || u == "TRY_CAST") return EmitCast(i);
                if (u == "CONVERT" || u == "TRY_CONVERT") return EmitConvert(i);
                if (u == "IIF") { int e = Match(i + 1); var parts = SplitTop(i + 2, e); if (parts.Count == 3) { W("CASE WHEN"); Emit(parts[0].s, parts[0].e); W("THEN"); Emit(parts[1].s, parts[1].e); W("ELSE"); Emit(parts[2].s, parts[2].e); W("END"); return e + 1; } }
                if (u == "SCOPE_IDENTITY") { int e = Match(i + 1); W(S?.ScopeIdentity?.ToString(CultureInfo.InvariantCulture) ?? "NULL::numeric"); return e + 1; }
                if (DateParts.Contains(u) && i + 2 < to && (T[i + 2].IsName || T[i + 2].Kind == Tk.Str))
                {
                    int e = Match(i + 1);
                    var args = SplitTop(i + 2, e);
                    if (args.Count == 3)
                    {
                        // the integer 0 stands for 1900-01-01 (DATEADD(day, DATEDIFF(day, 0, @d), 0))
                        string Arg(int k) => args[k].e - args[k].s == 1 && T[args[k].s].Kind == Tk.Num && !(u == "DATEADD" && k == 1)
                            ? "standin_day(" + T[args[k].s].Text + ")" : Sub(args[k].s, args[k].e);
                        W(u.ToLowerInvariant() + "(" + Lit(T[i + 2].Text.ToLowerInvariant()) + ", " + Arg(1) + ", " + Arg(2) + ")");
                        return e + 1;
                    }
                    W(u.ToLowerInvariant() + "(" + Lit(T[i + 2].Text.ToLowerInvariant())); return i + 3;
                }
                if (u.StartsWith("ERROR_") || u is "XACT_STATE" or "TRIGGER_NESTLEVEL" or "CONTEXT_INFO")
                { int e = Match(i + 1); W(S?.SysVar(u + "()") ?? "NULL"); return e + 1; }
                if (u is "NCHAR" or "CHAR") { W("standin_chr"); return i + 1; }
                if (u == "COUNT")
                {
                    // COUNT is int in SQL Server (COUNT_BIG is the bigint one)
                    int e = Match(i + 1), end = e + 1;
                    if (end < to && T[end].Is("OVER") && end + 1 < to && T[end + 1].Is("(")) end = Match(end + 1) + 1;
                    W("CAST(count(" + Sub(i + 2, e) + ")" + (end > e + 1 ? " " + Sub(e + 1, end) : "") + " AS int)");
                    return end;
                }
                if (u == "OBJECT_ID" && Enumerable.Range(i + 2, Match(i + 1) - i - 2).All(k => T[k].Kind is Tk.Str or Tk.Var or Tk.Num || T[k].Is(",")))
                {
                    // a lookup by constants runs once for the statement, not once for each row of a catalog join
                    int e = Match(i + 1); W("(SELECT object_id(" + Sub(i + 2, e) + "))"); return e + 1;
                }
                if (u == "UPDATE" && i + 3 < to && T[i + 2].IsName && T[i + 3].Is(")")) { W(S?.SysVar("UPDATE(" + T[i + 2].Text.ToUpperInvariant() + ")") ?? "true"); return i + 4; }
                if (FuncMap.TryGetValue(u, out var fn)) { W(fn); return i + 1; }
                if (!(u == "CROSS" || u == "OUTER")) { W(IsKnownWord(u) ? u.ToLowerInvariant() : Q(t.Text)); return i + 1; }
            }
            if (u == "CURRENT_TIMESTAMP") { W("getdate()"); return i + 1; }
            if (u == "LIKE" && i + 1 < to && T[i + 1].Kind == Tk.Str && T[i + 1].Text.Contains('['))
            {
                // T-SQL LIKE has [..] character classes: SIMILAR TO has them too (other regex signs are escaped)
                var sb = new StringBuilder();
                foreach (var ch in T[i + 1].Text) { if ("|*+?{}()\\".IndexOf(ch) >= 0) sb.Append('\\'); sb.Append(ch); }
                W("SIMILAR TO " + Lit(sb.ToString()));
                return i + 2;
            }
            if (u == "TOP") return SkipTop(i);
            if ((u == "CROSS" || u == "OUTER") && i + 1 < to && T[i + 1].Is("APPLY"))
            {
                if (u == "CROSS") { W("CROSS JOIN LATERAL"); return i + 2; }
                // OUTER APPLY x alias  ->  LEFT JOIN LATERAL x alias ON true
                W("LEFT JOIN LATERAL");
                int j = i + 2, end;
                if (T[j].Is("(")) end = Match(j) + 1;
                else { end = j + 1; while (end < to && T[end].Is(".")) end += 2; if (end < to && T[end].Is("(")) end = Match(end) + 1; }
                if (end < to && T[end].Is("AS")) end++;
                if (end < to && T[end].IsName && !IsClauseWord(T[end].Up)) end++;
                if (end < to && T[end].Is("(")) end = Match(end) + 1;
                Emit(j, end);
                W("ON true");
                return end;
            }
            if (t.Kind == Tk.Word && !IsKnownWord(u)) { Ident(t); return i + 1; }
            W(u);
            return i + 1;
        }

        static readonly HashSet<string> Aggregates = new HashSet<string> { "COUNT", "COUNT_BIG", "SUM", "MIN", "MAX", "AVG", "STRING_AGG", "STDEV", "STDEVP", "VAR", "VARP" };

        /// <summary>Splits SELECT @v = @v + expr FROM ... into the rows' column references (one query) and expr over them
        /// (a cheap query per row). Left unplanned where expr holds a subquery, a window or an aggregate, or the rows group.</summary>
        void PlanFold(int s, int e, int tailFrom, int tailTo)
        {
            if (Enumerable.Range(s, e - s).Any(k => T[k].Is("SELECT") || T[k].Is("OVER") || (T[k].Kind == Tk.Word && Aggregates.Contains(T[k].Up) && k + 1 < e && T[k + 1].Is("("))))
                return;
            if (Enumerable.Range(tailFrom, tailTo - tailFrom).Any(k => T[k].Is("GROUP") || T[k].Is("HAVING"))) return;
            var rows = new List<Token> { new Token(Tk.Word, "SELECT", 0) };
            var step = new List<Token> { new Token(Tk.Word, "SELECT", 0) };
            var vars = new List<string>();
            for (int k = s; k < e; k++)
            {
                var t = T[k];
                bool call = k + 1 < e && T[k + 1].Is("(");
                if (!t.IsName || call || (t.Kind == Tk.Word && IsKnownWord(t.Up)) || (k > s && T[k - 1].Is(".")) || (k > s && T[k - 1].Is("AS"))) { step.Add(t); continue; }
                int end = k + 1;
                while (end + 1 < e && T[end].Is(".") && T[end + 1].IsName) end += 2;
                if (vars.Count > 0) rows.Add(new Token(Tk.Op, ",", 0));
                rows.AddRange(T.GetRange(k, end - k));
                vars.Add("@standin_fold" + vars.Count);
                step.Add(new Token(Tk.Var, vars[^1], 0));
                k = end - 1;
            }
            if (vars.Count == 0) rows.Add(new Token(Tk.Num, "1", 0));
            rows.AddRange(T.GetRange(tailFrom, tailTo - tailFrom));
            (FoldRows, FoldStep, FoldVars) = (rows, step, vars);
        }

        static bool IsClauseWord(string u) => u is "WHERE" or "GROUP" or "ORDER" or "HAVING" or "ON" or "JOIN" or "INNER" or "LEFT" or "RIGHT" or "FULL" or "CROSS" or "OUTER" or "UNION" or "EXCEPT" or "INTERSECT" or "OPTION" or "FOR" or "INTO" or "FROM" or "SET" or "WHEN" or "THEN" or "ELSE" or "END" or "OUTPUT" or "VALUES" or "AND" or "OR" or "PIVOT" or "UNPIVOT" or "WITH";

        int EmitVar(int i)
        {
            var t = T[i];
            if (t.Text.StartsWith("@@")) { W(S?.SysVar(t.Up) ?? "NULL"); return i + 1; }
            var tv = S?.TableVar(t.Text);
            if (tv != null) { W(tv); return i + 1; }
            if (S != null && S.TryGetVar(t.Text, out var v))
            {
                // SQL Server compares strings ignoring trailing blanks: a value an nchar(n) column padded, sent back as a
                // parameter, still finds its row (an assignment, SET x = @p, keeps them)
                if (v.Value is string padded && padded.EndsWith(' ') && i > 0 && T[i - 1].Text is "=" or "<>" or "!=" &&
                    T.Take(i).LastOrDefault(k => k.Kind == Tk.Word && k.Up is "SET" or "WHERE" or "ON" or "HAVING" or "WHEN" or "AND" or "OR" or "IF" or "WHILE")?.Up != "SET")
                    v = new SqlValue(v.Type, padded.TrimEnd(' '));
                W(Literal(v)); return i + 1;
            }
            throw new TdsException(137, $"Must declare the scalar variable \"{t.Text}\".", 15, 2);
        }

        int SkipTop(int i)
        {
            // the value was taken by EmitSelect; TOP elsewhere (DELETE TOP / UPDATE TOP) is dropped with its value
            int j = i + 1;
            // SQL Server changes at most n rows for DELETE TOP (n) or UPDATE TOP (n); in this stub
            // every row the statement matches is changed.
            if (T[j].Is("(")) j = Match(j) + 1; else j++;
            if (j < T.Count && T[j].Is("PERCENT")) j++;
            if (j < T.Count && T[j].Is("WITH") && j + 1 < T.Count && T[j + 1].Is("TIES")) j += 2;
            return j;
        }

        static readonly HashSet<string> SelectEnd = new HashSet<string> { "FROM", "INTO", "WHERE", "GROUP", "HAVING", "ORDER", "UNION", "EXCEPT", "INTERSECT", "OPTION", "FOR" };

        int EmitSelect(int i, int to)
        {
            // scope of this SELECT: up to the closing paren of its level or the end
            int scopeEnd = to, d = 0;
            for (int j = i + 1; j < to; j++)
            {
                if (T[j].Is("(")) d++;
                else if (T[j].Is(")")) { if (d == 0) { scopeEnd = j; break; } d--; }
                else if (d == 0 && T[j].Is(";")) { scopeEnd = j; break; }
            }
            W("SELECT");
            int p = i + 1;
            if (T[p].Is("ALL")) p++;
            if (T[p].Is("DISTINCT")) { W("DISTINCT"); p++; }
            string limit = null;
            if (T[p].Is("TOP"))
            {
                int j = p + 1;
                if (T[j].Is("(")) { int e = Match(j); limit = "(" + Sub(j + 1, e) + ")"; j = e + 1; }
                else { limit = T[j].Kind == Tk.Var ? Sub(j, j + 1) : T[j].Text; j++; }
                // In this stub TOP n PERCENT returns every row, unlike SQL Server, which returns
                // that share of them. WITH TIES is skipped, so only n rows come back, while SQL
                // Server also returns the rows that tie with the last one on the ORDER BY.
                if (j < T.Count && T[j].Is("PERCENT")) { limit = null; j++; }
                if (j < T.Count && T[j].Is("WITH") && j + 1 < T.Count && T[j + 1].Is("TIES")) j += 2;
                p = j;
            }
            // select list
            int listEnd = scopeEnd;
            { int d2 = 0, cs = 0; for (int j = p; j < scopeEnd; j++) { var t = T[j]; if (t.Is("(")) d2++; else if (t.Is(")")) d2--; else if (d2 == 0 && t.Is("CASE")) cs++; else if (d2 == 0 && t.Is("END") && cs > 0) cs--; else if (d2 == 0 && cs == 0 && t.Kind == Tk.Word && SelectEnd.Contains(t.Up)) { listEnd = j; break; } } }
            int forXml = FindTop(p, scopeEnd, "FOR");
            if (forXml >= 0 && forXml + 1 < scopeEnd && T[forXml + 1].Is("XML")) return EmitForXml(p, listEnd, forXml, scopeEnd);
            var items = SplitTop(p, listEnd);
            bool assign = AssignTargets == null && items.Count > 0 && T[items[0].s].Kind == Tk.Var && !T[items[0].s].Text.StartsWith("@@") && items[0].e > items[0].s + 1 && T[items[0].s + 1].Kind == Tk.Op && T[items[0].s + 1].Text is "=" or "+=" or "-=" && S?.TableVar(T[items[0].s].Text) == null;
            if (assign) { AssignTargets = new List<string>(); AssignOps = new List<string>(); }
            for (int k = 0; k < items.Count; k++)
            {
                var (s, e) = items[k];
                if (k > 0) W(",");
                if (assign && T[s].Kind == Tk.Var && s + 1 < e && T[s + 1].Kind == Tk.Op)
                {
                    // SELECT @v = @v + expr FROM ... adds up over the rows, like @v += expr
                    if (T[s + 1].Text == "=" && s + 3 < e && T[s + 2].Kind == Tk.Var && string.Equals(T[s + 2].Text, T[s].Text, StringComparison.OrdinalIgnoreCase) && T[s + 3].Is("+"))
                    {
                        AssignTargets.Add(T[s].Text); AssignOps.Add("+="); Emit(s + 4, e); W("AS c" + (AssignTargets.Count - 1));
                        AssignPerRow |= Enumerable.Range(s + 4, e - s - 4).Any(x => T[x].Kind == Tk.Var && string.Equals(T[x].Text, T[s].Text, StringComparison.OrdinalIgnoreCase));
                        if (AssignPerRow && items.Count == 1 && s == i + 1) PlanFold(s + 4, e, listEnd, scopeEnd);
                        continue;
                    }
                    AssignTargets.Add(T[s].Text); AssignOps.Add(T[s + 1].Text);
                    Emit(s + 2, e); W("AS c" + (AssignTargets.Count - 1)); continue;
                }
                // alias = expr
                if ((T[s].IsName || T[s].Kind == Tk.Str) && s + 2 < e && T[s + 1].Is("=") && !(s + 2 < e && T[s + 2].Is("=")))
                {
                    Emit(s + 2, e); W("AS"); Alias(T[s]); continue;
                }
                // expr AS alias  /  expr alias
                if (e - s >= 2 && (T[e - 1].IsName || T[e - 1].Kind == Tk.Str) && (T[e - 2].Is("AS") || (T[e - 1].Kind != Tk.Str && !T[e - 2].Is(".") && !IsKnownWord(T[e - 1].Up) && EndsExpr(T[e - 2]))))
                {
                    Emit(s, T[e - 2].Is("AS") ? e - 2 : e - 1); W("AS"); Alias(T[e - 1]); continue;
                }
                Emit(s, e);
                // an expression without an alias has no column name in SQL Server (PostgreSQL would name it after a function)
                if (!IsColumnRef(s, e)) W("AS \"?column?\"");
            }
            // INTO #t / INTO @t / INTO t
            int q = listEnd;
            if (q < scopeEnd && T[q].Is("INTO"))
            {
                var n = T[q + 1];
                W("INTO");
                if (n.Kind == Tk.Ident && n.Text.StartsWith("#")) { W("TEMP"); W(Q(n.Text)); }
                else if (n.Kind == Tk.Var) W(S?.TableVar(n.Text) ?? Q(n.Text));
                else Ident(n);
                q += 2;
            }
            Emit(q, scopeEnd);
            if (limit != null) W("LIMIT " + limit);
            return scopeEnd;
        }

        /// <summary>SELECT a + b FROM ... [ORDER BY ...] FOR XML PATH('') joins the values into one string.</summary>
        int EmitForXml(int p, int listEnd, int forXml, int scopeEnd)
        {
            var items = SplitTop(p, listEnd);
            int orderAt = FindTop(listEnd, forXml, "ORDER");
            var parts = items.Select(it =>
            {
                int e = it.e;
                if (e - it.s >= 2 && T[e - 2].Is("AS")) e -= 2;
                return "COALESCE(CAST((" + Sub(it.s, e) + ") AS text), '')";
            });
            // Values are joined as raw text, unlike SQL Server's FOR XML PATH(''), which escapes
            // characters such as & and < as XML entities (without TYPE). The PATH argument and any
            // column aliases are ignored here, whereas SQL Server wraps aliased columns in
            // elements of that name.
            W("string_agg(" + string.Join(" || ", parts) + ", ''" + (orderAt >= 0 ? " ORDER BY " + Sub(orderAt + 2, forXml) : "") + ")");
            Emit(listEnd, orderAt >= 0 ? orderAt : forXml);
            return scopeEnd;
        }

        bool IsColumnRef(int s, int e)
        {
            for (int j = s; j < e; j++)
            {
                bool name = T[j].IsName || T[j].Is("*") || (T[j].Kind == Tk.Var && S?.TableVar(T[j].Text) != null);
                if ((j - s) % 2 == 0 ? !name : !T[j].Is(".")) return false;
            }
            return (e - s) % 2 == 1 && !(T[e - 1].Kind == Tk.Word && IsKnownWord(T[e - 1].Up) && !T[e - 1].Is("*"));
        }

        static bool EndsExpr(Token t) => t.Kind is Tk.Ident or Tk.Str or Tk.Num or Tk.Var || t.Is(")") || (t.Kind == Tk.Word && !IsKnownWord(t.Up)) || t.Is("END") || t.Is("NULL");

        void Alias(Token t)
        {
            var lc = t.Text.ToLowerInvariant();
            CaseMap[lc] = t.Text;
            Aliased.Add(lc);
            W(Q(t.Text));
        }

        string Sub(int s, int e)
        {
            var tr = new Translator(T, S);
            tr.Emit(s, e);
            foreach (var kv in tr.CaseMap)
                if (CaseMap.TryAdd(kv.Key, kv.Value) && tr.Aliased.Contains(kv.Key)) Aliased.Add(kv.Key);
            return tr.O.ToString();
        }

        int EmitCast(int i)
        {
            int e = Match(i + 1);
            int asAt = -1, d = 0;
            for (int j = i + 2; j < e; j++) { if (T[j].Is("(")) d++; else if (T[j].Is(")")) d--; else if (d == 0 && T[j].Is("AS")) asAt = j; }
            if (asAt < 0) throw new TdsException(102, "Incorrect syntax near 'CAST'.", 15);
            var type = MapType(T, asAt + 1, e, false, out _);
            W("CAST(" + Sub(i + 2, asAt) + " AS " + type + ")");
            return e + 1;
        }

        int EmitConvert(int i)
        {
            int e = Match(i + 1);
            var parts = SplitTop(i + 2, e);
            var (ts, te) = parts[0];
            var type = MapType(T, ts, te, false, out var baseType);
            var expr = Sub(parts[1].s, parts[1].e);
            if (parts.Count > 2)
            {
                var style = Sub(parts[2].s, parts[2].e);
                if (baseType is "varchar" or "nvarchar" or "char" or "nchar") W("CAST(tsql_convert_text(" + expr + ", " + style + ") AS " + type + ")");
                else if (baseType is "date" or "datetime" or "datetime2" or "smalldatetime") W("CAST(tsql_convert_date(" + expr + ", " + style + ") AS " + type + ")");
                else W("CAST(" + expr + " AS " + type + ")");
            }
            else if (baseType is "varchar" or "nvarchar" or "char" or "nchar") W("CAST(tsql_convert_text(" + expr + ", 0) AS " + type + ")");
            else W("CAST(" + expr + " AS " + type + ")");
            return e + 1;
        }

        /// <summary>Maps a T-SQL type (tokens from..to) to PostgreSQL; ddl picks citext for character columns (character(n) for char(n)).</summary>
        public static string MapType(List<Token> t, int from, int to, bool ddl, out string baseType)
        {
            int i = from;
            if (i + 1 < to && t[i].IsName && t[i].Up is "DBO" or "SYS" && t[i + 1].Is(".")) i += 2;
            var name = t[i].Text.ToLowerInvariant();
            baseType = name;
            var args = new List<string>();
            if (i + 1 < to && t[i + 1].Is("("))
            {
                for (int j = i + 2; j < to && !t[j].Is(")"); j++) if (!t[j].Is(",")) args.Add(t[j].Text.ToLowerInvariant());
            }
            if (name == "double" && i + 1 < to && t[i + 1].Up == "PRECISION") return "double precision";
            if (name == "character" || name == "national") baseType = name = "nvarchar";
            switch (name)
            {
                case "int": case "integer": return "integer";
                case "bigint": return "bigint";
                case "smallint": return "smallint";
                // Outside DDL, tinyint becomes smallint, so CAST(-1 AS tinyint) yields -1 here,
                // while SQL Server raises an arithmetic overflow for values outside 0 to 255.
                case "tinyint": return ddl ? "tinyint" : "smallint"; // columns: the domain tinyint, so results show them as tinyint
                case "bit": return "boolean";
                case "decimal": case "numeric": case "dec":
                    return args.Count == 0 ? "numeric(18,0)" : args.Count == 1 ? $"numeric({args[0]},0)" : $"numeric({args[0]},{args[1]})";
                case "money": return "numeric(19,4)";
                case "smallmoney": return "numeric(10,4)";
                case "float": return args.Count == 1 && int.TryParse(args[0], out var fp) && fp <= 24 ? "real" : "double precision";
                case "real": return "real";
                // Both types keep whole milliseconds here, unlike SQL Server, where datetime
                // rounds to .000, .003 or .007 seconds and smalldatetime rounds to the minute with
                // seconds always 00.
                case "datetime": case "smalldatetime": return "timestamp(3)";
                // PostgreSQL timestamps stop at microseconds, whereas SQL Server's datetime2
                // defaults to seven fractional digits (100 ns), so the last digit is lost here.
                case "datetime2": return "timestamp(6)";
                // PostgreSQL timestamptz stores the instant and not the offset it was given,
                // unlike SQL Server's datetimeoffset, which keeps the offset and returns it.
                case "datetimeoffset": return "timestamptz";
                case "date": return "date";
                case "time": return "time";
                case "uniqueidentifier": return "uuid";
                case "rowversion": case "timestamp": return ddl ? "bytea DEFAULT standin_rowversion()" : "bytea";
                case "varbinary": case "binary": case "image": return "bytea";
                case "nvarchar": case "varchar": case "nchar": case "char": case "ntext": case "text": case "sysname": case "xml": case "sql_variant":
                    // char(n)/nchar(n) columns are PostgreSQL's character(n): padded, and compared ignoring trailing blanks, as SQL Server compares strings
                    if (ddl) return name is "char" or "nchar" && args.Count == 1 && int.TryParse(args[0], out var fixedLength) ? $"character({fixedLength})" : "citext";
                    // Outside DDL, char(n) and nchar(n) become varchar(n), so CAST('a' AS char(5))
                    // gives 'a' here, unlike SQL Server, which pads it with blanks to five
                    // characters.
                    if (args.Count == 1 && int.TryParse(args[0], out var n)) return $"varchar({n})";
                    // For CAST and CONVERT, SQL Server gives char or nchar with no length 30
                    // characters, and this stub gives varchar(1), which cuts the value to one
                    // character. Only varchar and nvarchar without a length get 30 here, as in SQL
                    // Server.
                    return name is "char" or "nchar" && args.Count == 0 ? "varchar(1)" : name is "varchar" or "nvarchar" && args.Count == 0 ? "varchar(30)" : "text";
                default: return Q(t[i].Text);
            }
        }

        public static int TypeEnd(List<Token> t, int i, int to)
        {
            if (i + 1 < to && t[i].IsName && t[i].Up is "DBO" or "SYS" && t[i + 1].Is(".")) i += 2;
            int j = i + 1;
            if (t[i].Up == "DOUBLE" && j < to && t[j].Up == "PRECISION") j++;
            if (j < to && t[j].Is("("))
            {
                while (j < to && !t[j].Is(")")) j++;
                j++;
            }
            return j;
        }

        static readonly HashSet<string> Known = new HashSet<string>
        {
            "ADD","ALL","ALTER","AND","ANY","AS","ASC","BEGIN","BETWEEN","BY","CASCADE","CASE","CHECK","COLUMN","COMMIT","CONSTRAINT","CREATE","CROSS","CURRENT",
            "DEFAULT","DELETE","DESC","DISTINCT","DROP","ELSE","END","ESCAPE","EXCEPT","EXISTS","FOREIGN","FROM","FULL","GROUP","HAVING","IN","INDEX","INNER",
            "INSERT","INTERSECT","INTO","IS","JOIN","KEY","LEFT","LIKE","NOT","NULL","ON","OR","ORDER","OUTER","OVER","PARTITION","PRIMARY","REFERENCES","RIGHT",
            "ROWS","RANGE","PRECEDING","FOLLOWING","UNBOUNDED","ROW","SELECT","SET","TABLE","THEN","TO","UNION","UNIQUE","UPDATE","VALUES","VIEW","WHEN","WHERE","WITH",
            "NO","ACTION","USING","MATCHED","MERGE","TRUNCATE","IF","TRUE","FALSE","INCLUDE","FIRST","NEXT","ONLY","OFFSET","FETCH",
            "COUNT","SUM","MIN","MAX","AVG","COALESCE","NULLIF","ABS","ROUND","FLOOR","CEILING","POWER","SQRT","UPPER","LOWER","LTRIM","RTRIM","TRIM","REPLACE","SUBSTRING","LEFT","RIGHT",
            "CHARINDEX","PATINDEX","REVERSE","CONCAT","ROW_NUMBER","RANK","DENSE_RANK","NTILE","LAG","LEAD","FIRST_VALUE","LAST_VALUE","STRING_AGG","EXP","LOG","LOG10","SIGN","PI","RAND",
            "YEAR","MONTH","DAY","EOMONTH","DATEFROMPARTS","ISNUMERIC","SPACE","REPLICATE","STUFF","STR","FORMAT","QUOTENAME","OBJECT_ID","OBJECT_NAME","COL_LENGTH","DB_ID","DB_NAME",
            "SERVERPROPERTY","OBJECTPROPERTY","COLUMNPROPERTY","TYPE_ID","SCHEMA_ID","SCHEMA_NAME","CONTEXT_INFO","ERROR_MESSAGE","ERROR_NUMBER","ERROR_SEVERITY","ERROR_STATE","ERROR_LINE","ERROR_PROCEDURE",
            "XACT_STATE","TRIGGER_NESTLEVEL","PARSENAME","DATALENGTH","ASCII","CHAR","NCHAR","UNICODE","SQUARE","ATN2","ATAN","SIN","COS","TAN","DEGREES","RADIANS","TRY_PARSE","PARSE","CHOOSE",
            "GREATEST","LEAST","ISDATE","GETDATE","EXEC","EXECUTE","CURSOR","OPEN","CLOSE","DEALLOCATE","PROCEDURE","PROC","FUNCTION","TRIGGER","RETURNS","RETURN","DECLARE","PRINT",
            "IDENTITY","NOCHECK","ENABLE","DISABLE","TRAN","TRANSACTION","ROLLBACK","SAVE","DATABASE","USE","GO","OUTPUT","INSERTED","DELETED","PIVOT","UNPIVOT","APPLY","TIES","PERCENT",
            "CLUSTERED","NONCLUSTERED","WHILE","BREAK","CONTINUE","TRY","CATCH","THROW","RAISERROR","WITHIN","LAST","SOME","COLLATE","AT","ZONE",
            "CAST","CONVERT","BIT","INT","BIGINT","SMALLINT","TINYINT","DECIMAL","NUMERIC","FLOAT","REAL","MONEY","DATETIME","DATETIME2","DATE","TIME","NVARCHAR","VARCHAR","NCHAR","CHAR","TEXT","NTEXT",
            "UNIQUEIDENTIFIER","VARBINARY","BINARY","IMAGE","INTEGER","TIMESTAMP","SYSNAME","MAX","STDEV","VAR","LEN","ISNULL","NEWID","IIF","SCOPE_IDENTITY",
            "GEN_RANDOM_UUID","GETUTCDATE","SYSDATETIME","SUSER_SNAME","HOST_NAME","APP_NAME","COUNT_BIG","DATEADD","DATEDIFF","DATEPART","DATENAME","TSQL_CONVERT_TEXT","TSQL_CONVERT_DATE",
            "RECURSIVE","NATURAL","SESSION_USER","SYSTEM_USER","CURRENT_USER","USER","ANY","GROUPING","CUBE","ROLLUP","SETS",
        };

        public static bool IsKnownWord(string up) => Known.Contains(up);
    }
}

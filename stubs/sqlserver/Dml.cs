// SQL Server stand-in: INSERT / UPDATE / DELETE / MERGE: T-SQL forms (UPDATE ... FROM, DELETE t FROM, OUTPUT) in
// PostgreSQL terms, exact row counts, SCOPE_IDENTITY, and AFTER triggers with inserted / deleted.
using System.Text;

namespace SqlServerStandIn
{
    public sealed partial class Interpreter
    {
        async Task RunDml(Session s, Frame f, List<Token> t0, CancellationToken ct)
        {
            var t = Translator.Clean(t0);
            int b = 0;
            string prefix = "";
            if (t[0].Is("WITH")) t = CteTarget(t);
            if (t[0].Is("WITH"))
            {
                b = FindCteBody(t);
                var cte = t.GetRange(0, b);
                prefix = Translator.Translate(cte, f) + " ";
            }
            string kind = t[b].Up;
            int cmd = kind == "INSERT" ? CmdInsert : kind == "UPDATE" ? CmdUpdate : kind == "DELETE" ? CmdDelete : 0x117;
            var body = t.GetRange(b, t.Count - b);
            HashSet<string> setCols = null; // columns an UPDATE sets, for UPDATE(col) in its triggers
            var (sql, target, output, outputInto, identity) = kind switch
            {
                "INSERT" => await RewriteInsert(s, f, body),
                "UPDATE" => RewriteUpdate(f, body, setCols = new HashSet<string>(StringComparer.OrdinalIgnoreCase)),
                "DELETE" => RewriteDelete(f, body),
                _ => RewriteMerge(f, body),
            };
            sql = prefix + sql;

            // triggers on the target
            string action = kind == "INSERT" ? "INSERT" : kind == "UPDATE" ? "UPDATE" : kind == "DELETE" ? "DELETE" : "MERGE";
            var triggers = target == null ? null : await TriggersFor(s, target, action);
            string ins = null, del = null;
            if (triggers != null && triggers.Count > 0)
            {
                int n = ++s.TempCounter;
                ins = $"standin_ins_{n}"; del = $"standin_del_{n}";
                await Exec(s, $"CREATE TEMP TABLE \"{ins}\" (LIKE {target}); CREATE TEMP TABLE \"{del}\" (LIKE {target}); SELECT set_config('standin.ins', '{ins}', false), set_config('standin.del', '{del}', false), set_config('standin.tbl', {Translator.Lit(target.Trim('"'))}, false)", ct);
            }
            PgResult r;
            try { r = await Query(s, sql, ct); }
            finally { if (ins != null) await Exec(s, "SELECT set_config('standin.ins', '', false), set_config('standin.del', '', false)"); }
            long affected = r.Affected;
            if (identity && r.Rows.Count > 0 && output == null)
            {
                long max = long.MinValue;
                foreach (var row in r.Rows) if (!(row[0] is DBNull)) max = Math.Max(max, Convert.ToInt64(row[0]));
                if (max != long.MinValue) s.LastIdentity = max;
            }
            s.RowCount = affected;
            if (ins != null)
            {
                try { await FireTriggers(s, f, triggers, ins, del, setCols, ct); }
                finally { await Exec(s, $"DROP TABLE IF EXISTS \"{ins}\", \"{del}\""); }
                s.RowCount = affected;
            }
            if (output != null && outputInto == null)
            {
                await SendResult(s, r, output);
                Done(s, f, CmdSelect, r.Rows.Count, true);
                return;
            }
            Done(s, f, cmd, affected, false);
        }

        /// <summary>Splits "OUTPUT INSERTED.a, DELETED.b [INTO x]" off; returns RETURNING text.</summary>
        (string returning, string into, Dictionary<string, string> caseMap) OutputClause(Frame f, List<Token> t, ref int i, int end, string updateKind)
        {
            int st = i + 1, e = st, d = 0;
            for (; e < end; e++)
            {
                if (t[e].Is("(")) d++; else if (t[e].Is(")")) d--;
                else if (d == 0 && t[e].Kind == Tk.Word && t[e].Up is "INTO" or "VALUES" or "SELECT" or "FROM" or "WHERE" or "DEFAULT" or "EXEC" or "EXECUTE" or "OPTION") break;
            }
            var items = new List<Token>();
            for (int j = st; j < e; j++)
            {
                var k = t[j];
                if ((k.Is("INSERTED") || k.Is("DELETED")) && j + 1 < e && t[j + 1].Is("."))
                {
                    // SQL Server accepts OUTPUT DELETED on UPDATE and returns the values from
                    // before the change. This stub rejects it with error 50000, so any OUTPUT on
                    // an UPDATE can refer only to INSERTED columns.
                    if (k.Is("DELETED") && updateKind == "UPDATE") throw new TdsException(50000, "OUTPUT DELETED on UPDATE is not supported by the stand-in.");
                    items.Add(new Token(Tk.Ident, "standin_row", k.Line)); continue; // the target row: see OutputRow
                }
                items.Add(k);
            }
            string into = null;
            if (e < end && t[e].Is("INTO"))
            {
                int j = e + 1;
                var tgt = t[j].Kind == Tk.Var ? (f.TableVar(t[j].Text) ?? throw new TdsException(1087, $"Must declare the table variable \"{t[j].Text}\".", 15)) : Translator.QuoteIdent(t[j].Text);
                j++;
                string cols = "";
                if (j < end && t[j].Is("(")) { int m = MatchParen(t, j); cols = "(" + string.Join(", ", t.GetRange(j + 1, m - j - 1).Where(x => x.IsName).Select(x => Translator.QuoteIdent(x.Text))) + ")"; j = m + 1; }
                into = tgt + " " + cols;
                e = j;
            }
            var ret = Translator.Translate(items, f, out var tr);
            i = e;
            return (ret.Replace("\"$action\"", "merge_action()"), into, tr.CaseMap);
        }

        async Task<(string, string, Dictionary<string, string>, string, bool)> RewriteInsert(Session s, Frame f, List<Token> t)
        {
            int i = 1;
            if (t[i].Is("INTO")) i++;
            // SQL Server allows INSERT TOP (n) and inserts at most n of the source rows. This stub
            // throws error 50000 as soon as TOP follows INSERT [INTO].
            if (t[i].Is("TOP")) throw new TdsException(50000, "INSERT TOP is not supported by the stand-in.");
            var tt = t[i];
            string target = tt.Kind == Tk.Var ? (f.TableVar(tt.Text) ?? throw new TdsException(1087, $"Must declare the table variable \"{tt.Text}\".", 15)) : Translator.QuoteIdent(tt.Text);
            i++;
            while (i + 1 < t.Count && t[i].Is(".")) { target = Translator.QuoteIdent(t[i + 1].Text); i += 2; }
            var sb = new StringBuilder("INSERT INTO " + target);
            if (i < t.Count && t[i].Is("(") && !(i + 1 < t.Count && (t[i + 1].Is("SELECT") || t[i + 1].Is("VALUES"))))
            {
                int m = MatchParen(t, i);
                sb.Append(" (" + string.Join(", ", t.GetRange(i + 1, m - i - 1).Where(x => x.IsName).Select(x => Translator.QuoteIdent(x.Text))) + ")");
                i = m + 1;
            }
            string returning = null, into = null; Dictionary<string, string> cm = null;
            if (i < t.Count && t[i].Is("OUTPUT")) (returning, into, cm) = OutputClause(f, t, ref i, t.Count, "INSERT");
            if (i < t.Count && (t[i].Is("EXEC") || t[i].Is("EXECUTE")))
            {
                // INSERT ... EXEC: run the procedure, keep its first result set, insert those rows
                var res = await CaptureExec(s, f, t.GetRange(i, t.Count - i));
                if (res.Count == 0) return ("SELECT 1 WHERE false", null, null, null, false);
                var rows = string.Join(", ", res.Select(r => "(" + string.Join(", ", r.Select(v => Translator.Literal(new SqlValue("x", v)))) + ")"));
                sb.Append(" VALUES " + rows);
            }
            else if (i < t.Count && t[i].Is("DEFAULT")) sb.Append(" DEFAULT VALUES");
            else sb.Append(" " + Translator.Translate(t.GetRange(i, t.Count - i), f));
            bool identity = false;
            if (returning != null) sb.Append(" RETURNING " + OutputRow(returning, ""));
            else
            {
                var col = await IdentityColumn(s, target);
                if (col != null) { sb.Append(" RETURNING " + Translator.QuoteIdent(col)); identity = true; }
            }
            var sql = sb.ToString();
            if (into != null) sql = $"WITH standin_out AS ({sql}) INSERT INTO {into} SELECT * FROM standin_out";
            return (sql, target.StartsWith("\"@") ? null : target, returning != null && into == null ? cm : null, into, identity);
        }

        /// <summary>FROM list of UPDATE/DELETE: which item is the target (alias or name) and its real table.</summary>
        static (string table, string alias) ResolveTarget(List<Token> t, int from, int to, string name)
        {
            for (int j = from; j < to; j++)
            {
                if (!t[j].IsName && t[j].Kind != Tk.Var) continue;
                if (j > from && t[j - 1].Is(".")) continue;
                if (j + 1 < to && t[j + 1].Is(".")) continue;
                // table [AS] alias
                int k = j + 1;
                if (k < to && t[k].Is("AS")) k++;
                if (k < to && t[k].IsName && !Translator.IsKnownWord(t[k].Up) && (j == from || t[j - 1].Is("JOIN") || t[j - 1].Is(",") || t[j - 1].Is("FROM")))
                {
                    if (string.Equals(t[k].Text, name, StringComparison.OrdinalIgnoreCase)) return (t[j].Text, t[k].Text);
                }
                if ((j == from || t[j - 1].Is("JOIN") || t[j - 1].Is(",")) && string.Equals(t[j].Text, name, StringComparison.OrdinalIgnoreCase)) return (t[j].Text, null);
            }
            return (null, null);
        }

        (string, string, Dictionary<string, string>, string, bool) RewriteUpdate(Frame f, List<Token> t, HashSet<string> setCols = null)
        {
            int i = 1;
            // The TOP expression is stepped over and never applied, so the rewritten UPDATE
            // changes every matching row. SQL Server changes at most n rows.
            if (t[i].Is("TOP")) { i++; i = t[i].Is("(") ? MatchParen(t, i) + 1 : i + 1; }
            var tt = t[i];
            string targetName = tt.Text; bool tvar = tt.Kind == Tk.Var;
            i++;
            if (i < t.Count && t[i].Is("SET")) i++;
            else throw new TdsException(102, $"Incorrect syntax near '{t[i].Text}'.", 15);
            int setEnd = FindTopWord(t, i, "FROM", "WHERE", "OUTPUT", "OPTION");
            if (setEnd < 0) setEnd = t.Count;
            // SET items: strip qualifiers on the left side
            var set = new StringBuilder();
            foreach (var item in SplitCommas(t.GetRange(i, setEnd - i)))
            {
                int eq = item.FindIndex(x => x.Kind == Tk.Op && x.Text is "=" or "+=" or "-=" or "*=" or "/=");
                var col = item[eq - 1];
                if (set.Length > 0) set.Append(", ");
                // SQL Server accepts SET @variable = expression and SET @variable = column =
                // expression in an UPDATE. This stub throws error 50000 for any SET item whose
                // left side is a variable.
                if (col.Kind == Tk.Var) throw new TdsException(50000, "UPDATE ... SET @variable is not supported by the stand-in.");
                var qc = Translator.QuoteIdent(col.Text);
                setCols?.Add(col.Text);
                var rhs = Translator.Translate(item.GetRange(eq + 1, item.Count - eq - 1), f);
                var op = item[eq].Text;
                set.Append(qc + " = " + (op == "=" ? rhs : $"{qc} {op[0]} ({rhs})"));
            }
            int p = setEnd;
            string returning = null, into = null; Dictionary<string, string> cm = null;
            if (p < t.Count && t[p].Is("OUTPUT")) (returning, into, cm) = OutputClause(f, t, ref p, t.Count, "UPDATE");
            string fromSql = null, whereSql = null;
            string table = tvar ? f.TableVar(targetName) : Translator.QuoteIdent(targetName);
            string alias = null;
            if (p < t.Count && t[p].Is("FROM"))
            {
                int we = FindTopWord(t, p + 1, "WHERE", "OPTION"); if (we < 0) we = t.Count;
                var (real, al) = ResolveTarget(t, p + 1, we, targetName);
                if (real != null)
                {
                    // target is one of the FROM items: self-join on ctid
                    alias = al ?? real;
                    table = real.StartsWith("@") ? f.TableVar(real) : Translator.QuoteIdent(real);
                    fromSql = Translator.Translate(t.GetRange(p + 1, we - p - 1), f);
                    whereSql = $"standin_t.ctid = {Translator.QuoteIdent(alias)}.ctid";
                }
                else fromSql = Translator.Translate(t.GetRange(p + 1, we - p - 1), f);
                p = we;
            }
            var head = "UPDATE " + table + (alias != null ? " standin_t" : "") + " SET " + set + (fromSql != null ? " FROM " + fromSql : "");
            return Finish(f, t, p, head, whereSql, returning, into, cm, tvar ? null : table);
        }

        /// <summary>INSERTED./DELETED. columns of OUTPUT name the target row: the self-joined target standin_t, else the bare column.</summary>
        static string OutputRow(string returning, string qualifier) => returning.Replace("\"standin_row\".", qualifier);

        /// <summary>Adds the WHERE clause (from t[at]) and RETURNING; OUTPUT ... INTO becomes an INSERT over a CTE.</summary>
        (string, string, Dictionary<string, string>, string, bool) Finish(Frame f, List<Token> t, int at, string head, string whereSql, string returning, string into, Dictionary<string, string> cm, string target)
        {
            if (at < t.Count && t[at].Is("WHERE"))
            {
                int oe = FindTopWord(t, at + 1, "OPTION"); if (oe < 0) oe = t.Count;
                var w = Translator.Translate(t.GetRange(at + 1, oe - at - 1), f);
                whereSql = whereSql == null ? w : whereSql + " AND (" + w + ")";
            }
            var sql = head + (whereSql != null ? " WHERE " + whereSql : "") + (returning != null ? " RETURNING " + OutputRow(returning, head.Contains(" standin_t ") ? "standin_t." : "") : "");
            if (into != null) sql = $"WITH standin_out AS ({sql}) INSERT INTO {into} SELECT * FROM standin_out";
            return (sql, target, returning != null && into == null ? cm : null, into, false);
        }

        (string, string, Dictionary<string, string>, string, bool) RewriteDelete(Frame f, List<Token> t)
        {
            int i = 1;
            // As in RewriteUpdate, TOP is stepped over and not applied, so the DELETE removes
            // every matching row. SQL Server removes at most n rows.
            if (t[i].Is("TOP")) { i++; i = t[i].Is("(") ? MatchParen(t, i) + 1 : i + 1; }
            if (t[i].Is("FROM")) i++;
            var tt = t[i];
            string targetName = tt.Text; bool tvar = tt.Kind == Tk.Var;
            i++;
            // DELETE FROM t alias WHERE ...  (alias right after the table)
            string ownAlias = null;
            if (i < t.Count && (t[i].IsName && !Translator.IsKnownWord(t[i].Up) || t[i].Is("AS"))) { if (t[i].Is("AS")) i++; ownAlias = t[i].Text; i++; }
            string returning = null, into = null; Dictionary<string, string> cm = null;
            if (i < t.Count && t[i].Is("OUTPUT")) (returning, into, cm) = OutputClause(f, t, ref i, t.Count, "DELETE");
            string table = tvar ? f.TableVar(targetName) : Translator.QuoteIdent(targetName);
            string usingSql = null, whereSql = null;
            bool selfJoin = false;
            if (i < t.Count && t[i].Is("FROM"))
            {
                int we = FindTopWord(t, i + 1, "WHERE", "OPTION"); if (we < 0) we = t.Count;
                var (real, al) = ResolveTarget(t, i + 1, we, targetName);
                if (real != null)
                {
                    table = real.StartsWith("@") ? f.TableVar(real) : Translator.QuoteIdent(real);
                    usingSql = Translator.Translate(t.GetRange(i + 1, we - i - 1), f);
                    whereSql = $"standin_t.ctid = {Translator.QuoteIdent(al ?? real)}.ctid";
                    selfJoin = true;
                }
                else usingSql = Translator.Translate(t.GetRange(i + 1, we - i - 1), f);
                i = we;
            }
            var head = "DELETE FROM " + table + (selfJoin ? " standin_t" : ownAlias != null ? " " + Translator.QuoteIdent(ownAlias) : "") + (usingSql != null ? " USING " + usingSql : "");
            return Finish(f, t, i, head, whereSql, returning, into, cm, tvar ? null : table);
        }

        (string, string, Dictionary<string, string>, string, bool) RewriteMerge(Frame f, List<Token> t)
        {
            var r = new List<Token> { t[0] };
            int i = 1;
            if (!t[i].Is("INTO")) r.Add(new Token(Tk.Word, "INTO", t[0].Line));
            string target = null;
            for (; i < t.Count; i++)
            {
                var k = t[i];
                if (target == null && k.IsName && !k.Is("INTO")) target = k.Kind == Tk.Var ? f.TableVar(k.Text) : Translator.QuoteIdent(k.Text);
                if (k.Is("BY") && i + 1 < t.Count && t[i + 1].Is("TARGET")) { i++; continue; }
                // SQL Server supports WHEN NOT MATCHED BY SOURCE and an OUTPUT clause on MERGE.
                // This stub throws error 50000 for both. BY TARGET is simply dropped, which gives
                // the same meaning as plain WHEN NOT MATCHED.
                if (k.Is("BY") && i + 1 < t.Count && t[i + 1].Is("SOURCE")) throw new TdsException(50000, "MERGE ... WHEN NOT MATCHED BY SOURCE is not supported by the stand-in (PostgreSQL 15).");
                if (k.Is("OUTPUT")) throw new TdsException(50000, "MERGE ... OUTPUT is not supported by the stand-in (PostgreSQL 15).");
                // The HOLDLOCK hint is dropped without replacement. SQL Server treats it as
                // serializable range locking on the target for the statement.
                if (k.Is("HOLDLOCK")) continue;
                r.Add(k);
            }
            // UPDATE SET alias.col = ... : PostgreSQL wants bare column names on the left
            for (int j = 0; j + 3 < r.Count; j++)
            {
                if ((r[j].Is("SET") || r[j].Is(",")) && r[j + 1].IsName && r[j + 2].Is(".") && r[j + 3].IsName && j + 4 < r.Count && r[j + 4].Is("="))
                    r.RemoveRange(j + 1, 2);
            }
            return (Translator.Translate(r, f), target != null && target.StartsWith("\"@") ? null : target, null, null, false);
        }

        /// <summary>WITH c AS (SELECT ... FROM t ...) DELETE FROM c WHERE ...: the rows of c are rows of t, found by ctid.</summary>
        static List<Token> CteTarget(List<Token> t)
        {
            int b = FindCteBody(t);
            // Only a DELETE through a CTE is moved onto the CTE's base table. SQL Server also
            // allows UPDATE and INSERT through such a CTE, and those reach the translator
            // unchanged with the CTE name as their target.
            if (b < 0 || t[b].Up != "DELETE") return t;
            int ti = b + 1;
            if (ti < t.Count && t[ti].Is("FROM")) ti++;
            if (ti >= t.Count || !t[ti].IsName) return t;
            var cte = t[ti].Text;
            // find "cte [(cols)] AS ( SELECT ..." in the WITH list
            int at = -1;
            for (int j = 1; j < b; j++)
                if (t[j].IsName && string.Equals(t[j].Text, cte, StringComparison.OrdinalIgnoreCase) && (j == 1 || t[j - 1].Is(","))) { at = j; break; }
            if (at < 0) return t;
            int k = at + 1;
            if (t[k].Is("(")) return t;
            if (!t[k].Is("AS") || !t[k + 1].Is("(") || !t[k + 2].Is("SELECT")) return t;
            int close = MatchParen(t, k + 1);
            int from = FindTopWord(t.GetRange(0, close), k + 3, "FROM");
            if (from < 0 || !t[from + 1].IsName) return t;
            var table = t[from + 1];
            string alias = from + 2 < close && t[from + 2].IsName && !Translator.IsKnownWord(t[from + 2].Up) ? t[from + 2].Text
                : from + 3 < close && t[from + 2].Is("AS") ? t[from + 3].Text : table.Text;
            int line = t[0].Line;
            Token W(string x) => new Token(Tk.Word, x, line);
            Token I(string x) => new Token(Tk.Ident, x, line);
            var r = t.GetRange(0, k + 3);
            int sel = k + 3;
            if (t[sel].Is("DISTINCT")) return t;
            r.AddRange(new[] { I(alias), W("."), I("ctid"), W("AS"), I("standin_ctid"), W(",") });
            r.AddRange(t.GetRange(sel, b - sel));
            // DELETE FROM table WHERE ctid IN (SELECT standin_ctid FROM cte [WHERE ...])
            r.AddRange(new[] { W("DELETE"), W("FROM"), table, W("WHERE"), I("ctid"), W("IN"), W("("), W("SELECT"), I("standin_ctid"), W("FROM"), t[ti] });
            r.AddRange(t.GetRange(ti + 1, t.Count - ti - 1));
            r.Add(W(")"));
            foreach (var x in r) if (x.Kind == Tk.Word && (x.Text is "." or "," or "(" or ")")) x.Kind = Tk.Op;
            return r;
        }

        static int FindTopWord(List<Token> t, int from, params string[] words)
        {
            int d = 0;
            for (int j = from; j < t.Count; j++)
            {
                if (t[j].Is("(")) d++; else if (t[j].Is(")")) d--;
                else if (d == 0 && t[j].Kind == Tk.Word && words.Contains(t[j].Up)) return j;
            }
            return -1;
        }

        // ================= triggers =================
        readonly Dictionary<string, List<(string name, string events, string def)>> _triggerCache = new();

        async Task<List<(string name, string events, string def)>> TriggersFor(Session s, string qtable, string action)
        {
            if (qtable.StartsWith("\"#") || qtable.StartsWith("\"standin_")) return null;
            var key = s.Pg.Database + "|" + qtable;
            List<(string, string, string)> all;
            lock (_triggerCache) _triggerCache.TryGetValue(key, out all);
            if (all == null)
            {
                all = new List<(string, string, string)>();
                var r = await Query(s, $"SELECT name::text, events, definition FROM standin_modules WHERE type = 'TR' AND enabled AND lower(parent) = {Translator.Lit(qtable.Trim('"'))} ORDER BY object_id");
                foreach (var row in r.Rows) all.Add(((string)row[0], (string)row[1], (string)row[2]));
                lock (_triggerCache) _triggerCache[key] = all;
            }
            // For MERGE, every enabled trigger on the target is returned whatever its events, and
            // each one fires once. SQL Server fires the AFTER triggers that match the insert,
            // update and delete actions the MERGE specifies.
            var list = all.Where(x => action == "MERGE" || x.Item2.Contains(action)).ToList();
            return list.Count == 0 ? null : list;
        }

        async Task FireTriggers(Session s, Frame f, List<(string name, string events, string def)> triggers, string ins, string del, HashSet<string> setCols, CancellationToken ct)
        {
            foreach (var (name, _, def) in triggers)
            {
                // Skipping any trigger already on the stack stops indirect recursion too, such as
                // trigger A changing a table whose trigger changes A's table again. In SQL Server,
                // RECURSIVE_TRIGGERS OFF stops only direct recursion, and indirect recursion still
                // nests up to the limit of 32.
                if (s.TriggerStack.Contains(name, StringComparer.OrdinalIgnoreCase)) continue; // no direct recursion (RECURSIVE_TRIGGERS OFF)
                if (s.TriggerDepth >= 32) throw new TdsException(217, "Maximum stored procedure, function, trigger, or view nesting level exceeded (limit 32).");
                var toks = Lexer.Lex(def);
                int asAt = FindAs(toks);
                var body = toks.GetRange(asAt + 1, toks.Count - asAt - 1);
                var tf = new Frame(s) { ProcName = name, InProc = true, Depth = f.Depth + 1, UpdatedColumns = setCols };
                tf.TableVars["inserted"] = $"\"{ins}\""; tf.TableVars["deleted"] = $"\"{del}\"";
                s.TriggerDepth++; s.TriggerStack.Add(name);
                var saveNoCount = s.NoCount; var saveIdent = s.LastIdentity;
                try
                {
                    var stmts = Parser.Parse(PseudoTables(body));
                    try { await RunList(s, tf, stmts, ct); } catch (ReturnSignal) { }
                }
                finally
                {
                    s.TriggerDepth--; s.TriggerStack.RemoveAt(s.TriggerStack.Count - 1);
                    s.NoCount = saveNoCount; s.LastIdentity = saveIdent;
                    tf.TableVars.Remove("inserted"); tf.TableVars.Remove("deleted");
                    await DropTableVars(s, tf);
                }
            }
        }

        /// <summary>inserted / deleted in a trigger body become the table variables @inserted / @deleted... kept as names.</summary>
        static List<Token> PseudoTables(List<Token> body)
        {
            var r = new List<Token>(body.Count);
            for (int i = 0; i < body.Count; i++)
            {
                var k = body[i];
                if ((k.Kind == Tk.Word || k.Kind == Tk.Ident) && (k.Up == "INSERTED" || k.Up == "DELETED") && !(i > 0 && body[i - 1].Is(".")))
                    r.Add(new Token(Tk.Var, k.Up.ToLowerInvariant(), k.Line) { Up = k.Up });
                else r.Add(k);
            }
            return r;
        }

        static int FindAs(List<Token> t)
        {
            // the AS that opens a procedure/function/trigger body (after the header)
            int d = 0;
            for (int i = 0; i < t.Count; i++)
            {
                if (t[i].Is("(")) d++; else if (t[i].Is(")")) d--;
                else if (d == 0 && t[i].Is("AS") && !(i + 1 < t.Count && (t[i + 1].Is("TABLE"))))
                {
                    // skip "param AS type" inside parameter lists without parens: AS followed by a type name then , or =
                    if (i > 0 && t[i - 1].Kind == Tk.Var) continue;
                    return i;
                }
            }
            throw new TdsException(102, "Incorrect syntax near 'AS'.", 15);
        }
    }
}

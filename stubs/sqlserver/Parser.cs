// SQL Server stand-in: splits a T-SQL batch into statements and control-flow blocks (T-SQL needs no semicolons).
namespace SqlServerStandIn
{
    public abstract class Stmt { public int Line; }
    public sealed class SqlStmt : Stmt { public List<Token> T; public string First => T.Count > 0 ? T[0].Up : ""; }
    public sealed class BlockStmt : Stmt { public List<Stmt> Body = new List<Stmt>(); }
    public sealed class IfStmt : Stmt { public List<Token> Cond; public Stmt Then, Else; }
    public sealed class WhileStmt : Stmt { public List<Token> Cond; public Stmt Body; }
    public sealed class TryStmt : Stmt { public List<Stmt> Try = new List<Stmt>(), Catch = new List<Stmt>(); }

    public sealed class Parser
    {
        readonly List<Token> T;
        int p;
        Parser(List<Token> t) { T = t; }

        public static List<Stmt> Parse(List<Token> toks)
        {
            var ps = new Parser(toks);
            var list = new List<Stmt>();
            while (ps.p < ps.T.Count)
            {
                var s = ps.Statement();
                if (s != null) list.Add(s);
            }
            return list;
        }

        Token Peek(int k = 0) => p + k < T.Count ? T[p + k] : null;
        bool PeekIs(string up, int k = 0) { var t = Peek(k); return t != null && t.Is(up); }

        static readonly HashSet<string> Starters = new HashSet<string>
        {
            "SELECT","INSERT","UPDATE","DELETE","MERGE","SET","DECLARE","IF","ELSE","WHILE","BEGIN","END","EXEC","EXECUTE","PRINT","RETURN","CREATE","ALTER","DROP",
            "TRUNCATE","USE","RAISERROR","THROW","GRANT","DENY","REVOKE","DBCC","BREAK","CONTINUE","GOTO","WAITFOR","COMMIT","ROLLBACK","SAVE","OPEN","CLOSE","FETCH",
            "DEALLOCATE","WITH","BACKUP","RESTORE","KILL","CHECKPOINT","ENABLE","DISABLE"
        };

        Stmt Statement()
        {
            var t = Peek();
            int line = t.Line;
            if (t.Is(";")) { p++; return null; }
            if (t.Is("BEGIN"))
            {
                if (PeekIs("TRY", 1))
                {
                    p += 2;
                    var ts = new TryStmt { Line = line };
                    while (!(PeekIs("END") && PeekIs("TRY", 1))) { if (p >= T.Count) throw Err("END TRY"); var s = Statement(); if (s != null) ts.Try.Add(s); }
                    p += 2;
                    while (PeekIs(";")) p++;
                    if (!(PeekIs("BEGIN") && PeekIs("CATCH", 1))) throw Err("BEGIN CATCH");
                    p += 2;
                    while (!(PeekIs("END") && PeekIs("CATCH", 1))) { if (p >= T.Count) throw Err("END CATCH"); var s = Statement(); if (s != null) ts.Catch.Add(s); }
                    p += 2;
                    return ts;
                }
                if (PeekIs("TRAN", 1) || PeekIs("TRANSACTION", 1) || PeekIs("DISTRIBUTED", 1)) return Simple();
                p++;
                var b = new BlockStmt { Line = line };
                while (!PeekIs("END")) { if (p >= T.Count) throw Err("END"); var s = Statement(); if (s != null) b.Body.Add(s); }
                p++;
                return b;
            }
            if (t.Is("IF"))
            {
                p++;
                var st = new IfStmt { Line = line, Cond = Condition() };
                st.Then = NextStatement();
                while (PeekIs(";")) p++;
                if (PeekIs("ELSE")) { p++; st.Else = NextStatement(); }
                return st;
            }
            if (t.Is("WHILE"))
            {
                p++;
                return new WhileStmt { Line = line, Cond = Condition(), Body = NextStatement() };
            }
            if ((t.Is("CREATE") || t.Is("ALTER")) && Peek(1) != null && Peek(1).Up is "PROCEDURE" or "PROC" or "FUNCTION" or "TRIGGER" or "VIEW"
                || t.Is("CREATE") && PeekIs("OR", 1) && PeekIs("ALTER", 2))
            {
                // The rest of the batch becomes the body even when other statements came before
                // it. SQL Server rejects these CREATE and ALTER statements unless they are the
                // first statement in the batch.
                var rest = T.GetRange(p, T.Count - p);
                p = T.Count;
                return new SqlStmt { Line = line, T = rest };
            }
            if (t.Kind == Tk.Word && PeekIs(":", 1)) { p += 2; return null; } // label
            return Simple();
        }

        Stmt NextStatement()
        {
            while (PeekIs(";")) p++;
            if (p >= T.Count) throw Err("end of batch");
            return Statement() ?? NextStatement();
        }

        Exception Err(string near) => new TdsException(102, $"Incorrect syntax near '{(p < T.Count ? T[p].Text : near)}'.", 15);

        List<Token> Condition()
        {
            int st = p, d = 0;
            while (p < T.Count)
            {
                var t = T[p];
                if (t.Is("(")) d++;
                else if (t.Is(")")) d--;
                else if (d == 0 && t.Kind == Tk.Word && Starters.Contains(t.Up) && !(t.Is("UPDATE") && PeekIs("(", 1)) && p > st) break;
                p++;
            }
            return T.GetRange(st, p - st);
        }

        SqlStmt Simple()
        {
            int st = p, d = 0, cs = 0;
            var k = T[p].Up;
            string k2 = p + 1 < T.Count ? T[p + 1].Up : "";
            bool sawSet = false, sawSelect = false, cteBody = false, sawValues = false;
            // A MERGE that runs to the end of the batch without a semicolon is accepted here. SQL
            // Server requires a semicolon to terminate a MERGE statement.
            if (k == "MERGE")
            {
                while (p < T.Count && !T[p].Is(";")) p++;
                var r = T.GetRange(st, p - st);
                if (p < T.Count) p++;
                return new SqlStmt { Line = T[st].Line, T = r };
            }
            p++;
            if (k == "BEGIN" || k == "COMMIT" || k == "ROLLBACK" || k == "SAVE")
            {
                // BEGIN TRAN [name] / COMMIT [TRAN [name]] / ROLLBACK [TRAN [name]]
                if (p < T.Count && (T[p].Is("TRAN") || T[p].Is("TRANSACTION") || T[p].Is("WORK") || T[p].Is("DISTRIBUTED"))) { if (T[p].Is("DISTRIBUTED")) p++; p++; }
                if (p < T.Count && (T[p].Kind == Tk.Ident || T[p].Kind == Tk.Var || (T[p].Kind == Tk.Word && !Starters.Contains(T[p].Up)))) p++;
                return new SqlStmt { Line = T[st].Line, T = T.GetRange(st, p - st) };
            }
            if (k == "END" || k == "ELSE" || k == "BREAK" || k == "CONTINUE") return new SqlStmt { Line = T[st].Line, T = T.GetRange(st, 1) };
            // Statement ends are guessed from the Starters keyword list and the tokens around each
            // keyword, not from the full T-SQL grammar that SQL Server parses with.
            while (p < T.Count)
            {
                var t = T[p];
                if (t.Is("(")) d++;
                else if (t.Is(")")) d--;
                else if (d == 0 && t.Is("CASE")) cs++;
                else if (d == 0 && t.Is("END") && cs > 0) { cs--; p++; continue; }
                else if (d == 0 && cs == 0 && t.Is(";")) { var r = T.GetRange(st, p - st); p++; return new SqlStmt { Line = T[st].Line, T = r }; }
                else if (d == 0 && cs == 0 && t.Kind == Tk.Word && Starters.Contains(t.Up))
                {
                    var prev = T[p - 1];
                    string u = t.Up;
                    bool split = true;
                    if (prev.Is("ON") || prev.Is("FOR") && k != "DECLARE" || prev.Is("INSTEAD") || prev.Is("AFTER")) split = false;
                    else if (u == "UPDATE" && PeekIs("(", 1)) split = false;
                    else if (u == "SELECT" && (prev.Is("UNION") || prev.Is("ALL") || prev.Is("EXCEPT") || prev.Is("INTERSECT") || prev.Is("(") || prev.Is("FOR"))) split = false;
                    else if (u == "SELECT" && k == "INSERT" && !sawSelect && !sawValues) { split = false; sawSelect = true; }
                    else if ((u == "EXEC" || u == "EXECUTE") && k == "INSERT" && !sawSelect && !sawValues) { split = false; sawSelect = true; }
                    else if (u == "SET" && (k == "UPDATE" && !sawSet || k == "ALTER" || (k == "WITH" && cteBody && !sawSet))) { split = false; sawSet = true; }
                    else if (k == "WITH" && !cteBody && u is "SELECT" or "INSERT" or "UPDATE" or "DELETE" or "MERGE") { split = false; cteBody = true; if (u == "INSERT") k = "WITH_INSERT"; }
                    else if (k == "WITH_INSERT" && u == "SELECT" && !sawSelect) { split = false; sawSelect = true; }
                    else if (u == "WITH" && !(p + 2 < T.Count && T[p + 1].IsName && (T[p + 2].Is("AS") || T[p + 2].Is("(")) && !IsHintStart(p))) split = false;
                    else if (u == "FETCH" && (prev.Is("ROWS") || prev.Is("ROW") || prev.Is("FIRST"))) split = false;
                    else if ((u == "ENABLE" || u == "DISABLE" || u == "SET") && k == "ALTER") split = false;
                    else if (u == "ROLLBACK" && k == "ALTER" && prev.Is("WITH")) split = false;   // ALTER DATABASE .. SET SINGLE_USER WITH ROLLBACK IMMEDIATE
                    else if (u == "DROP" && k == "ALTER") split = false;
                    else if (u == "ALTER" && k == "ALTER" && PeekIs("COLUMN", 1)) split = false;
                    else if (u == "IF" && (k == "DROP" || k == "CREATE")) split = false;
                    else if (u == "WITH" && (k == "ALTER" || k == "CREATE" || k == "BACKUP" || k == "RESTORE" || k == "RAISERROR" || k == "DBCC")) split = false;
                    else if ((u == "INSERT" || u == "UPDATE" || u == "DELETE") && (prev.Is(",") || prev.Is("GRANT") || prev.Is("DENY"))) split = false;
                    else if (u == "SET" && (k == "MERGE" || k == "OPEN")) split = false;
                    else if (u == "CLOSE" && k == "OPEN") split = false;
                    if (split) break;
                }
                if (d == 0 && t.Is("VALUES")) sawValues = true;
                p++;
            }
            return new SqlStmt { Line = T[st].Line, T = T.GetRange(st, p - st) };
        }

        bool IsHintStart(int i) => i + 1 < T.Count && T[i + 1].Is("(");
    }
}

// SQL Server stand-in: PIVOT, rewritten as a grouped SELECT with one filtered aggregate per listed value (the source's
// other columns are read from PostgreSQL first).
namespace SqlServerStandIn
{
    public sealed partial class Interpreter
    {
        async Task<List<Token>> RewritePivot(Session s, Frame f, List<Token> t, CancellationToken ct)
        {
            int pv = t.FindIndex(x => x.Kind == Tk.Word && x.Up == "PIVOT");
            if (pv < 2 || pv + 1 >= t.Count || !t[pv + 1].Is("(")) return t;
            // source: "(query) [AS] alias" or "table [[AS] alias]"
            int k = pv - 1;
            if (t[k].IsName && !t[k].Is(")") && (t[k - 1].Is("AS") || t[k - 1].Is(")") || t[k - 1].IsName)) { k--; if (t[k].Is("AS")) k--; }
            int srcStart = k;
            if (t[k].Is(")")) { int d = 0; for (int j = k; j >= 0; j--) { if (t[j].Is(")")) d++; else if (t[j].Is("(")) { d--; if (d == 0) { srcStart = j; break; } } } }
            else while (srcStart >= 2 && t[srcStart - 1].Is(".")) srcStart -= 2;
            var source = t.GetRange(srcStart, pv - srcStart);
            // PIVOT ( AGG ( col ) FOR pcol IN ( values ) ) [AS] alias
            int close = MatchParen(t, pv + 1);
            var spec = t.GetRange(pv + 2, close - pv - 2);
            int forAt = spec.FindIndex(x => x.Is("FOR"));
            var agg = spec[0].Text;
            var col = spec[forAt - 2].Text;
            var pcol = spec[forAt + 1].Text;
            int inOpen = spec.FindIndex(forAt, x => x.Is("("));
            var values = spec.GetRange(inOpen + 1, spec.Count - inOpen - 2).Where(x => !x.Is(",")).Select(x => x.Text).ToList();
            int after = close + 1;
            // A PIVOT written without an alias gets the name standin_pivot here, where SQL Server
            // requires an alias.
            string alias = "standin_pivot";
            if (after < t.Count && t[after].Is("AS")) after++;
            if (after < t.Count && t[after].IsName && !Translator.IsKnownWord(t[after].Up)) { alias = t[after].Text; after++; }

            var probe = await Query(s, "SELECT * FROM " + Translator.Translate(source, f) + (source[^1].Is(")") ? " standin_src" : "") + " LIMIT 0", ct);
            var others = probe.Columns.Select(c => c.Name)
                .Where(n => !n.Equals(col, StringComparison.OrdinalIgnoreCase) && !n.Equals(pcol, StringComparison.OrdinalIgnoreCase)).ToList();
            string Q(string n) => "[" + n.Replace("]", "]]") + "]";
            // Each IN value is compared with the pivot column as an N'' string literal. SQL Server
            // instead converts the listed values to the pivot column's type.
            var select = others.Select(Q).Concat(values.Select(v => $"{agg}(CASE WHEN {Q(pcol)} = N'{v.Replace("'", "''")}' THEN {Q(col)} END) AS {Q(v)}"));
            var text = $"(SELECT {string.Join(", ", select)} FROM {Original(source, null)}{(source[^1].Is(")") ? " standin_src" : "")}"
                + (others.Count > 0 ? " GROUP BY " + string.Join(", ", others.Select(Q)) : "") + $") AS {Q(alias)}";
            var r = t.GetRange(0, srcStart);
            r.AddRange(Lexer.Lex(text));
            r.AddRange(t.GetRange(after, t.Count - after));
            return await RewritePivot(s, f, r, ct);
        }
    }
}

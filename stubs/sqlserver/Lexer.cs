// SQL Server stand-in: T-SQL tokenizer (words, [quoted] names, @variables, strings, numbers, operators).
using System.Text;

namespace SqlServerStandIn
{
    public enum Tk { Word, Ident, Var, Str, Num, Bin, Op, End }

    public sealed class Token
    {
        public Tk Kind;
        public string Text;   // identifier/word text without brackets; string content without quotes
        public string Up;     // upper-case text of words
        public bool Unicode;  // N'..'
        public int Line;
        public Token(Tk k, string t, int line) { Kind = k; Text = t; Up = t.ToUpperInvariant(); Line = line; }
        public bool Is(string up) => (Kind == Tk.Word || Kind == Tk.Op) && Up == up;
        public bool IsName => Kind == Tk.Word || Kind == Tk.Ident;
        public override string ToString() => Kind == Tk.Str ? "'" + Text + "'" : Kind == Tk.Ident ? "[" + Text + "]" : Text;
    }

    public static class Lexer
    {
        public static List<Token> Lex(string s)
        {
            var list = new List<Token>();
            int i = 0, n = s.Length, line = 1;
            while (i < n)
            {
                char c = s[i];
                if (c == '\n') { line++; i++; continue; }
                if (char.IsWhiteSpace(c)) { i++; continue; }
                if (c == '-' && i + 1 < n && s[i + 1] == '-') { while (i < n && s[i] != '\n') i++; continue; }
                if (c == '/' && i + 1 < n && s[i + 1] == '*')
                {
                    int depth = 1; i += 2;
                    // An unclosed block comment here silently swallows the rest of the input. SQL
                    // Server instead reports a missing end comment mark.
                    while (i < n && depth > 0)
                    {
                        if (s[i] == '\n') line++;
                        if (s[i] == '/' && i + 1 < n && s[i + 1] == '*') { depth++; i += 2; }
                        else if (s[i] == '*' && i + 1 < n && s[i + 1] == '/') { depth--; i += 2; }
                        else i++;
                    }
                    continue;
                }
                if ((c == 'N' || c == 'n') && i + 1 < n && s[i + 1] == '\'')
                {
                    var t = ReadQuoted(s, ref i, '\'', '\'', 1, ref line);
                    list.Add(new Token(Tk.Str, t, line) { Unicode = true });
                    continue;
                }
                if (c == '\'') { list.Add(new Token(Tk.Str, ReadQuoted(s, ref i, '\'', '\'', 0, ref line), line)); continue; }
                if (c == '[') { list.Add(new Token(Tk.Ident, ReadQuoted(s, ref i, '[', ']', 0, ref line), line)); continue; }
                // Double-quoted text always becomes an identifier here. SQL Server reads it as a
                // string literal when QUOTED_IDENTIFIER is OFF, and Lex takes no input for that
                // setting.
                if (c == '"') { list.Add(new Token(Tk.Ident, ReadQuoted(s, ref i, '"', '"', 0, ref line), line)); continue; }
                if (c == '0' && i + 1 < n && (s[i + 1] == 'x' || s[i + 1] == 'X'))
                {
                    int st = i; i += 2;
                    while (i < n && Uri.IsHexDigit(s[i])) i++;
                    list.Add(new Token(Tk.Bin, s.Substring(st + 2, i - st - 2), line));
                    continue;
                }
                if (char.IsDigit(c) || (c == '.' && i + 1 < n && char.IsDigit(s[i + 1])))
                {
                    int st = i;
                    while (i < n && (char.IsDigit(s[i]) || s[i] == '.')) i++;
                    if (i < n && (s[i] == 'e' || s[i] == 'E') && i + 1 < n && (char.IsDigit(s[i + 1]) || ((s[i + 1] == '-' || s[i + 1] == '+') && i + 2 < n && char.IsDigit(s[i + 2]))))
                    {
                        i += 2; while (i < n && char.IsDigit(s[i])) i++;
                    }
                    list.Add(new Token(Tk.Num, s.Substring(st, i - st), line));
                    continue;
                }
                if (c == '@' || c == '#' || char.IsLetter(c) || c == '_')
                {
                    int st = i; i++;
                    while (i < n && (char.IsLetterOrDigit(s[i]) || s[i] == '_' || s[i] == '@' || s[i] == '#' || s[i] == '$')) i++;
                    var w = s.Substring(st, i - st);
                    list.Add(new Token(c == '@' ? Tk.Var : c == '#' ? Tk.Ident : Tk.Word, w, line));
                    continue;
                }
                // operators
                string op = null;
                if (i + 1 < n)
                {
                    var two = s.Substring(i, 2);
                    if (two is "<>" or "!=" or "<=" or ">=" or "+=" or "-=" or "*=" or "/=" or "!<" or "!>" or "::" or "|=" or "&=" or "%=") op = two;
                }
                op ??= c.ToString();
                i += op.Length;
                list.Add(new Token(Tk.Op, op, line));
            }
            return list;
        }

        static string ReadQuoted(string s, ref int i, char open, char close, int skip, ref int line)
        {
            i += skip + 1;
            var sb = new StringBuilder();
            while (i < s.Length)
            {
                if (s[i] == close)
                {
                    if (i + 1 < s.Length && s[i + 1] == close) { sb.Append(close); i += 2; continue; }
                    i++;
                    return sb.ToString();
                }
                if (s[i] == '\n') line++;
                sb.Append(s[i]); i++;
            }
            throw new TdsException(105, $"Unclosed quotation mark after the character string '{sb}'.", 15);
        }
    }
}

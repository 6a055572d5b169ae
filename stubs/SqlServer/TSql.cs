// Stand-in for SQL Server (not the real product): reads T-SQL into statements and turns each
// statement into SQLite's dialect, as far as the project's statements need.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Text;

namespace SqlServerStandIn
{
    public enum TK { Word, Quoted, Str, Num, Var, SysVar, Op, LParen, RParen, Comma, Semi, Dot }

    public class Tok
    {
        public TK K;
        public string T;        // text (identifier without brackets, string without quotes)
        public bool Unicode;    // N'...'
        public string U => T.ToUpperInvariant();
        public Tok(TK k, string t) { K = k; T = t; }
        public bool Is(string word) => K == TK.Word && string.Equals(T, word, StringComparison.OrdinalIgnoreCase);
        public override string ToString() => T;
    }

    public abstract class Stmt { }
    public class SqlStmt : Stmt { public List<Tok> Toks; }
    public class IfStmt : Stmt { public List<Tok> Cond; public Stmt Then, Else; }
    public class BlockStmt : Stmt { public List<Stmt> Body = new List<Stmt>(); }
    public class TranStmt : Stmt { public string What; } // BEGIN, COMMIT, ROLLBACK
    public class SetOptionStmt : Stmt { public string Option; public bool On; }
    public class SetVarStmt : Stmt { public string Var; public List<Tok> Expr; }
    public class DeclareStmt : Stmt { public List<(string name, string type, List<Tok> init)> Vars = new List<(string, string, List<Tok>)>(); }
    public class NoopStmt : Stmt { }

    public static class TSql
    {
        public static List<Tok> Tokenize(string s)
        {
            var r = new List<Tok>();
            int i = 0, n = s.Length;
            while (i < n)
            {
                char c = s[i];
                if (char.IsWhiteSpace(c)) { i++; continue; }
                if (c == '-' && i + 1 < n && s[i + 1] == '-') { while (i < n && s[i] != '\n') i++; continue; }
                if (c == '/' && i + 1 < n && s[i + 1] == '*') { int e = s.IndexOf("*/", i + 2, StringComparison.Ordinal); i = e < 0 ? n : e + 2; continue; }
                if (c == '\'' || ((c == 'N' || c == 'n') && i + 1 < n && s[i + 1] == '\''))
                {
                    bool uni = c != '\'';
                    if (uni) i++;
                    var sb = new StringBuilder();
                    i++;
                    while (i < n)
                    {
                        if (s[i] == '\'') { if (i + 1 < n && s[i + 1] == '\'') { sb.Append('\''); i += 2; continue; } i++; break; }
                        sb.Append(s[i++]);
                    }
                    r.Add(new Tok(TK.Str, sb.ToString()) { Unicode = uni });
                    continue;
                }
                if (c == '[')
                {
                    var sb = new StringBuilder(); i++;
                    while (i < n) { if (s[i] == ']') { if (i + 1 < n && s[i + 1] == ']') { sb.Append(']'); i += 2; continue; } i++; break; } sb.Append(s[i++]); }
                    r.Add(new Tok(TK.Quoted, sb.ToString()));
                    continue;
                }
                // Double-quoted text is always read as an identifier, as SQL Server does only with
                // QUOTED_IDENTIFIER on; with it off, SQL Server reads such text as a string.
                if (c == '"')
                {
                    int e = s.IndexOf('"', i + 1); if (e < 0) e = n;
                    r.Add(new Tok(TK.Quoted, s.Substring(i + 1, e - i - 1))); i = Math.Min(n, e + 1);
                    continue;
                }
                if (c == '@')
                {
                    int st = i; i++;
                    bool sys = i < n && s[i] == '@'; if (sys) i++;
                    while (i < n && (char.IsLetterOrDigit(s[i]) || s[i] == '_' || s[i] == '#' || s[i] == '$')) i++;
                    r.Add(new Tok(sys ? TK.SysVar : TK.Var, s.Substring(st, i - st)));
                    continue;
                }
                if (char.IsDigit(c) || (c == '.' && i + 1 < n && char.IsDigit(s[i + 1])))
                {
                    int st = i;
                    while (i < n && (char.IsDigit(s[i]) || s[i] == '.')) i++;
                    if (i < n && (s[i] == 'e' || s[i] == 'E') && i + 1 < n && (char.IsDigit(s[i + 1]) || s[i + 1] == '-' || s[i + 1] == '+')) { i += 2; while (i < n && char.IsDigit(s[i])) i++; }
                    r.Add(new Tok(TK.Num, s.Substring(st, i - st)));
                    continue;
                }
                if (char.IsLetter(c) || c == '_' || c == '#')
                {
                    int st = i;
                    while (i < n && (char.IsLetterOrDigit(s[i]) || s[i] == '_' || s[i] == '#' || s[i] == '$')) i++;
                    r.Add(new Tok(TK.Word, s.Substring(st, i - st)));
                    continue;
                }
                if (c == '(') { r.Add(new Tok(TK.LParen, "(")); i++; continue; }
                if (c == ')') { r.Add(new Tok(TK.RParen, ")")); i++; continue; }
                if (c == ',') { r.Add(new Tok(TK.Comma, ",")); i++; continue; }
                if (c == ';') { r.Add(new Tok(TK.Semi, ";")); i++; continue; }
                if (c == '.') { r.Add(new Tok(TK.Dot, ".")); i++; continue; }
                string two = i + 1 < n ? s.Substring(i, 2) : "";
                if (two == "<>" || two == "!=" || two == ">=" || two == "<=" || two == "!<" || two == "!>" || two == "+=" || two == "-=" || two == "||")
                { r.Add(new Tok(TK.Op, two == "!=" ? "<>" : two)); i += 2; continue; }
                r.Add(new Tok(TK.Op, c.ToString())); i++;
            }
            return r;
        }

        static readonly HashSet<string> StmtStart = new HashSet<string>(StringComparer.OrdinalIgnoreCase)
        { "SELECT", "INSERT", "UPDATE", "DELETE", "IF", "BEGIN", "END", "ELSE", "DECLARE", "SET", "EXEC", "EXECUTE", "CREATE", "ALTER",
          "DROP", "COMMIT", "ROLLBACK", "PRINT", "RETURN", "TRUNCATE", "WHILE", "WITH", "USE", "GO" };

        public static List<Stmt> Parse(List<Tok> t)
        {
            int i = 0;
            var r = new List<Stmt>();
            while (i < t.Count)
            {
                if (t[i].K == TK.Semi) { i++; continue; }
                r.Add(ParseStatement(t, ref i));
            }
            return r;
        }

        static Stmt ParseStatement(List<Tok> t, ref int i)
        {
            while (i < t.Count && t[i].K == TK.Semi) i++;
            if (i >= t.Count) return new NoopStmt();
            var head = t[i];
            string h = head.K == TK.Word ? head.U : "";
            if (h == "BEGIN")
            {
                if (i + 1 < t.Count && (t[i + 1].Is("TRAN") || t[i + 1].Is("TRANSACTION")))
                {
                    i += 2; SkipName(t, ref i);
                    return new TranStmt { What = "BEGIN" };
                }
                i++;
                var b = new BlockStmt();
                while (i < t.Count && !t[i].Is("END"))
                {
                    if (t[i].K == TK.Semi) { i++; continue; }
                    b.Body.Add(ParseStatement(t, ref i));
                }
                i++; // END
                return b;
            }
            if (h == "COMMIT" || h == "ROLLBACK")
            {
                i++;
                if (i < t.Count && (t[i].Is("TRAN") || t[i].Is("TRANSACTION") || t[i].Is("WORK"))) i++;
                SkipName(t, ref i);
                return new TranStmt { What = h };
            }
            if (h == "IF")
            {
                i++;
                var cond = new List<Tok>();
                int depth = 0;
                while (i < t.Count)
                {
                    var x = t[i];
                    if (x.K == TK.LParen) depth++;
                    else if (x.K == TK.RParen) depth--;
                    else if (depth == 0 && x.K == TK.Word && StmtStart.Contains(x.T) && cond.Count > 0) break;
                    cond.Add(x); i++;
                }
                var s = new IfStmt { Cond = cond, Then = ParseStatement(t, ref i) };
                int j = i; while (j < t.Count && t[j].K == TK.Semi) j++;
                if (j < t.Count && t[j].Is("ELSE")) { i = j + 1; s.Else = ParseStatement(t, ref i); }
                return s;
            }
            if (h == "SET" && i + 1 < t.Count && t[i + 1].K == TK.Var)
            {
                var name = t[i + 1].T; i += 2;
                if (i < t.Count && t[i].K == TK.Op && t[i].T == "=") i++;
                return new SetVarStmt { Var = name, Expr = Collect(t, ref i, "SET") };
            }
            if (h == "SET")
            {
                i++;
                string opt = i < t.Count ? t[i].U : "";
                var rest = Collect(t, ref i, "SET");
                bool on = rest.Count > 0 && rest[rest.Count - 1].Is("ON");
                return new SetOptionStmt { Option = opt, On = on };
            }
            if (h == "DECLARE")
            {
                i++;
                var d = new DeclareStmt();
                var all = Collect(t, ref i, "DECLARE");
                int k = 0;
                while (k < all.Count)
                {
                    if (all[k].K != TK.Var) { k++; continue; }
                    string name = all[k].T; k++;
                    if (k < all.Count && all[k].Is("AS")) k++;
                    var type = new StringBuilder();
                    int depth = 0;
                    while (k < all.Count && !(depth == 0 && (all[k].K == TK.Comma || (all[k].K == TK.Op && all[k].T == "="))))
                    {
                        if (all[k].K == TK.LParen) depth++; else if (all[k].K == TK.RParen) depth--;
                        type.Append(all[k].T); k++;
                    }
                    List<Tok> init = null;
                    if (k < all.Count && all[k].T == "=")
                    {
                        k++; init = new List<Tok>(); depth = 0;
                        while (k < all.Count && !(depth == 0 && all[k].K == TK.Comma))
                        {
                            if (all[k].K == TK.LParen) depth++; else if (all[k].K == TK.RParen) depth--;
                            init.Add(all[k]); k++;
                        }
                    }
                    d.Vars.Add((name, type.ToString(), init));
                }
                return d;
            }
            // PRINT is parsed and dropped, so no message is sent back, unlike SQL Server, which
            // returns the printed text as an informational message; GO is also dropped here,
            // whereas SQL Server itself does not accept GO, which only client tools understand.
            if (h == "PRINT" || h == "USE" || h == "GO") { i++; Collect(t, ref i, h); return new NoopStmt(); }
            if (h == "END" || h == "ELSE") { i++; return new NoopStmt(); }
            i++;
            var toks = new List<Tok> { head };
            toks.AddRange(Collect(t, ref i, h));
            return new SqlStmt { Toks = toks };
        }

        static void SkipName(List<Tok> t, ref int i)
        {
            if (i < t.Count && (t[i].K == TK.Quoted || t[i].K == TK.Var || (t[i].K == TK.Word && !StmtStart.Contains(t[i].T)))) i++;
        }

        /// <summary>The rest of a statement whose head is h: up to ';' or the start of the next statement.</summary>
        static List<Tok> Collect(List<Tok> t, ref int i, string h)
        {
            var r = new List<Tok>();
            int depth = 0, caseDepth = 0;
            bool selectTaken = h == "SELECT", setTaken = false, isDdl = h == "CREATE" || h == "ALTER" || h == "DROP";
            if (isDdl && i < t.Count && (t[i].Is("PROCEDURE") || t[i].Is("PROC") || t[i].Is("TRIGGER") || t[i].Is("FUNCTION")))
            {
                while (i < t.Count) r.Add(t[i++]);
                return r;
            }
            while (i < t.Count)
            {
                var x = t[i];
                if (x.K == TK.LParen) depth++;
                else if (x.K == TK.RParen) { if (depth == 0) break; depth--; }
                else if (depth == 0 && x.K == TK.Semi) break;
                else if (x.Is("CASE")) caseDepth++;
                else if (x.Is("END") && caseDepth > 0) caseDepth--;
                else if (depth == 0 && caseDepth == 0 && x.K == TK.Word && StmtStart.Contains(x.T))
                {
                    string u = x.U;
                    var prev = r.Count > 0 ? r[r.Count - 1] : null;
                    bool cont = false;
                    if (u == "SELECT" && (prev != null && (prev.Is("UNION") || prev.Is("ALL") || prev.Is("EXCEPT") || prev.Is("INTERSECT") || prev.Is("AS")))) cont = true;
                    else if (u == "SELECT" && !selectTaken && (h == "INSERT" || h == "WITH")) { cont = true; selectTaken = true; }
                    else if (u == "SET" && !setTaken && h == "UPDATE") { cont = true; setTaken = true; }
                    else if ((u == "DELETE" || u == "UPDATE") && prev != null && prev.Is("ON")) cont = true;
                    else if (isDdl && u != "IF" && u != "BEGIN" && u != "END" && u != "ELSE" && u != "INSERT" && u != "UPDATE" && u != "DELETE" && u != "DECLARE" && u != "PRINT" && u != "EXEC" && u != "EXECUTE" && u != "GO" && !(u == "SELECT" && !(prev != null && prev.Is("AS")))) cont = true;
                    else if (u == "WITH" && h != "CREATE") cont = true;
                    if (!cont) break;
                }
                r.Add(x); i++;
            }
            return r;
        }
    }
}

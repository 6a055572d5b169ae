// Stand-in for SQL Server (not the real product): turns one T-SQL statement (tokens) into SQLite's
// dialect: [dbo]. prefixes, TOP, ISNULL, CONVERT/CAST, LEFT/RIGHT/LEN, + on strings, SCOPE_IDENTITY,
// OBJECT_ID, table hints, CREATE TABLE/ALTER TABLE/CREATE INDEX.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Text;

namespace SqlServerStandIn
{
    public class Translator
    {
        readonly Database _db;
        readonly Func<string, bool> _isTextVar;
        public int TranCount;
        public Translator(Database db, Func<string, bool> isTextVar) { _db = db; _isTextVar = isTextVar; }

        static readonly HashSet<string> Hints = new HashSet<string>(StringComparer.OrdinalIgnoreCase)
        { "NOLOCK", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READPAST", "XLOCK", "TABLOCK", "TABLOCKX", "PAGLOCK", "READUNCOMMITTED", "READCOMMITTED", "NOWAIT", "SERIALIZABLE", "REPEATABLEREAD", "INDEX" };

        /// <summary>Token-level rewrites common to all statements.</summary>
        public List<Tok> Rewrite(List<Tok> src)
        {
            var t = new List<Tok>(src);
            // table hints: WITH (NOLOCK), (NOLOCK)
            for (int k = 0; k < t.Count; k++)
            {
                if (t[k].K == TK.LParen && k + 1 < t.Count && t[k + 1].K == TK.Word && Hints.Contains(t[k + 1].T)
                    && k > 0 && (t[k - 1].Is("WITH") || t[k - 1].K == TK.Word || t[k - 1].K == TK.Quoted))
                {
                    // The hint and its parentheses are dropped, so NOLOCK, UPDLOCK and the rest
                    // change nothing here, unlike SQL Server, which applies them to locking.
                    int e = Match(t, k);
                    int s = t[k - 1].Is("WITH") ? k - 1 : k;
                    t.RemoveRange(s, e - s + 1);
                    k = s - 1;
                }
            }
            // schema and database prefixes
            for (int k = 0; k + 1 < t.Count; k++)
            {
                if ((t[k].K == TK.Word || t[k].K == TK.Quoted) && t[k + 1].K == TK.Dot)
                {
                    if (t[k].T.Equals("dbo", StringComparison.OrdinalIgnoreCase) && k + 2 < t.Count && t[k + 2].K != TK.Dot)
                    { t.RemoveRange(k, 2); k--; continue; }
                    if (t[k].T.Equals(_db.Name, StringComparison.OrdinalIgnoreCase) && k + 2 < t.Count)
                    {
                        if (t[k + 2].K == TK.Dot) { t.RemoveRange(k, 3); k--; continue; }
                        if (t[k + 2].T.Equals("dbo", StringComparison.OrdinalIgnoreCase)) { t.RemoveRange(k, 4); k--; continue; }
                    }
                    if ((t[k].T.Equals("sys", StringComparison.OrdinalIgnoreCase) || t[k].T.Equals("INFORMATION_SCHEMA", StringComparison.OrdinalIgnoreCase)) && k + 2 < t.Count)
                    {
                        t[k] = new Tok(TK.Word, t[k].T + "_" + t[k + 2].T); t.RemoveRange(k + 1, 2); continue;
                    }
                }
            }
            for (int k = 0; k < t.Count; k++)
            {
                var x = t[k];
                bool call = k + 1 < t.Count && t[k + 1].K == TK.LParen;
                if (x.K == TK.SysVar)
                {
                    string u = x.T.ToUpperInvariant();
                    // @@ERROR and unlisted variables always read 0 here; @@IDENTITY becomes
                    // last_insert_rowid(), which SQLite restores after a trigger ends, so it
                    // misses rows a trigger inserted, unlike SQL Server.
                    t[k] = u == "@@IDENTITY" ? W("last_insert_rowid()") : u == "@@ROWCOUNT" ? W("changes()") : u == "@@TRANCOUNT" ? new Tok(TK.Num, TranCount.ToString(CultureInfo.InvariantCulture))
                        : u == "@@ERROR" ? new Tok(TK.Num, "0") : u == "@@VERSION" ? new Tok(TK.Str, "Microsoft SQL Server (stand-in on SQLite)") : new Tok(TK.Num, "0");
                    continue;
                }
                // A date literal compared with a column or given as a value ('20260305', '2026-03-05 13:30')
                // takes the form the stand-in stores dates in, as SQL Server converts it to datetime.
                if (x.K == TK.Str && k > 0 && (t[k - 1].K == TK.Op && t[k - 1].T != "+" && t[k - 1].T != "-" || t[k - 1].Is("BETWEEN") || t[k - 1].Is("AND") || t[k - 1].K == TK.Comma || t[k - 1].K == TK.LParen))
                {
                    DateTime d;
                    // Only the token before the literal is checked, not the type it meets, so a
                    // date-shaped string bound for a text column or a function is rewritten too,
                    // where SQL Server keeps it as written; formats outside DateLiterals stay
                    // unchanged.
                    if (DateTime.TryParseExact(x.T.Trim(), DateLiterals, CultureInfo.InvariantCulture, DateTimeStyles.None, out d) && d.Year >= 1753)
                        t[k] = new Tok(TK.Str, ColType.DateText(d));
                    continue;
                }
                if (x.K != TK.Word || !call) continue;
                switch (x.U)
                {
                    case "ISNULL": t[k] = W("IFNULL"); break;
                    case "LEFT": t[k] = W("TSQL_LEFT"); break;
                    case "RIGHT": t[k] = W("TSQL_RIGHT"); break;
                    case "LEN": t[k] = W("TSQL_LEN"); break;
                    case "SCOPE_IDENTITY": { int e = Match(t, k + 1); t.RemoveRange(k, e - k + 1); t.Insert(k, W("last_insert_rowid()")); break; }
                    case "DATEADD": case "DATEDIFF": case "DATEPART": case "DATENAME":
                        if (k + 2 < t.Count && t[k + 2].K == TK.Word) t[k + 2] = new Tok(TK.Str, t[k + 2].T);
                        break;
                    case "CONVERT":
                        {
                            int e = k + 2; int depth = 0; var type = new StringBuilder();
                            while (e < t.Count && !(depth == 0 && (t[e].K == TK.Comma || t[e].K == TK.RParen)))
                            { if (t[e].K == TK.LParen) depth++; else if (t[e].K == TK.RParen) depth--; type.Append(t[e].T); e++; }
                            t.RemoveRange(k + 2, e - (k + 2));
                            t.Insert(k + 2, new Tok(TK.Str, type.ToString()));
                            t[k] = W("TSQL_CONVERT");
                            break;
                        }
                    case "CAST":
                        {
                            int e = Match(t, k + 1);
                            int asAt = -1, depth = 0;
                            for (int j = k + 2; j < e; j++)
                            {
                                if (t[j].K == TK.LParen) depth++; else if (t[j].K == TK.RParen) depth--;
                                else if (depth == 0 && t[j].Is("AS")) asAt = j;
                            }
                            if (asAt < 0) break;
                            string type = string.Concat(t.Skip(asAt + 1).Take(e - asAt - 1).Select(y => y.T));
                            t.RemoveRange(asAt, e - asAt);
                            t[k] = W("TSQL_CONVERT");
                            t.Insert(k + 2, new Tok(TK.Str, type));
                            t.Insert(k + 3, new Tok(TK.Comma, ","));
                            break;
                        }
                    case "OBJECT_ID":
                        if (k + 2 < t.Count && t[k + 2].K == TK.Str)
                        {
                            int e = Match(t, k + 1);
                            // The result is the name's rowid in sqlite_master, matched without
                            // case among tables, views and triggers only; any second argument and
                            // any schema in the name are dropped, where SQL Server gives an id for
                            // any kind of object and can filter by the type given.
                            string name = CleanName(t[k + 2].T);
                            t.RemoveRange(k, e - k + 1);
                            t.InsertRange(k, TSql.Tokenize("(SELECT rowid FROM sqlite_master WHERE name = '" + name.Replace("'", "''") + "' COLLATE NOCASE AND type IN ('table','view','trigger'))"));
                        }
                        break;
                    case "IDENT_CURRENT":
                        if (k + 2 < t.Count && t[k + 2].K == TK.Str)
                        {
                            int e = Match(t, k + 1);
                            // sqlite_sequence only has rows for AUTOINCREMENT tables after an
                            // insert, so this gives NULL for an identity column that is not the
                            // single key and for a table never inserted into, where SQL Server
                            // gives the current identity or the seed.
                            string name = CleanName(t[k + 2].T);
                            t.RemoveRange(k, e - k + 1);
                            t.InsertRange(k, TSql.Tokenize("(SELECT seq FROM sqlite_sequence WHERE name = '" + name.Replace("'", "''") + "' COLLATE NOCASE)"));
                        }
                        break;
                }
            }
            // 'True' / 'False' compared with or set to a bit column is 1 / 0, as SQL Server converts it
            for (int k = 0; k + 2 < t.Count; k++)
                if (t[k].K == TK.Word && _db.IsBitColumn(t[k].T) && t[k + 1].K == TK.Op && (t[k + 1].T == "=" || t[k + 1].T == "<>" || t[k + 1].T == "!=")
                    && t[k + 2].K == TK.Str && (t[k + 2].T.Equals("True", StringComparison.OrdinalIgnoreCase) || t[k + 2].T.Equals("False", StringComparison.OrdinalIgnoreCase)))
                    t[k + 2] = new Tok(TK.Num, t[k + 2].T.Equals("True", StringComparison.OrdinalIgnoreCase) ? "1" : "0");
            return t;
        }

        /// <summary>A name as OBJECT_ID takes it ('[dbo].[T]') reduced to the table's name.</summary>
        public static string CleanName(string s)
        {
            var parts = s.Split('.');
            return parts[parts.Length - 1].Trim().Trim('[', ']', '"');
        }

        static Tok W(string s) => new Tok(TK.Word, s);
        static readonly string[] DateLiterals = { "yyyyMMdd", "yyyyMMdd HH:mm:ss", "yyyyMMdd HH:mm:ss.FFF", "yyyyMMdd HH:mm", "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.FFF", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-dd HH:mm" };

        public static int Match(List<Tok> t, int open)
        {
            int depth = 0;
            for (int j = open; j < t.Count; j++)
            {
                if (t[j].K == TK.LParen) depth++;
                else if (t[j].K == TK.RParen) { depth--; if (depth == 0) return j; }
            }
            return t.Count - 1;
        }

        bool IsTextOperand(List<Tok> t, int j)
        {
            if (j < 0 || j >= t.Count) return false;
            var x = t[j];
            if (x.K == TK.Str) return true;
            if (x.K == TK.Var) return _isTextVar(x.T);
            if (x.K == TK.Word || x.K == TK.Quoted)
            {
                if (x.K == TK.Word && j + 1 < t.Count && t[j + 1].K == TK.LParen)
                {
                    string u = x.U;
                    return u == "TSQL_LEFT" || u == "TSQL_RIGHT" || u == "SUBSTRING" || u == "LTRIM" || u == "RTRIM" || u == "UPPER" || u == "LOWER" || u == "REPLACE" || u == "REPLICATE" || u == "SPACE" || u == "STR";
                }
                if (j > 0 && t[j - 1].K == TK.Dot) return _db.IsTextColumn(x.T);
                if (j + 1 < t.Count && t[j + 1].K == TK.Dot) return false;
                return _db.IsTextColumn(x.T);
            }
            if (x.K == TK.RParen)
            {
                // (…) or f(…): look at what opens it
                int depth = 0;
                for (int o = j; o >= 0; o--)
                {
                    if (t[o].K == TK.RParen) depth++;
                    else if (t[o].K == TK.LParen) { depth--; if (depth == 0) { if (o > 0 && t[o - 1].K == TK.Word) { if (t[o - 1].Is("TSQL_CONVERT") && o + 1 < t.Count && t[o + 1].K == TK.Str) return t[o + 1].T.ToLowerInvariant().Contains("char"); if (t[o - 1].Is("IFNULL") || t[o - 1].Is("COALESCE")) return IsTextOperand(t, j - 1); return IsTextOperand(t, o - 1); } return IsTextOperand(t, j - 1); } }
                }
            }
            return false;
        }

        /// <summary>SQLite text of a translated statement or expression.</summary>
        public string Emit(List<Tok> t)
        {
            var sb = new StringBuilder();
            var limits = new Dictionary<int, string>();
            int depth = 0;
            // '+' between strings: decide for whole chains at the same depth
            var concat = new bool[t.Count];
            // The choice rests on neighbouring tokens rather than types, so a string and a number
            // joined with + become text here, where SQL Server converts the string to a number.
            for (int k = 0; k < t.Count; k++)
                if (t[k].K == TK.Op && t[k].T == "+" && (IsTextOperand(t, k - 1) || IsTextOperand(t, k + 1))) concat[k] = true;
            for (int k = 0; k < t.Count; k++)
            {
                var x = t[k];
                if (x.K == TK.LParen) { depth++; sb.Append(" ("); continue; }
                if (x.K == TK.RParen)
                {
                    if (limits.TryGetValue(depth, out var lim)) { sb.Append(" LIMIT ").Append(lim); limits.Remove(depth); }
                    depth--; sb.Append(')'); continue;
                }
                if (x.Is("TOP") && k > 0 && (t[k - 1].Is("SELECT") || t[k - 1].Is("DISTINCT")))
                {
                    string n;
                    if (k + 1 < t.Count && t[k + 1].K == TK.LParen) { int e = Match(t, k + 1); n = Emit(t.GetRange(k + 2, e - k - 2)); k = e; }
                    else { n = t[k + 1].T; k++; }
                    // PERCENT becomes LIMIT -1, which SQLite reads as no limit, so every row comes
                    // back, and WITH TIES is skipped, so rows tied with the last are left out,
                    // unlike SQL Server.
                    if (k + 1 < t.Count && t[k + 1].Is("PERCENT")) { k++; n = "-1"; }
                    if (k + 2 < t.Count && t[k + 1].Is("WITH") && t[k + 2].Is("TIES")) k += 2;
                    limits[depth] = n;
                    continue;
                }
                sb.Append(' ');
                switch (x.K)
                {
                    case TK.Str: sb.Append('\'').Append(x.T.Replace("'", "''")).Append('\''); break;
                    case TK.Quoted: sb.Append('"').Append(x.T.Replace("\"", "\"\"")).Append('"'); break;
                    case TK.Word:
                        if (x.T.StartsWith("#")) sb.Append('"').Append(x.T).Append('"'); else sb.Append(x.T);
                        break;
                    case TK.Op: sb.Append(concat[k] ? "||" : x.T); break;
                    default: sb.Append(x.T); break;
                }
            }
            if (limits.TryGetValue(depth, out var l0)) sb.Append(" LIMIT ").Append(l0);
            return sb.ToString().Trim();
        }

        // ---- DDL ----

        static readonly HashSet<string> TextTypes = new HashSet<string>(StringComparer.OrdinalIgnoreCase) { "char", "nchar", "varchar", "nvarchar", "text", "ntext", "sysname", "xml" };

        /// <summary>CREATE TABLE in SQLite's form; identity columns become INTEGER PRIMARY KEY AUTOINCREMENT where they are the key.</summary>
        public List<string> CreateTable(List<Tok> t)
        {
            // t: CREATE TABLE name ( ... ) [ON ...]
            int k = 2;
            var nameToks = new List<Tok>();
            while (k < t.Count && t[k].K != TK.LParen) nameToks.Add(t[k++]);
            string table = nameToks.Last().T;
            bool temp = table.StartsWith("#");
            int end = Match(t, k);
            var elems = SplitTop(t.GetRange(k + 1, end - k - 1));
            var cols = new List<ColumnDef>();
            var constraints = new List<string>();
            List<string> pk = null;
            foreach (var e in elems)
            {
                if (e.Count == 0) continue;
                int p = 0;
                if (e[0].Is("CONSTRAINT")) p = 2;
                if (p < e.Count && (e[p].Is("PRIMARY") || e[p].Is("UNIQUE")))
                {
                    bool isPk = e[p].Is("PRIMARY");
                    int o = e.FindIndex(p, y => y.K == TK.LParen);
                    if (o < 0) continue;
                    int c = Match(e, o);
                    var names = SplitTop(e.GetRange(o + 1, c - o - 1)).Select(g => g[0].T).ToList();
                    if (isPk) pk = names; else constraints.Add("UNIQUE (" + string.Join(", ", names.Select(Q)) + ")");
                    continue;
                }
                // FOREIGN KEY, CHECK and INDEX elements and named constraints other than keys are
                // dropped, so none of them is enforced here, unlike SQL Server.
                if (p > 0 || e[0].Is("FOREIGN") || e[0].Is("CHECK") || e[0].Is("INDEX")) continue;
                var cd = Column(e);
                if (cd.PrimaryKey) pk = new List<string> { cd.Name };
                cols.Add(cd);
            }
            var ident = cols.FirstOrDefault(c => c.Identity);
            bool identIsKey = ident != null && pk != null && pk.Count == 1 && pk[0].Equals(ident.Name, StringComparison.OrdinalIgnoreCase);
            var sb = new StringBuilder("CREATE " + (temp ? "TEMP " : "") + "TABLE " + Q(table) + " (");
            var parts = new List<string>();
            foreach (var c in cols)
            {
                if (c == ident && identIsKey) { parts.Add(Q(c.Name) + " INTEGER PRIMARY KEY AUTOINCREMENT"); continue; }
                parts.Add(c.Sql);
            }
            if (pk != null && !identIsKey) parts.Add("PRIMARY KEY (" + string.Join(", ", pk.Select(Q)) + ")");
            parts.AddRange(constraints);
            sb.Append(string.Join(", ", parts)).Append(')');
            var r = new List<string> { sb.ToString() };
            if (ident != null && !identIsKey)
                r.Add("CREATE TRIGGER " + Q(table + "_identity") + " AFTER INSERT ON " + Q(table) + " WHEN NEW." + Q(ident.Name) + " IS NULL BEGIN UPDATE " + Q(table) + " SET " + Q(ident.Name) + " = NEW.rowid WHERE rowid = NEW.rowid; END");
            return r;
        }

        public class ColumnDef { public string Name, Sql; public bool Identity, PrimaryKey; }

        public ColumnDef Column(List<Tok> e)
        {
            var cd = new ColumnDef { Name = e[0].T };
            int p = 1;
            string type = p < e.Count ? e[p].T : "sql_variant";
            p++;
            if (p < e.Count && e[p].K == TK.LParen)
            {
                int c = Match(e, p);
                string args = string.Concat(e.GetRange(p + 1, c - p - 1).Select(y => y.T.Equals("max", StringComparison.OrdinalIgnoreCase) ? "max" : y.T));
                type += "(" + args + ")";
                p = c + 1;
            }
            bool notNull = false; string def = null;
            while (p < e.Count)
            {
                var x = e[p];
                // Any seed and increment in IDENTITY(...) are skipped, so numbering follows
                // SQLite's rowid instead of the values SQL Server would use.
                if (x.Is("IDENTITY")) { cd.Identity = true; p++; if (p < e.Count && e[p].K == TK.LParen) p = Match(e, p) + 1; continue; }
                if (x.Is("NOT") && p + 1 < e.Count && e[p + 1].Is("NULL")) { notNull = true; p += 2; continue; }
                if (x.Is("PRIMARY")) { cd.PrimaryKey = true; p += 2; while (p < e.Count && (e[p].Is("CLUSTERED") || e[p].Is("NONCLUSTERED"))) p++; continue; }
                if (x.Is("CONSTRAINT")) { p += 2; continue; }
                if (x.Is("DEFAULT"))
                {
                    p++;
                    int s = p;
                    if (p < e.Count && e[p].K == TK.LParen) p = Match(e, p) + 1;
                    else { if (p < e.Count && e[p].K == TK.Op) p++; p++; if (p < e.Count && e[p].K == TK.LParen) p = Match(e, p) + 1; }
                    def = "(" + Emit(Rewrite(e.GetRange(s, p - s))) + ")";
                    continue;
                }
                if (x.Is("COLLATE")) { p += 2; continue; }
                if (x.Is("REFERENCES")) { p += 2; if (p < e.Count && e[p].K == TK.LParen) p = Match(e, p) + 1; continue; }
                if (x.Is("CHECK")) { p++; if (p < e.Count && e[p].K == TK.LParen) p = Match(e, p) + 1; continue; }
                p++;
            }
            string baseType = type.Split('(')[0];
            string sqlType = type.Replace("(max)", "(2147483647)").Replace("(MAX)", "(2147483647)").Replace("(Max)", "(2147483647)");
            cd.Sql = Q(cd.Name) + " " + sqlType + (notNull && !cd.Identity ? " NOT NULL" : "") + (def != null ? " DEFAULT " + def : "") + (TextTypes.Contains(baseType) ? " COLLATE NOCASE" : "");
            return cd;
        }

        public static List<List<Tok>> SplitTop(List<Tok> t)
        {
            var r = new List<List<Tok>>(); var cur = new List<Tok>(); int depth = 0;
            foreach (var x in t)
            {
                if (x.K == TK.LParen) depth++; else if (x.K == TK.RParen) depth--;
                if (depth == 0 && x.K == TK.Comma) { r.Add(cur); cur = new List<Tok>(); continue; }
                cur.Add(x);
            }
            if (cur.Count > 0) r.Add(cur);
            return r;
        }

        public static string Q(string s) => "\"" + s.Replace("\"", "\"\"") + "\"";

        /// <summary>ALTER TABLE: ADD columns one by one; other changes are kept out (SQLite keeps no types to change).</summary>
        public List<string> AlterTable(List<Tok> t)
        {
            string table = t[2].T;
            int k = 3;
            var r = new List<string>();
            if (k < t.Count && t[k].Is("ADD"))
            {
                k++;
                if (k < t.Count && (t[k].Is("CONSTRAINT") || t[k].Is("PRIMARY") || t[k].Is("FOREIGN") || t[k].Is("UNIQUE") || t[k].Is("CHECK") || t[k].Is("DEFAULT"))) return r;
                if (k < t.Count && t[k].Is("COLUMN")) k++;
                foreach (var e in SplitTop(t.GetRange(k, t.Count - k)))
                {
                    var cd = Column(e);
                    string sql = cd.Sql;
                    // A NOT NULL column added without a default is added as nullable here, where
                    // SQL Server keeps the constraint or refuses the change.
                    if (sql.Contains(" NOT NULL") && !sql.Contains(" DEFAULT ")) sql = sql.Replace(" NOT NULL", "");
                    r.Add("ALTER TABLE " + Q(table) + " ADD COLUMN " + sql);
                }
                return r;
            }
            if (k + 1 < t.Count && t[k].Is("DROP") && t[k + 1].Is("COLUMN"))
            {
                foreach (var e in SplitTop(t.GetRange(k + 2, t.Count - k - 2)))
                    r.Add("ALTER TABLE " + Q(table) + " DROP COLUMN " + Q(e[0].T));
            }
            return r;
        }

        /// <summary>CREATE [UNIQUE] [CLUSTERED] INDEX name ON table (cols) in SQLite's form.</summary>
        public List<string> CreateIndex(List<Tok> t)
        {
            bool unique = t.Any(x => x.Is("UNIQUE"));
            int at = t.FindIndex(x => x.Is("INDEX"));
            int on = t.FindIndex(x => x.Is("ON"));
            if (at < 0 || on < 0) return new List<string>();
            string name = t[at + 1].T, table = t[on + 1].T;
            int o = t.FindIndex(on, x => x.K == TK.LParen);
            int c = Match(t, o);
            var cols = SplitTop(t.GetRange(o + 1, c - o - 1)).Select(g => Q(g[0].T) + (g.Count > 1 && g[1].Is("DESC") ? " DESC" : ""));
            // IF NOT EXISTS makes a repeated index name a silent no-op, where SQL Server fails;
            // INCLUDE columns, filters and CLUSTERED are dropped.
            return new List<string> { "CREATE " + (unique ? "UNIQUE " : "") + "INDEX IF NOT EXISTS " + Q(table + "_" + name) + " ON " + Q(table) + " (" + string.Join(", ", cols) + ")" };
        }
    }
}

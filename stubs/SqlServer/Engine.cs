// Stand-in for SQL Server (not the real product): runs the statements of a batch or RPC call on the
// session's SQLite connection and writes the results as TDS tokens (COLMETADATA, ROW, DONE, ERROR).
using System;
using System.Collections.Generic;
using System.Linq;
using Microsoft.Data.Sqlite;
using SQLitePCL;

namespace SqlServerStandIn
{
    public class SqlError : Exception
    {
        public int Number; public byte Class;
        public SqlError(int number, byte cls, string msg) : base(msg) { Number = number; Class = cls; }
    }

    public class Engine : IDisposable
    {
        readonly Database _db;
        readonly int _spid;
        readonly SqliteConnection _conn;
        readonly sqlite3 _h;
        readonly Translator _tr;
        readonly Dictionary<string, Param> _vars = new Dictionary<string, Param>(StringComparer.OrdinalIgnoreCase);
        Dictionary<string, Param> _params;
        bool _noCount, _fmtOnly, _noBrowseTable;
        // the table and column each result column comes from (null for an expression), for browse information
        List<(string table, string column)> _origins;
        int _tranCount;
        long _tranId;
        static long _tranSeq;
        bool _inProc;

        public Engine(Database db, int spid)
        {
            _db = db; _spid = spid;
            _conn = new SqliteConnection(db.ConnectionString);
            _conn.Open();
            _h = _conn.Handle;
            // A lock held by another connection is waited on for at most 30 seconds and then
            // surfaces as error 1222, whereas SQL Server by default waits with no limit
            // (LOCK_TIMEOUT -1).
            raw.sqlite3_busy_timeout(_h, 30000);
            Functions.Register(_conn, db);
            _tr = new Translator(db, IsTextVar);
        }

        public void Dispose()
        {
            try { if (_tranCount > 0) Exec("ROLLBACK"); } catch { }
            _conn.Dispose();
        }

        bool IsTextVar(string name)
        {
            return (_params != null && _params.TryGetValue(name, out var p) && (p.IsText || p.Value is string)) || (_vars.TryGetValue(name, out var v) && v.IsText);
        }

        byte DoneToken => _inProc ? TokenWriter.TokDoneInProc : TokenWriter.TokDone;
        int InXact => _tranCount > 0 ? TokenWriter.DoneInXact : 0;

        public static void WriteError(TokenWriter w, int number, byte cls, string msg, byte doneToken, bool final)
        {
            w.Message(true, number == 0 ? 50000 : number, 1, cls, msg, "STANDIN", 1);
            w.Done(doneToken, TokenWriter.DoneError | (final ? 0 : TokenWriter.DoneMore), 0, 0);
        }

        /// <summary>Runs a batch; returns the error text when one stopped it.</summary>
        public string RunBatch(TokenWriter w, string sql, Dictionary<string, Param> ps, bool inProc)
        {
            _params = ps; _inProc = inProc;
            try
            {
                // The first error ends the whole batch, whereas in SQL Server many errors, such as
                // a duplicate key (2627), end only their own statement and the batch goes on
                // unless XACT_ABORT is on.
                var stmts = TSql.Parse(TSql.Tokenize(sql));
                foreach (var s in stmts) Run(w, s);
                if (!inProc) w.Done(TokenWriter.TokDone, InXact, 0, 0);
                return null;
            }
            catch (SqlError e)
            {
                w.Message(true, e.Number, 1, e.Class, e.Message, "STANDIN", 1);
                w.Done(inProc ? TokenWriter.TokDoneInProc : TokenWriter.TokDone, TokenWriter.DoneError | InXact | (inProc ? TokenWriter.DoneMore : 0), 0, 0);
                return e.Message;
            }
            finally { _inProc = false; }
        }

        public void RunRpc(TokenWriter w, string proc, List<Param> ps)
        {
            string p = proc.ToLowerInvariant();
            int status = 0;
            if (p == "sp_executesql" || p == "sys.sp_executesql")
            {
                string sql = ps.Count > 0 ? ps[0].Value as string : "";
                var named = new Dictionary<string, Param>(StringComparer.OrdinalIgnoreCase);
                // The second argument, the parameter definition list, is skipped, so types come
                // from the values sent and no OUTPUT parameter is sent back, whereas SQL Server
                // declares each parameter from that list and returns output values.
                foreach (var x in ps.Skip(2)) named[x.Name] = x;
                if (RunBatch(w, sql ?? "", named, true) != null) status = 1;
            }
            else if (p == "sp_reset_connection") { }
            else
            {
                // Only sp_executesql is run. sp_reset_connection has no effect, so SET options,
                // variables and an open transaction stay on the session, although SQL Server
                // resets them. Any other name gives 2812, including procedures made with CREATE
                // PROCEDURE, which is not stored here.
                w.Message(true, 2812, 1, 16, "Could not find stored procedure '" + proc + "'.", "STANDIN", 1);
                status = 1;
            }
            w.ReturnStatus(status);
            w.Done(TokenWriter.TokDoneProc, (status != 0 ? TokenWriter.DoneError : 0) | InXact, 0xE0, 0);
        }

        // ---- transactions ----

        byte[] Descriptor(long id) => BitConverter.GetBytes(id);

        public void Begin(TokenWriter w)
        {
            if (_tranCount == 0)
            {
                // Deferred, as SQL Server's BEGIN TRANSACTION takes no lock until a statement needs one.
                Exec("BEGIN");
                _tranId = System.Threading.Interlocked.Increment(ref _tranSeq);
                w.EnvChangeBytes(8, Descriptor(_tranId), new byte[0]);
            }
            _tranCount++;
        }

        public void Commit(TokenWriter w)
        {
            if (_tranCount == 0) throw new SqlError(3902, 16, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.");
            _tranCount--;
            if (_tranCount == 0) { Exec("COMMIT"); w.EnvChangeBytes(9, new byte[0], Descriptor(_tranId)); }
        }

        public void Rollback(TokenWriter w)
        {
            if (_tranCount == 0) throw new SqlError(3903, 16, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.");
            _tranCount = 0;
            Exec("ROLLBACK");
            w.EnvChangeBytes(10, new byte[0], Descriptor(_tranId));
        }

        void Exec(string sql)
        {
            int rc = raw.sqlite3_exec(_h, sql);
            if (rc != raw.SQLITE_OK) throw Error(rc);
        }

        SqlError Error(int rc)
        {
            string msg = raw.sqlite3_errmsg(_h).utf8_to_string() ?? ("SQLite error " + rc);
            int ext = raw.sqlite3_extended_errcode(_h);
            if (ext == raw.SQLITE_CONSTRAINT_PRIMARYKEY || ext == raw.SQLITE_CONSTRAINT_UNIQUE)
                return new SqlError(2627, 14, "Violation of PRIMARY KEY or UNIQUE constraint. Cannot insert duplicate key. (" + msg + ")");
            if (ext == raw.SQLITE_CONSTRAINT_NOTNULL)
                return new SqlError(515, 16, "Cannot insert the value NULL into a column; column does not allow nulls. (" + msg + ")");
            if (msg.StartsWith("no such table")) return new SqlError(208, 16, "Invalid object name '" + msg.Substring(msg.IndexOf(':') + 1).Trim() + "'.");
            if (msg.StartsWith("no such column")) return new SqlError(207, 16, "Invalid column name '" + msg.Substring(msg.IndexOf(':') + 1).Trim() + "'.");
            if (msg.Contains("already exists")) return new SqlError(2714, 16, "There is already an object named in the database. (" + msg + ")");
            if (rc == raw.SQLITE_BUSY || rc == raw.SQLITE_LOCKED) return new SqlError(1222, 16, "Lock request time out period exceeded. (" + msg + ")");
            if (msg.Contains("syntax error")) return new SqlError(102, 15, "Incorrect syntax: " + msg);
            return new SqlError(50000, 16, msg);
        }

        // ---- statements ----

        void Run(TokenWriter w, Stmt s)
        {
            switch (s)
            {
                case NoopStmt _: return;
                case BlockStmt b: foreach (var x in b.Body) Run(w, x); return;
                case TranStmt t:
                    if (t.What == "BEGIN") Begin(w); else if (t.What == "COMMIT") Commit(w); else Rollback(w);
                    w.Done(DoneToken, TokenWriter.DoneMore | InXact, 0, 0);
                    return;
                case SetOptionStmt o:
                    if (o.Option == "NOCOUNT") _noCount = o.On;
                    else if (o.Option == "FMTONLY") _fmtOnly = o.On;
                    else if (o.Option == "NO_BROWSETABLE") _noBrowseTable = o.On;
                    return;
                case DeclareStmt d:
                    foreach (var v in d.Vars)
                    {
                        var ct = ColType.FromDeclared(v.type);
                        var p = new Param { Name = v.name, IsText = ct != null && ct.IsText };
                        if (v.init != null) p.Value = Scalar(v.init);
                        _vars[v.name] = p;
                    }
                    return;
                case SetVarStmt sv:
                    {
                        if (!_vars.TryGetValue(sv.Var, out var p)) throw new SqlError(137, 15, "Must declare the scalar variable \"" + sv.Var + "\".");
                        p.Value = Scalar(sv.Expr);
                        return;
                    }
                case IfStmt i:
                    {
                        var cond = new List<Tok>(); cond.AddRange(TSql.Tokenize("SELECT CASE WHEN")); cond.AddRange(i.Cond); cond.AddRange(TSql.Tokenize("THEN 1 ELSE 0 END"));
                        bool yes = ColType.ToLong(Query(cond).rows[0][0] ?? 0L) != 0;
                        if (yes) Run(w, i.Then); else if (i.Else != null) Run(w, i.Else);
                        return;
                    }
                case SqlStmt q: RunSql(w, q.Toks); return;
            }
        }

        object Scalar(List<Tok> expr)
        {
            var t = new List<Tok> { new Tok(TK.Word, "SELECT") };
            if (expr.Count > 0 && expr[0].Is("SELECT")) { t.Add(new Tok(TK.LParen, "(")); t.AddRange(expr); t.Add(new Tok(TK.RParen, ")")); }
            else t.AddRange(expr);
            var r = Query(t);
            return r.rows.Count > 0 ? r.rows[0][0] : null;
        }

        (List<string> names, List<ColType> types, List<object[]> rows) Query(List<Tok> t)
        {
            var res = Execute(_tr.Emit(_tr.Rewrite(t)), out _);
            return res ?? (new List<string>(), new List<ColType>(), new List<object[]>());
        }

        void RunSql(TokenWriter w, List<Tok> toks)
        {
            string h = toks[0].U;
            if (h == "BACKUP") { Backup(toks); w.Done(DoneToken, TokenWriter.DoneMore | InXact, 0, 0); return; }
            _tr.TranCount = _tranCount;
            List<string> sqls;
            bool ddl = false;
            int curCmd = h == "SELECT" ? 0xC1 : h == "INSERT" ? 0xC3 : h == "DELETE" ? 0xC4 : h == "UPDATE" ? 0xC5 : 0xC6;
            var t = _tr.Rewrite(toks);
            if ((h == "EXEC" || h == "EXECUTE") && t.Count > 1)
            {
                if (t[1].K == TK.LParen)
                {
                    var inner = Scalar(t.GetRange(2, Translator.Match(t, 1) - 2));
                    var saved = _params; bool savedProc = _inProc;
                    foreach (var s in TSql.Parse(TSql.Tokenize(inner as string ?? ""))) Run(w, s);
                    _params = saved; _inProc = savedProc;
                    return;
                }
                throw new SqlError(2812, 16, "Could not find stored procedure '" + t[1].T + "'.");
            }
            // CREATE PROCEDURE, FUNCTION, TRIGGER, STATISTICS, LOGIN, USER, DATABASE and SCHEMA,
            // every ALTER other than ALTER TABLE, and DROP INDEX, PROCEDURE, FUNCTION, STATISTICS,
            // LOGIN and USER produce no SQLite statement and report success with nothing made or
            // removed, whereas SQL Server carries them out.
            if (h == "CREATE" && t.Count > 2 && (t[1].Is("TABLE"))) { sqls = _tr.CreateTable(t); ddl = true; }
            else if (h == "CREATE" && t.Any(x => x.Is("INDEX"))) { sqls = _tr.CreateIndex(t); ddl = true; }
            else if (h == "CREATE" && t.Count > 1 && (t[1].Is("PROCEDURE") || t[1].Is("PROC") || t[1].Is("FUNCTION") || t[1].Is("TRIGGER") || t[1].Is("STATISTICS") || t[1].Is("LOGIN") || t[1].Is("USER") || t[1].Is("DATABASE") || t[1].Is("SCHEMA"))) sqls = new List<string>();
            else if (h == "ALTER" && t.Count > 2 && t[1].Is("TABLE")) { sqls = _tr.AlterTable(t); ddl = true; }
            else if (h == "ALTER") sqls = new List<string>();
            else if (h == "DROP" && t.Count > 2 && t[1].Is("INDEX")) sqls = new List<string>();
            else if (h == "DROP" && t.Count > 2 && (t[1].Is("PROCEDURE") || t[1].Is("PROC") || t[1].Is("FUNCTION") || t[1].Is("STATISTICS") || t[1].Is("LOGIN") || t[1].Is("USER"))) sqls = new List<string>();
            else if (h == "TRUNCATE" && t.Count > 2) sqls = new List<string> { "DELETE FROM " + Translator.Q(t[2].T) };
            else if (h == "DELETE" && t.Count > 1 && !t[1].Is("FROM")) { t.Insert(1, new Tok(TK.Word, "FROM")); sqls = new List<string> { _tr.Emit(t) }; }
            else if (h == "INSERT" && t.Count > 1 && !t[1].Is("INTO")) { t.Insert(1, new Tok(TK.Word, "INTO")); sqls = new List<string> { _tr.Emit(t) }; }
            else if (h == "SELECT" && HasAssignments(t, out var targets)) { Assign(t, targets); return; }
            else { if (h == "DROP" || h == "CREATE") ddl = true; sqls = new List<string> { _tr.Emit(t) }; }

            foreach (var sql in sqls)
            {
                var res = Execute(sql, out long changes);
                if (res != null)
                {
                    WriteResult(w, res.Value.names, res.Value.types, res.Value.rows, _noBrowseTable ? _origins : null);
                    w.Done(DoneToken, TokenWriter.DoneMore | InXact | (_noCount ? 0 : TokenWriter.DoneCount), 0xC1, res.Value.rows.Count);
                }
                else
                    w.Done(DoneToken, TokenWriter.DoneMore | InXact | (_noCount || ddl || curCmd == 0xC6 ? 0 : TokenWriter.DoneCount), curCmd, changes);
            }
            if (ddl) _db.RefreshSchema();
        }

        /// <summary>BACKUP DATABASE name TO DISK = 'file': a copy of that database's SQLite file, written
        /// at the file (an existing file is replaced; the real server would add a backup set to it).</summary>
        void Backup(List<Tok> t)
        {
            if (t.Count < 6 || !t[1].Is("DATABASE") || !t[3].Is("TO") || !t[4].Is("DISK"))
                throw new SqlError(102, 15, "Incorrect syntax near 'BACKUP'.");
            var db = _db.Options.Find(t[2].T);
            if (db == null) throw new SqlError(911, 16, "Database '" + t[2].T + "' does not exist. Make sure that the name is entered correctly.");
            string file = t.FirstOrDefault(x => x.K == TK.Str)?.T ?? "";
            string dir = System.IO.Path.GetDirectoryName(System.IO.Path.GetFullPath(file == "" ? "." : file));
            if (file == "" || !System.IO.Directory.Exists(dir))
                throw new SqlError(3201, 16, "Cannot open backup device '" + file + "'. Operating system error 3(The system cannot find the path specified.).");
            if (System.IO.File.Exists(file)) System.IO.File.Delete(file);
            using (var c = new SqliteConnection(db.ConnectionString))
            {
                c.Open();
                using (var cmd = c.CreateCommand())
                {
                    cmd.CommandText = "VACUUM INTO $file";
                    cmd.Parameters.AddWithValue("$file", file);
                    cmd.ExecuteNonQuery();
                }
            }
        }

        /// <summary>SELECT @a = x, @b = y …: the select list names variables.</summary>
        bool HasAssignments(List<Tok> t, out List<(int at, string var)> targets)
        {
            targets = new List<(int, string)>();
            int depth = 0; bool atItemStart = true;
            for (int k = 1; k < t.Count; k++)
            {
                var x = t[k];
                if (depth == 0 && x.Is("FROM")) break;
                if (x.K == TK.LParen) depth++; else if (x.K == TK.RParen) depth--;
                if (depth == 0 && atItemStart && x.K == TK.Var && k + 1 < t.Count && t[k + 1].K == TK.Op && t[k + 1].T == "=") targets.Add((k, x.T));
                atItemStart = depth == 0 && (x.K == TK.Comma || x.Is("DISTINCT") || (x.Is("SELECT")));
                if (depth == 0 && k == 1 && !x.Is("TOP")) atItemStart = false;
                if (k == 1 && x.K == TK.Var && k + 1 < t.Count && t[k + 1].T == "=" && !targets.Any()) targets.Add((k, x.T));
            }
            return targets.Count > 0;
        }

        void Assign(List<Tok> t, List<(int at, string var)> targets)
        {
            var copy = new List<Tok>(t);
            foreach (var tg in targets.OrderByDescending(x => x.at)) copy.RemoveRange(tg.at, 2);
            var res = Execute(_tr.Emit(copy), out _);
            if (res == null || res.Value.rows.Count == 0) return;
            var row = res.Value.rows[res.Value.rows.Count - 1];
            for (int i = 0; i < targets.Count && i < row.Length; i++)
            {
                if (!_vars.TryGetValue(targets[i].var, out var p)) throw new SqlError(137, 15, "Must declare the scalar variable \"" + targets[i].var + "\".");
                p.Value = row[i];
            }
        }

        /// <summary>Runs one SQLite statement; returns its result set when it has columns.</summary>
        (List<string> names, List<ColType> types, List<object[]> rows)? Execute(string sql, out long changes)
        {
            changes = 0;
            int rc = raw.sqlite3_prepare_v2(_h, sql, out sqlite3_stmt st, out string tail);
            if (rc != raw.SQLITE_OK) throw Error(rc);
            if (st == null || st.IsInvalid) return null;
            try
            {
                int np = raw.sqlite3_bind_parameter_count(st);
                for (int i = 1; i <= np; i++)
                {
                    string name = raw.sqlite3_bind_parameter_name(st, i).utf8_to_string();
                    object v = null;
                    if (name != null && ((_params != null && _params.TryGetValue(name, out var p)) || _vars.TryGetValue(name, out p))) v = p.Value;
                    else if (name != null && name.StartsWith("@")) throw new SqlError(137, 15, "Must declare the scalar variable \"" + name + "\".");
                    switch (v)
                    {
                        case null: raw.sqlite3_bind_null(st, i); break;
                        case long l: raw.sqlite3_bind_int64(st, i, l); break;
                        case double d: raw.sqlite3_bind_double(st, i, d); break;
                        case string s: raw.sqlite3_bind_text(st, i, s); break;
                        case byte[] b: raw.sqlite3_bind_blob(st, i, b); break;
                        default: raw.sqlite3_bind_text(st, i, Convert.ToString(v, System.Globalization.CultureInfo.InvariantCulture)); break;
                    }
                }
                int nc = raw.sqlite3_column_count(st);
                if (nc == 0)
                {
                    if (_fmtOnly) return null;
                    rc = raw.sqlite3_step(st);
                    while (rc == raw.SQLITE_ROW) rc = raw.sqlite3_step(st);
                    if (rc != raw.SQLITE_DONE) throw Error(rc);
                    changes = raw.sqlite3_changes(_h);
                    return null;
                }
                var rows = new List<object[]>();
                if (!_fmtOnly)
                {
                    while ((rc = raw.sqlite3_step(st)) == raw.SQLITE_ROW)
                    {
                        var row = new object[nc];
                        for (int i = 0; i < nc; i++)
                        {
                            switch (raw.sqlite3_column_type(st, i))
                            {
                                case raw.SQLITE_INTEGER: row[i] = raw.sqlite3_column_int64(st, i); break;
                                case raw.SQLITE_FLOAT: row[i] = raw.sqlite3_column_double(st, i); break;
                                case raw.SQLITE_TEXT: row[i] = raw.sqlite3_column_text(st, i).utf8_to_string(); break;
                                case raw.SQLITE_BLOB: row[i] = raw.sqlite3_column_blob(st, i).ToArray(); break;
                                default: row[i] = null; break;
                            }
                        }
                        rows.Add(row);
                    }
                    if (rc != raw.SQLITE_DONE) throw Error(rc);
                }
                var names = new List<string>(); var types = new List<ColType>();
                _origins = new List<(string, string)>();
                for (int i = 0; i < nc; i++)
                {
                    string name = raw.sqlite3_column_name(st, i).utf8_to_string() ?? "";
                    string decl = raw.sqlite3_column_decltype(st, i).utf8_to_string();
                    string table = raw.sqlite3_column_table_name(st, i).utf8_to_string();
                    if (table == null && name.IndexOfAny(new[] { '(', ')', ' ', '*', '+', '-', '/', '\'', '|' }) >= 0) name = "";
                    _origins.Add((table, table == null ? null : raw.sqlite3_column_origin_name(st, i).utf8_to_string()));
                    names.Add(name);
                    types.Add(ColType.FromDeclared(decl) ?? ColType.Infer(rows, i));
                }
                return (names, types, rows);
            }
            finally { raw.sqlite3_finalize(st); }
        }

        /// <summary>SET NO_BROWSETABLE ON: TABNAME and COLINFO tokens name each column's base table,
        /// column and key part, as a command builder reads them.</summary>
        void WriteBrowseInfo(TokenWriter w, List<string> names, List<(string table, string column)> origins)
        {
            var tables = new List<string>();
            foreach (var o in origins) if (o.table != null && !tables.Contains(o.table)) tables.Add(o.table);
            var tn = new TokenWriter();
            foreach (var t in tables) { tn.Byte(1); tn.USVarChar(t); }
            w.Byte(0xA4); w.UShort(tn.Length); w.Bytes(tn.ToArray());
            var ci = new TokenWriter();
            for (int i = 0; i < origins.Count; i++)
            {
                var o = origins[i];
                int table = o.table == null ? 0 : tables.IndexOf(o.table) + 1;
                byte status = o.table == null ? (byte)0x04 : (byte)0;
                if (o.table != null && IsKeyColumn(o.table, o.column)) status |= 0x08;
                bool other = o.column != null && !string.Equals(o.column, names[i], StringComparison.Ordinal);
                if (other) status |= 0x20;
                ci.Byte((byte)(i + 1)); ci.Byte((byte)table); ci.Byte(status);
                if (other) ci.BVarChar(o.column);
            }
            w.Byte(0xA5); w.UShort(ci.Length); w.Bytes(ci.ToArray());
        }

        bool IsKeyColumn(string table, string column)
        {
            if (raw.sqlite3_prepare_v2(_h, "SELECT pk FROM pragma_table_info(?1) WHERE name = ?2", out sqlite3_stmt st, out string tail) != raw.SQLITE_OK) return false;
            raw.sqlite3_bind_text(st, 1, table); raw.sqlite3_bind_text(st, 2, column ?? "");
            try { return raw.sqlite3_step(st) == raw.SQLITE_ROW && raw.sqlite3_column_int(st, 0) > 0; }
            finally { raw.sqlite3_finalize(st); }
        }

        void WriteResult(TokenWriter w, List<string> names, List<ColType> types, List<object[]> rows, List<(string table, string column)> origins)
        {
            w.Byte(0x81);
            w.UShort(names.Count);
            // Every column is sent with user type 0 and flagged nullable and updatable whatever
            // its definition, whereas SQL Server sets these flags from each column, for example
            // for NOT NULL, identity or computed columns.
            for (int i = 0; i < names.Count; i++)
            {
                w.UInt(0);            // user type
                w.UShort(0x0009);     // nullable, read/write
                types[i].WriteTypeInfo(w);
                w.BVarChar(names[i]);
            }
            if (origins != null && origins.Count == names.Count) WriteBrowseInfo(w, names, origins);
            foreach (var r in rows)
            {
                w.Byte(0xD1);
                for (int i = 0; i < r.Length; i++) types[i].WriteValue(w, r[i]);
            }
        }
    }
}

// Stand-in for SQL Server (not the real product): one client connection: pre-login, login,
// SQL batches, RPC calls (sp_executesql with typed parameters) and transaction-manager requests.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Net.Sockets;
using System.Text;

namespace SqlServerStandIn
{
    public class Session
    {
        readonly TcpClient _client;
        Database _db;
        readonly int _spid;
        TdsStream _tds;
        Engine _engine;

        public Session(TcpClient client, Database db, int spid) { _client = client; _db = db; _spid = spid; }

        public void Run()
        {
            try
            {
                _client.NoDelay = true;
                _tds = new TdsStream(_client.GetStream());
                while (_tds.ReadMessage(out byte type, out byte status, out byte[] data))
                {
                    switch (type)
                    {
                        case PacketType.PreLogin: PreLogin(); break;
                        case PacketType.Login7: if (!Login(data)) return; break;
                        case PacketType.SqlBatch: Batch(data); break;
                        case PacketType.Rpc: Rpc(data); break;
                        case PacketType.TransactionManager: TransactionManager(data); break;
                        case PacketType.Attention:
                            {
                                var w = new TokenWriter();
                                w.Done(TokenWriter.TokDone, TokenWriter.DoneAttn, 0, 0);
                                _tds.WriteMessage(PacketType.Reply, w.ToArray(), _spid);
                                break;
                            }
                        default:
                            Send(w => Engine.WriteError(w, 0, 16, "Unsupported TDS packet type " + type, TokenWriter.TokDone, true));
                            break;
                    }
                }
            }
            catch (IOException) { }
            catch (SocketException) { }
            catch (ObjectDisposedException) { }
            catch (Exception e) { if (!_db.Options.Quiet) Console.Error.WriteLine("session " + _spid + ": " + e); }
            finally
            {
                _engine?.Dispose();
                try { _client.Close(); } catch { }
            }
        }

        void Send(Action<TokenWriter> build)
        {
            var w = new TokenWriter();
            build(w);
            _tds.WriteMessage(PacketType.Reply, w.ToArray(), _spid);
        }

        void PreLogin()
        {
            // Options: VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS, terminator.
            var opts = new List<(byte token, byte[] data)>
            {
                (0, new byte[] { 11, 0, 0x0B, 0xB8, 0, 0 }),
                (1, new byte[] { 2 }),
                (2, new byte[] { 0 }),
                (3, new byte[0]),
                (4, new byte[] { 0 }),
            };
            int off = opts.Count * 5 + 1;
            var ms = new MemoryStream();
            var body = new MemoryStream();
            foreach (var o in opts)
            {
                ms.WriteByte(o.token);
                ms.WriteByte((byte)(off >> 8)); ms.WriteByte((byte)off);
                ms.WriteByte((byte)(o.data.Length >> 8)); ms.WriteByte((byte)o.data.Length);
                body.Write(o.data, 0, o.data.Length);
                off += o.data.Length;
            }
            ms.WriteByte(0xFF);
            body.WriteTo(ms);
            _tds.WriteMessage(PacketType.Reply, ms.ToArray(), _spid);
        }

        static string LoginString(byte[] d, int at)
        {
            int ib = BitConverter.ToUInt16(d, at), cch = BitConverter.ToUInt16(d, at + 2);
            return cch == 0 ? "" : Encoding.Unicode.GetString(d, ib, cch * 2);
        }

        bool Login(byte[] d)
        {
            int packetSize = BitConverter.ToInt32(d, 8);
            byte flags2 = d[25];
            string user = LoginString(d, 40);
            int ibPwd = BitConverter.ToUInt16(d, 44), cchPwd = BitConverter.ToUInt16(d, 46);
            var pwd = new byte[cchPwd * 2];
            for (int i = 0; i < pwd.Length; i++)
            {
                byte b = (byte)(d[ibPwd + i] ^ 0xA5);
                pwd[i] = (byte)(((b << 4) & 0xF0) | (b >> 4));
            }
            string password = Encoding.Unicode.GetString(pwd);
            string database = LoginString(d, 68);
            var opt = _db.Options;
            var w = new TokenWriter();
            // Bit 0x80 of OptionFlags2 asks for integrated authentication, and this stub always
            // refuses it with error 18452, unlike SQL Server, which can accept Windows logins.
            if ((flags2 & 0x80) != 0)
            {
                w.Message(true, 18452, 1, 14, "Login failed. The login is from an untrusted domain and cannot be used with Integrated authentication.", "STANDIN", 1);
                w.Done(TokenWriter.TokDone, TokenWriter.DoneError, 0, 0);
                _tds.WriteMessage(PacketType.Reply, w.ToArray(), _spid);
                return false;
            }
            // Only the single user name and password held in the options are accepted, whereas SQL
            // Server checks the credentials against its own set of logins.
            if (!string.Equals(user, opt.User, StringComparison.OrdinalIgnoreCase) || password != opt.Password)
            {
                w.Message(true, 18456, 1, 14, "Login failed for user '" + user + "'.", "STANDIN", 1);
                w.Done(TokenWriter.TokDone, TokenWriter.DoneError, 0, 0);
                _tds.WriteMessage(PacketType.Reply, w.ToArray(), _spid);
                return false;
            }
            var chosen = opt.Find(database);
            if (chosen == null)
            {
                w.Message(true, 4060, 1, 11, "Cannot open database \"" + database + "\" requested by the login. The login failed.", "STANDIN", 1);
                w.Done(TokenWriter.TokDone, TokenWriter.DoneError, 0, 0);
                _tds.WriteMessage(PacketType.Reply, w.ToArray(), _spid);
                return false;
            }
            if (packetSize < 512 || packetSize > 32767) packetSize = 4096;
            _db = chosen;
            _engine = new Engine(_db, _spid);
            w.EnvChange(1, database == "" ? opt.Database : database, "master");
            w.Message(false, 5701, 2, 0, "Changed database context to '" + (database == "" ? opt.Database : database) + "'.", "STANDIN", 1);
            w.EnvChangeBytes(7, TokenWriter.Collation, new byte[0]);
            w.EnvChange(2, "us_english", "");
            w.LoginAck("Microsoft SQL Server");
            w.EnvChange(4, packetSize.ToString(CultureInfo.InvariantCulture), "4096");
            if ((d[27] & 0x10) != 0) w.Byte(0xAE); // FEATUREEXTACK: no features
            if ((d[27] & 0x10) != 0) w.Byte(0xFF);
            w.Done(TokenWriter.TokDone, 0, 0, 0);
            _tds.WriteMessage(PacketType.Reply, w.ToArray(), _spid);
            _tds.PacketSize = packetSize;
            return true;
        }

        /// <summary>Skips ALL_HEADERS at the start of a request.</summary>
        static int SkipHeaders(byte[] d)
        {
            if (d.Length < 4) return 0;
            int total = BitConverter.ToInt32(d, 0);
            return total >= 4 && total <= d.Length ? total : 0;
        }

        void Batch(byte[] d)
        {
            int p = SkipHeaders(d);
            string sql = Encoding.Unicode.GetString(d, p, d.Length - p);
            var w = new TokenWriter();
            // USE name: the session goes on in that database
            var use = System.Text.RegularExpressions.Regex.Match(sql, @"^\s*USE\s+\[?([^\]\s;]+)\]?\s*;?\s*$", System.Text.RegularExpressions.RegexOptions.IgnoreCase);
            if (use.Success)
            {
                var to = _db.Options.Find(use.Groups[1].Value);
                if (to == null) Engine.WriteError(w, 911, 16, "Database '" + use.Groups[1].Value + "' does not exist. Make sure that the name is entered correctly.", TokenWriter.TokDone, true);
                else
                {
                    _engine.Dispose();
                    _db = to;
                    _engine = new Engine(_db, _spid);
                    w.EnvChange(1, use.Groups[1].Value, "master");
                    w.Done(TokenWriter.TokDone, 0, 0, 0);
                }
                _tds.WriteMessage(PacketType.Reply, w.ToArray(), _spid);
                return;
            }
            _engine.RunBatch(w, sql, new Dictionary<string, Param>(StringComparer.OrdinalIgnoreCase), false);
            _tds.WriteMessage(PacketType.Reply, w.ToArray(), _spid);
        }

        void Rpc(byte[] d)
        {
            var r = new Reader(d, SkipHeaders(d));
            var w = new TokenWriter();
            while (r.Pos < d.Length)
            {
                int nameLen = r.UShort();
                string proc;
                if (nameLen == 0xFFFF)
                {
                    int id = r.UShort();
                    proc = id == 10 ? "sp_executesql" : id == 13 ? "sp_prepexec" : id == 11 ? "sp_prepare" : id == 12 ? "sp_execute" : id == 15 ? "sp_unprepare" : "proc#" + id;
                }
                else proc = r.Unicode(nameLen);
                r.UShort(); // option flags
                var ps = new List<Param>();
                while (r.Pos < d.Length && d[r.Pos] != 0x80 && d[r.Pos] != 0xFF)
                    ps.Add(r.Parameter());
                _engine.RunRpc(w, proc, ps);
                if (r.Pos < d.Length) r.Pos++; // batch separator
            }
            _tds.WriteMessage(PacketType.Reply, w.ToArray(), _spid);
        }

        void TransactionManager(byte[] d)
        {
            var r = new Reader(d, SkipHeaders(d));
            int req = r.UShort();
            var w = new TokenWriter();
            switch (req)
            {
                case 5: _engine.Begin(w); break;            // TM_BEGIN_XACT
                case 7: _engine.Commit(w); break;           // TM_COMMIT_XACT
                case 8: _engine.Rollback(w); break;         // TM_ROLLBACK_XACT
                // A save point request gets only a DONE reply and no save point is made, unlike
                // SQL Server, which records one that the transaction can later roll back to.
                case 9: break;                              // TM_SAVE_XACT
                default:
                    Engine.WriteError(w, 0, 16, "Unsupported transaction request " + req, TokenWriter.TokDone, true);
                    _tds.WriteMessage(PacketType.Reply, w.ToArray(), _spid);
                    return;
            }
            w.Done(TokenWriter.TokDone, 0, 0, 0);
            _tds.WriteMessage(PacketType.Reply, w.ToArray(), _spid);
        }
    }

    /// <summary>A parameter of an RPC call, with the value as SQLite keeps it.</summary>
    public class Param
    {
        public string Name;
        public object Value;   // null, long, double, string, byte[]
        public bool IsText;
        public bool Output;
    }

    public class Reader
    {
        readonly byte[] _d;
        public int Pos;
        public Reader(byte[] d, int pos) { _d = d; Pos = pos; }
        public byte Byte() => _d[Pos++];
        public int UShort() { int v = BitConverter.ToUInt16(_d, Pos); Pos += 2; return v; }
        public int Int() { int v = BitConverter.ToInt32(_d, Pos); Pos += 4; return v; }
        public long Long() { long v = BitConverter.ToInt64(_d, Pos); Pos += 8; return v; }
        public byte[] Bytes(int n) { var b = new byte[n]; Buffer.BlockCopy(_d, Pos, b, 0, n); Pos += n; return b; }
        public string Unicode(int chars) { string s = Encoding.Unicode.GetString(_d, Pos, chars * 2); Pos += chars * 2; return s; }

        byte[] Plp()
        {
            ulong total = (ulong)Long();
            if (total == 0xFFFFFFFFFFFFFFFF) return null;
            var ms = new MemoryStream();
            while (true)
            {
                int n = Int();
                if (n == 0) break;
                ms.Write(_d, Pos, n); Pos += n;
            }
            return ms.ToArray();
        }

        public Param Parameter()
        {
            var p = new Param();
            p.Name = Unicode(Byte());
            byte status = Byte();
            p.Output = (status & 1) != 0;
            byte t = Byte();
            switch (t)
            {
                case 0x26: // INTN
                    { Byte(); int n = Byte(); if (n == 0) break; p.Value = n == 1 ? Byte() : n == 2 ? (long)(short)UShort() : n == 4 ? Int() : Long(); if (n == 1) p.Value = Convert.ToInt64(p.Value); break; }
                case 0x38: p.Value = (long)Int(); break;          // INT4
                case 0x7F: p.Value = Long(); break;               // INT8
                case 0x34: p.Value = (long)(short)UShort(); break;
                case 0x30: p.Value = (long)Byte(); break;
                case 0x32: p.Value = (long)Byte(); break;         // BIT
                case 0x68: { Byte(); int n = Byte(); if (n > 0) p.Value = (long)(Byte() != 0 ? 1 : 0); break; }
                case 0x6A: case 0x6C: // DECIMALN / NUMERICN
                    {
                        Byte(); Byte(); int scale = Byte();
                        int n = Byte(); if (n == 0) break;
                        int sign = Byte();
                        var mag = Bytes(n - 1);
                        var big = new System.Numerics.BigInteger(Concat(mag, new byte[] { 0 }));
                        decimal v = (decimal)big;
                        for (int i = 0; i < scale; i++) v /= 10;
                        if (sign == 0) v = -v;
                        p.Value = Number(v);
                        break;
                    }
                case 0x6E: // MONEYN
                    {
                        Byte(); int n = Byte(); if (n == 0) break;
                        long m = n == 4 ? Int() : ((long)Int() << 32) | (uint)Int();
                        p.Value = Number(m / 10000m);
                        break;
                    }
                case 0x6D: { Byte(); int n = Byte(); if (n == 0) break; p.Value = n == 4 ? (double)BitConverter.ToSingle(Bytes(4), 0) : BitConverter.ToDouble(Bytes(8), 0); break; }
                case 0x6F: // DATETIMN
                    {
                        Byte(); int n = Byte(); if (n == 0) break;
                        DateTime dt;
                        if (n == 4) { int days = UShort(); int mins = UShort(); dt = new DateTime(1900, 1, 1).AddDays(days).AddMinutes(mins); }
                        else { int days = Int(); uint ticks = (uint)Int(); dt = new DateTime(1900, 1, 1).AddDays(days).AddMilliseconds(Math.Round(ticks / 0.3)); }
                        p.Value = ColType.DateText(dt);
                        break;
                    }
                case 0x28: // DATEN
                    { int n = Byte(); if (n == 0) break; var b = Bytes(3); p.Value = ColType.DateText(new DateTime(1, 1, 1).AddDays(b[0] | b[1] << 8 | b[2] << 16)); break; }
                case 0x29: case 0x2A: case 0x2B: // TIMEN, DATETIME2N, DATETIMEOFFSETN
                    {
                        int scale = Byte(); int n = Byte(); if (n == 0) break;
                        int tlen = scale <= 2 ? 3 : scale <= 4 ? 4 : 5;
                        var tb = Bytes(tlen); long tv = 0;
                        for (int i = tlen - 1; i >= 0; i--) tv = (tv << 8) | tb[i];
                        for (int i = scale; i < 7; i++) tv *= 10;
                        var time = new TimeSpan(tv);
                        if (t == 0x29) { p.Value = time.ToString(@"hh\:mm\:ss\.fff"); p.IsText = true; break; }
                        var db = Bytes(3);
                        var dt = new DateTime(1, 1, 1).AddDays(db[0] | db[1] << 8 | db[2] << 16).Add(time);
                        if (t == 0x2B) UShort();
                        p.Value = ColType.DateText(dt);
                        break;
                    }
                case 0x24: { Byte(); int n = Byte(); if (n == 0) break; p.Value = new Guid(Bytes(16)).ToString().ToUpperInvariant(); break; }
                case 0xE7: case 0xEF: case 0xA7: case 0xAF: // NVARCHAR, NCHAR, VARCHAR, CHAR
                    {
                        int max = UShort(); Bytes(5);
                        bool unicode = t == 0xE7 || t == 0xEF;
                        byte[] b;
                        if (max == 0xFFFF) b = Plp();
                        else { int n = UShort(); b = n == 0xFFFF ? null : Bytes(n); }
                        p.IsText = true;
                        if (b != null) p.Value = unicode ? Encoding.Unicode.GetString(b) : Encoding.GetEncoding(28591).GetString(b);
                        break;
                    }
                case 0x63: case 0x23: // NTEXT, TEXT
                    {
                        Int(); Bytes(5);
                        int n = Int(); p.IsText = true;
                        if (n == -1) break;
                        var b = Bytes(n);
                        p.Value = t == 0x63 ? Encoding.Unicode.GetString(b) : Encoding.GetEncoding(28591).GetString(b);
                        break;
                    }
                case 0xA5: case 0xAD: // VARBINARY, BINARY
                    {
                        int max = UShort();
                        if (max == 0xFFFF) p.Value = Plp();
                        else { int n = UShort(); if (n != 0xFFFF) p.Value = Bytes(n); }
                        break;
                    }
                case 0x22: { Int(); int n = Int(); if (n != -1) p.Value = Bytes(n); break; } // IMAGE
                default:
                    throw new NotSupportedException("parameter type 0x" + t.ToString("X2"));
            }
            return p;
        }

        static object Number(decimal v)
        {
            if (v == Math.Truncate(v) && v >= long.MinValue && v <= long.MaxValue) return (long)v;
            return (double)v;
        }

        static byte[] Concat(byte[] a, byte[] b) { var r = new byte[a.Length + b.Length]; a.CopyTo(r, 0); b.CopyTo(r, a.Length); return r; }
    }
}

// Stand-in for SQL Server (not the real product): the TDS packet framing and the tokens of the
// responses (TDS 7.4, the part that System.Data.SqlClient uses).
using System;
using System.Collections.Generic;
using System.IO;
using System.Net.Sockets;
using System.Text;

namespace SqlServerStandIn
{
    public static class PacketType
    {
        public const byte SqlBatch = 1, Rpc = 3, Reply = 4, Attention = 6, TransactionManager = 14, Login7 = 16, PreLogin = 18;
    }

    /// <summary>Reads whole TDS messages (packets up to the one with END OF MESSAGE) and writes replies.</summary>
    public class TdsStream
    {
        readonly Stream _s;
        public int PacketSize = 4096;
        public TdsStream(Stream s) { _s = s; }

        public bool ReadMessage(out byte type, out byte status, out byte[] data)
        {
            var ms = new MemoryStream();
            type = 0; status = 0;
            var hdr = new byte[8];
            while (true)
            {
                if (!ReadExact(hdr, 8)) { data = null; return false; }
                type = hdr[0];
                byte st = hdr[1];
                status |= st;
                int len = (hdr[2] << 8) | hdr[3];
                if (len < 8) throw new IOException("bad TDS packet length");
                var body = new byte[len - 8];
                if (!ReadExact(body, body.Length)) { data = null; return false; }
                ms.Write(body, 0, body.Length);
                if ((st & 0x01) != 0) break;
            }
            data = ms.ToArray();
            return true;
        }

        bool ReadExact(byte[] b, int n)
        {
            int o = 0;
            while (o < n)
            {
                int r = _s.Read(b, o, n - o);
                if (r <= 0) return false;
                o += r;
            }
            return true;
        }

        public void WriteMessage(byte type, byte[] data, int spid)
        {
            int max = PacketSize - 8;
            int off = 0;
            byte packetId = 1;
            do
            {
                int n = Math.Min(max, data.Length - off);
                bool last = off + n >= data.Length;
                var p = new byte[n + 8];
                p[0] = type;
                p[1] = (byte)(last ? 1 : 0);
                p[2] = (byte)((n + 8) >> 8); p[3] = (byte)(n + 8);
                p[4] = (byte)(spid >> 8); p[5] = (byte)spid;
                p[6] = packetId++;
                p[7] = 0;
                Buffer.BlockCopy(data, off, p, 8, n);
                _s.Write(p, 0, p.Length);
                off += n;
            } while (off < data.Length);
            _s.Flush();
        }
    }

    /// <summary>Builds the token stream of one reply.</summary>
    public class TokenWriter
    {
        readonly MemoryStream _m = new MemoryStream();
        public byte[] ToArray() => _m.ToArray();
        public int Length => (int)_m.Length;

        public void Byte(byte b) => _m.WriteByte(b);
        public void Bytes(byte[] b) => _m.Write(b, 0, b.Length);
        public void UShort(int v) { _m.WriteByte((byte)v); _m.WriteByte((byte)(v >> 8)); }
        public void Int(int v) => Bytes(BitConverter.GetBytes(v));
        public void UInt(uint v) => Bytes(BitConverter.GetBytes(v));
        public void Long(long v) => Bytes(BitConverter.GetBytes(v));
        public void BVarChar(string s) { s = s ?? ""; Byte((byte)s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }
        public void USVarChar(string s) { s = s ?? ""; UShort(s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }

        public static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 }; // Latin1 General, case-insensitive

        public void EnvChange(byte type, string newValue, string oldValue)
        {
            var t = new TokenWriter();
            t.Byte(type); t.BVarChar(newValue); t.BVarChar(oldValue);
            Byte(0xE3); UShort(t.Length); Bytes(t.ToArray());
        }

        public void EnvChangeBytes(byte type, byte[] newValue, byte[] oldValue)
        {
            var t = new TokenWriter();
            t.Byte(type);
            t.Byte((byte)newValue.Length); t.Bytes(newValue);
            t.Byte((byte)oldValue.Length); t.Bytes(oldValue);
            Byte(0xE3); UShort(t.Length); Bytes(t.ToArray());
        }

        public void LoginAck(string progName)
        {
            var t = new TokenWriter();
            t.Byte(1); // SQL_TSQL
            // The TDS version and server version are fixed here whatever the client sent, where
            // SQL Server answers with the TDS version it agrees on and its own build.
            t.Bytes(new byte[] { 0x74, 0x00, 0x00, 0x04 }); // TDS 7.4
            t.BVarChar(progName);
            t.Bytes(new byte[] { 11, 0, 0x0B, 0xB8 }); // 11.0.3000
            Byte(0xAD); UShort(t.Length); Bytes(t.ToArray());
        }

        public void Message(bool error, int number, byte state, byte cls, string text, string server, int line)
        {
            var t = new TokenWriter();
            t.Int(number); t.Byte(state); t.Byte(cls);
            // The procedure name is always empty here, where SQL Server names the procedure that
            // raised the message.
            t.USVarChar(text); t.BVarChar(server); t.BVarChar(""); t.Int(line);
            Byte(error ? (byte)0xAA : (byte)0xAB); UShort(t.Length); Bytes(t.ToArray());
        }

        public const int DoneMore = 0x01, DoneError = 0x02, DoneInXact = 0x04, DoneCount = 0x10, DoneAttn = 0x20;
        public const byte TokDone = 0xFD, TokDoneProc = 0xFE, TokDoneInProc = 0xFF;

        public void Done(byte token, int status, int curCmd, long rows)
        {
            Byte(token); UShort(status); UShort(curCmd); Long(rows);
        }

        public void ReturnStatus(int v) { Byte(0x79); Int(v); }
    }
}

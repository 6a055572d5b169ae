// Stand-in for SQL Server (not the real product): the SQL Server column types sent back in
// COLMETADATA/ROW tokens and the typed parameters read from RPC calls.
using System;
using System.Globalization;
using System.Numerics;
using System.Text;
using System.Text.RegularExpressions;

namespace SqlServerStandIn
{
    public enum Kind { Int, BigInt, SmallInt, TinyInt, Bit, Decimal, Money, Float, Real, DateTime, NVarChar, VarBinary, Guid }

    public class ColType
    {
        public Kind Kind;
        public int Length;      // characters for NVarChar, bytes for VarBinary; -1 = max
        public byte Precision = 18, Scale;

        static readonly DateTime Epoch = new DateTime(1900, 1, 1);
        static readonly Regex TypeRe = new Regex(@"^\s*([a-zA-Z_]+)\s*(?:\(\s*(max|\d+)\s*(?:,\s*(\d+)\s*)?\))?", RegexOptions.Compiled);

        /// <summary>The type of a column from the T-SQL type it was declared with (null when unknown).</summary>
        public static ColType FromDeclared(string decl)
        {
            if (string.IsNullOrEmpty(decl)) return null;
            var m = TypeRe.Match(decl);
            if (!m.Success) return null;
            string n = m.Groups[1].Value.ToLowerInvariant();
            string a = m.Groups[2].Value;
            // Lengths above 8000, and above 4000 for the character types on the nvarchar line
            // below, silently become max here, whereas SQL Server rejects such a declaration with
            // an error.
            int len = a == "" ? 0 : (a.Equals("max", StringComparison.OrdinalIgnoreCase) ? -1 : (long.Parse(a) > 8000 ? -1 : int.Parse(a)));
            switch (n)
            {
                case "int": case "integer": return new ColType { Kind = Kind.Int };
                case "bigint": return new ColType { Kind = Kind.BigInt };
                case "smallint": return new ColType { Kind = Kind.SmallInt };
                case "tinyint": return new ColType { Kind = Kind.TinyInt };
                case "bit": case "boolean": return new ColType { Kind = Kind.Bit };
                case "decimal": case "numeric":
                    return new ColType { Kind = Kind.Decimal, Precision = (byte)(a == "" ? 18 : Math.Min(38, int.Parse(a))), Scale = (byte)(m.Groups[3].Success ? int.Parse(m.Groups[3].Value) : 0) };
                // smallmoney is reported and sent as 8-byte money here, while SQL Server sends
                // smallmoney in 4 bytes.
                case "money": case "smallmoney": return new ColType { Kind = Kind.Money };
                case "float": case "double": return new ColType { Kind = Kind.Float };
                case "real": return new ColType { Kind = Kind.Real };
                // date, smalldatetime and datetime2 columns are all sent back as datetime, unlike
                // SQL Server, which sends each with its own type and precision.
                case "datetime": case "smalldatetime": case "date": case "datetime2": return new ColType { Kind = Kind.DateTime };
                // time and xml columns come back as nvarchar here, while SQL Server sends them
                // with their own time and xml types.
                case "nvarchar": case "varchar": case "nchar": case "char": case "sysname": case "time": case "xml":
                    return new ColType { Kind = Kind.NVarChar, Length = n == "sysname" ? 128 : (n == "time" ? 16 : (a == "" ? (n.EndsWith("char") && !n.Contains("var") ? 1 : 4000) : (len > 4000 ? -1 : len))) };
                case "text": case "ntext": return new ColType { Kind = Kind.NVarChar, Length = -1 };
                case "varbinary": case "binary": return new ColType { Kind = Kind.VarBinary, Length = a == "" ? 8000 : len };
                case "image": case "blob": return new ColType { Kind = Kind.VarBinary, Length = -1 };
                case "uniqueidentifier": return new ColType { Kind = Kind.Guid };
            }
            return null;
        }

        static readonly Regex DateShape = new Regex(@"^\d{4}-\d{2}-\d{2}[ T]\d{2}:\d{2}(:\d{2}(\.\d+)?)?$", RegexOptions.Compiled);

        /// <summary>The type of a computed column, from the values that came back in it.</summary>
        public static ColType Infer(System.Collections.Generic.List<object[]> rows, int col)
        {
            bool anyInt = false, anyReal = false, anyText = false, anyBlob = false, allDates = true, bigInt = false;
            int maxLen = 0;
            foreach (var r in rows)
            {
                object v = r[col];
                if (v == null) continue;
                if (v is long l) { anyInt = true; if (l > int.MaxValue || l < int.MinValue) bigInt = true; allDates = false; }
                else if (v is double) { anyReal = true; allDates = false; }
                else if (v is string s) { anyText = true; maxLen = Math.Max(maxLen, s.Length); if (!DateShape.IsMatch(s)) allDates = false; }
                else if (v is byte[]) { anyBlob = true; allDates = false; }
            }
            if (anyBlob) return new ColType { Kind = Kind.VarBinary, Length = -1 };
            if (anyText) return allDates && !anyInt && !anyReal ? new ColType { Kind = Kind.DateTime } : new ColType { Kind = Kind.NVarChar, Length = maxLen > 4000 ? -1 : 4000 };
            if (anyReal) return new ColType { Kind = Kind.Float };
            if (anyInt) return new ColType { Kind = bigInt ? Kind.BigInt : Kind.Int };
            return new ColType { Kind = Kind.Int };
        }

        public void WriteTypeInfo(TokenWriter w)
        {
            switch (Kind)
            {
                case Kind.Int: w.Byte(0x26); w.Byte(4); break;
                case Kind.BigInt: w.Byte(0x26); w.Byte(8); break;
                case Kind.SmallInt: w.Byte(0x26); w.Byte(2); break;
                case Kind.TinyInt: w.Byte(0x26); w.Byte(1); break;
                case Kind.Bit: w.Byte(0x68); w.Byte(1); break;
                case Kind.Decimal: w.Byte(0x6A); w.Byte(17); w.Byte(Precision); w.Byte(Scale); break;
                case Kind.Money: w.Byte(0x6E); w.Byte(8); break;
                case Kind.Float: w.Byte(0x6D); w.Byte(8); break;
                case Kind.Real: w.Byte(0x6D); w.Byte(4); break;
                case Kind.DateTime: w.Byte(0x6F); w.Byte(8); break;
                case Kind.Guid: w.Byte(0x24); w.Byte(16); break;
                case Kind.NVarChar: w.Byte(0xE7); w.UShort(Length < 0 ? 0xFFFF : Length * 2); w.Bytes(TokenWriter.Collation); break;
                case Kind.VarBinary: w.Byte(0xA5); w.UShort(Length < 0 ? 0xFFFF : Length); break;
            }
        }

        public void WriteValue(TokenWriter w, object v)
        {
            if (v == null) { WriteNull(w); return; }
            try
            {
                switch (Kind)
                {
                    case Kind.Int: w.Byte(4); w.Int((int)ToLong(v)); return;
                    case Kind.BigInt: w.Byte(8); w.Long(ToLong(v)); return;
                    case Kind.SmallInt: w.Byte(2); w.UShort((short)ToLong(v)); return;
                    case Kind.TinyInt: w.Byte(1); w.Byte((byte)ToLong(v)); return;
                    case Kind.Bit: w.Byte(1); w.Byte((byte)(ToBool(v) ? 1 : 0)); return;
                    case Kind.Float: w.Byte(8); w.Bytes(BitConverter.GetBytes(ToDouble(v))); return;
                    case Kind.Real: w.Byte(4); w.Bytes(BitConverter.GetBytes((float)ToDouble(v))); return;
                    case Kind.Money:
                        {
                            long m = (long)Math.Round(ToDecimal(v) * 10000m);
                            w.Byte(8); w.Int((int)(m >> 32)); w.UInt((uint)m); return;
                        }
                    case Kind.Decimal:
                        {
                            decimal d = Math.Round(ToDecimal(v), Scale, MidpointRounding.AwayFromZero);
                            BigInteger u = new BigInteger(Math.Abs(d) * Pow10(Scale));
                            var mag = new byte[16];
                            var ub = u.ToByteArray();
                            Buffer.BlockCopy(ub, 0, mag, 0, Math.Min(16, ub.Length));
                            w.Byte(17); w.Byte((byte)(d < 0 ? 0 : 1)); w.Bytes(mag); return;
                        }
                    case Kind.DateTime:
                        {
                            DateTime t = ToDateTime(v);
                            int days = (int)(t.Date - Epoch).TotalDays;
                            uint ticks = (uint)Math.Round((t - t.Date).TotalMilliseconds * 0.3);
                            w.Byte(8); w.Int(days); w.UInt(ticks); return;
                        }
                    case Kind.Guid:
                        {
                            Guid g = v is byte[] gb && gb.Length == 16 ? new Guid(gb) : Guid.Parse(Convert.ToString(v, CultureInfo.InvariantCulture));
                            w.Byte(16); w.Bytes(g.ToByteArray()); return;
                        }
                    case Kind.NVarChar:
                        {
                            var b = Encoding.Unicode.GetBytes(ToText(v));
                            if (Length < 0) WritePlp(w, b);
                            else { w.UShort(b.Length); w.Bytes(b); }
                            return;
                        }
                    case Kind.VarBinary:
                        {
                            var b = v as byte[] ?? Encoding.UTF8.GetBytes(ToText(v));
                            if (Length < 0) WritePlp(w, b);
                            else { w.UShort(b.Length); w.Bytes(b); }
                            return;
                        }
                }
            }
            catch (Exception e) when (e is FormatException || e is InvalidCastException || e is OverflowException)
            {
                WriteNull(w);
            }
        }

        void WriteNull(TokenWriter w)
        {
            if (Kind == Kind.NVarChar || Kind == Kind.VarBinary)
            {
                if (Length < 0) w.Long(-1); else w.UShort(0xFFFF);
            }
            else w.Byte(0);
        }

        static void WritePlp(TokenWriter w, byte[] b)
        {
            w.Long(b.Length);
            if (b.Length > 0) { w.Int(b.Length); w.Bytes(b); }
            w.Int(0);
        }

        static decimal Pow10(int n) { decimal r = 1; for (int i = 0; i < n; i++) r *= 10; return r; }

        public static long ToLong(object v)
        {
            if (v is long l) return l;
            if (v is double d) return (long)Math.Round(d);
            if (v is string s)
            {
                if (long.TryParse(s.Trim(), NumberStyles.Integer, CultureInfo.InvariantCulture, out l)) return l;
                if (s.Equals("true", StringComparison.OrdinalIgnoreCase)) return 1;
                if (s.Equals("false", StringComparison.OrdinalIgnoreCase)) return 0;
                return (long)Math.Round(double.Parse(s, CultureInfo.InvariantCulture));
            }
            return Convert.ToInt64(v, CultureInfo.InvariantCulture);
        }

        public static bool ToBool(object v) => v is string s && !long.TryParse(s, out _) ? s.Equals("true", StringComparison.OrdinalIgnoreCase) : ToLong(v) != 0;

        public static double ToDouble(object v) => v is string s ? double.Parse(s, CultureInfo.InvariantCulture) : Convert.ToDouble(v, CultureInfo.InvariantCulture);

        public static decimal ToDecimal(object v)
        {
            if (v is long l) return l;
            if (v is double d) return (decimal)d;
            if (v is string s) return decimal.Parse(s, NumberStyles.Float, CultureInfo.InvariantCulture);
            return Convert.ToDecimal(v, CultureInfo.InvariantCulture);
        }

        public static readonly string[] DateFormats = {
            "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss.FFFFFFF",
            "yyyy-MM-ddTHH:mm:ss", "yyyyMMdd", "yyyyMMdd HH:mm:ss", "yyyyMMdd HH:mm:ss.FFF", "dd/MM/yyyy", "dd/MM/yyyy HH:mm:ss", "HH:mm:ss", "HH:mm:ss.FFF" };

        public static DateTime ToDateTime(object v)
        {
            if (v is DateTime t) return t;
            if (v is string s)
            {
                s = s.Trim();
                if (DateTime.TryParseExact(s, DateFormats, CultureInfo.InvariantCulture, DateTimeStyles.None, out t)) return t;
                return DateTime.Parse(s, CultureInfo.InvariantCulture);
            }
            if (v is double d) return Epoch.AddDays(d);
            if (v is long l) return l >= 17530101 && l <= 99991231 ? DateTime.ParseExact(l.ToString(CultureInfo.InvariantCulture), "yyyyMMdd", CultureInfo.InvariantCulture) : Epoch.AddDays(l);
            throw new FormatException();
        }

        public static string ToText(object v)
        {
            if (v is string s) return s;
            if (v is double d) return d.ToString("R", CultureInfo.InvariantCulture);
            if (v is byte[] b) return Encoding.UTF8.GetString(b);
            return Convert.ToString(v, CultureInfo.InvariantCulture);
        }

        /// <summary>How a date is kept in the SQLite database (text that sorts in time order).</summary>
        public static string DateText(DateTime t) => t.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture);

        public bool IsText => Kind == Kind.NVarChar;
    }
}

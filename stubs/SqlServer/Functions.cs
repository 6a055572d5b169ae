// Stand-in for SQL Server (not the real product): T-SQL built-in functions that SQLite lacks,
// registered on each connection (GETDATE, NEWID, LEFT/RIGHT/LEN, CHARINDEX, DATEADD/DATEDIFF/DATEPART,
// YEAR/MONTH/DAY, CONVERT/CAST, REPLICATE, …).
using System;
using System.Globalization;
using System.Linq;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn
{
    public static class Functions
    {
        static readonly CultureInfo Inv = CultureInfo.InvariantCulture;

        static object N(object v) => v is DBNull ? null : v;
        static object R(object v) => v ?? DBNull.Value;

        public static void Register(SqliteConnection c, Database db)
        {
            void F(string name, Func<object[], object> f) => c.CreateFunction(name, (object[] a) => R(f(a.Select(N).ToArray())), false);

            F("GETDATE", a => ColType.DateText(DateTime.Now));
            F("SYSDATETIME", a => ColType.DateText(DateTime.Now));
            F("GETUTCDATE", a => ColType.DateText(DateTime.UtcNow));
            F("NEWID", a => Guid.NewGuid().ToString().ToUpperInvariant());
            F("DB_NAME", a => db.Name);
            F("HOST_NAME", a => Environment.MachineName);
            // APP_NAME always gives an empty string here, whereas SQL Server gives the application
            // name the client sent at login.
            F("APP_NAME", a => "");
            F("SUSER_SNAME", a => db.Options.User);
            // USER_NAME always gives "dbo" and ignores any user id argument, whereas SQL Server
            // gives the database user name for the current user or for the id passed.
            F("USER_NAME", a => "dbo");
            F("TSQL_LEN", a => a[0] == null ? null : (object)(long)ColType.ToText(a[0]).TrimEnd(' ').Length);
            // Every non-binary value counts two bytes per character here, including varchar text
            // and numbers; SQL Server counts varchar as one byte per character and gives a
            // number's storage size, such as 4 for an int.
            F("DATALENGTH", a => a[0] == null ? null : (object)(long)(a[0] is byte[] b ? b.Length : ColType.ToText(a[0]).Length * 2));
            F("TSQL_LEFT", a => a[0] == null || a[1] == null ? null : Left(ColType.ToText(a[0]), (int)ColType.ToLong(a[1])));
            F("TSQL_RIGHT", a => a[0] == null || a[1] == null ? null : Right(ColType.ToText(a[0]), (int)ColType.ToLong(a[1])));
            F("CHARINDEX", a =>
            {
                if (a[0] == null || a[1] == null) return null;
                string find = ColType.ToText(a[0]), s = ColType.ToText(a[1]);
                int start = a.Length > 2 && a[2] != null ? Math.Max(1, (int)ColType.ToLong(a[2])) : 1;
                if (start > s.Length) return 0L;
                return (long)(s.IndexOf(find, start - 1, StringComparison.OrdinalIgnoreCase) + 1);
            });
            F("REPLICATE", a => a[0] == null || a[1] == null ? null : string.Concat(Enumerable.Repeat(ColType.ToText(a[0]), Math.Max(0, (int)ColType.ToLong(a[1])))));
            F("SPACE", a => a[0] == null ? null : new string(' ', Math.Max(0, (int)ColType.ToLong(a[0]))));
            F("STR", a =>
            {
                if (a[0] == null) return null;
                int len = a.Length > 1 ? (int)ColType.ToLong(a[1]) : 10, dec = a.Length > 2 ? (int)ColType.ToLong(a[2]) : 0;
                string s = Math.Round(ColType.ToDouble(a[0]), dec, MidpointRounding.AwayFromZero).ToString("F" + dec, Inv);
                return s.Length > len ? new string('*', len) : s.PadLeft(len);
            });
            F("ISNUMERIC", a => a[0] is long || a[0] is double ? 1L : (a[0] is string s && double.TryParse(s, NumberStyles.Any, Inv, out _) ? 1L : 0L));
            F("CEILING", a => a[0] == null ? null : Num(Math.Ceiling(ColType.ToDouble(a[0]))));
            F("FLOOR", a => a[0] == null ? null : Num(Math.Floor(ColType.ToDouble(a[0]))));
            F("POWER", a => a[0] == null || a[1] == null ? null : (object)Math.Pow(ColType.ToDouble(a[0]), ColType.ToDouble(a[1])));
            F("SQUARE", a => a[0] == null ? null : (object)(ColType.ToDouble(a[0]) * ColType.ToDouble(a[0])));
            F("YEAR", a => a[0] == null ? null : (object)(long)ColType.ToDateTime(a[0]).Year);
            F("MONTH", a => a[0] == null ? null : (object)(long)ColType.ToDateTime(a[0]).Month);
            F("DAY", a => a[0] == null ? null : (object)(long)ColType.ToDateTime(a[0]).Day);
            F("DATEADD", a => a[1] == null || a[2] == null ? null : ColType.DateText(DateAdd(ColType.ToText(a[0]), ColType.ToLong(a[1]), ColType.ToDateTime(a[2]))));
            F("DATEDIFF", a => a[1] == null || a[2] == null ? null : (object)DateDiff(ColType.ToText(a[0]), ColType.ToDateTime(a[1]), ColType.ToDateTime(a[2])));
            F("DATEPART", a => a[1] == null ? null : (object)DatePart(ColType.ToText(a[0]), ColType.ToDateTime(a[1])));
            F("TSQL_CONVERT", a => Convert(ColType.ToText(a[0]), a[1], a.Length > 2 && a[2] != null ? (int)ColType.ToLong(a[2]) : -1));
        }

        static object Num(double d) => d >= long.MinValue && d <= long.MaxValue ? (object)(long)d : d;
        static string Left(string s, int n) => n <= 0 ? "" : s.Length <= n ? s : s.Substring(0, n);
        static string Right(string s, int n) => n <= 0 ? "" : s.Length <= n ? s : s.Substring(s.Length - n);

        static string Part(string p)
        {
            switch (p.ToLowerInvariant())
            {
                case "year": case "yy": case "yyyy": return "y";
                case "quarter": case "qq": case "q": return "q";
                case "month": case "mm": case "m": return "M";
                case "dayofyear": case "dy": case "y": return "dy";
                case "day": case "dd": case "d": return "d";
                case "week": case "wk": case "ww": return "w";
                case "weekday": case "dw": return "dw";
                case "hour": case "hh": return "h";
                case "minute": case "mi": case "n": return "n";
                case "second": case "ss": case "s": return "s";
                case "millisecond": case "ms": return "ms";
            }
            // Only the dateparts listed above are accepted, so microsecond, nanosecond, iso_week
            // and tzoffset raise error 155 here, though SQL Server accepts them.
            throw new SqlError(155, 15, "'" + p + "' is not a recognized datepart option.");
        }

        static DateTime DateAdd(string p, long n, DateTime d)
        {
            switch (Part(p))
            {
                case "y": return d.AddYears((int)n);
                case "q": return d.AddMonths((int)n * 3);
                case "M": return d.AddMonths((int)n);
                case "w": return d.AddDays(7 * n);
                case "h": return d.AddHours(n);
                case "n": return d.AddMinutes(n);
                case "s": return d.AddSeconds(n);
                case "ms": return d.AddMilliseconds(n);
                default: return d.AddDays(n);
            }
        }

        static long DateDiff(string p, DateTime a, DateTime b)
        {
            switch (Part(p))
            {
                case "y": return b.Year - a.Year;
                case "q": return (b.Year - a.Year) * 4 + (b.Month - 1) / 3 - (a.Month - 1) / 3;
                case "M": return (b.Year - a.Year) * 12 + b.Month - a.Month;
                case "w": return ((b.Date - a.Date).Days + (int)a.DayOfWeek - (int)b.DayOfWeek) / 7;
                case "h": return (long)Math.Floor((Trunc(b, TimeSpan.TicksPerHour) - Trunc(a, TimeSpan.TicksPerHour)).TotalHours);
                case "n": return (long)Math.Floor((Trunc(b, TimeSpan.TicksPerMinute) - Trunc(a, TimeSpan.TicksPerMinute)).TotalMinutes);
                case "s": return (long)Math.Floor((Trunc(b, TimeSpan.TicksPerSecond) - Trunc(a, TimeSpan.TicksPerSecond)).TotalSeconds);
                case "ms": return (long)(b - a).TotalMilliseconds;
                default: return (b.Date - a.Date).Days;
            }
        }

        static DateTime Trunc(DateTime d, long unit) => new DateTime(d.Ticks - d.Ticks % unit);

        static long DatePart(string p, DateTime d)
        {
            switch (Part(p))
            {
                case "y": return d.Year;
                case "q": return (d.Month - 1) / 3 + 1;
                case "M": return d.Month;
                case "dy": return d.DayOfYear;
                case "w": return CultureInfo.InvariantCulture.Calendar.GetWeekOfYear(d, CalendarWeekRule.FirstDay, DayOfWeek.Sunday);
                case "dw": return (int)d.DayOfWeek + 1;
                case "h": return d.Hour;
                case "n": return d.Minute;
                case "s": return d.Second;
                case "ms": return d.Millisecond;
                default: return d.Day;
            }
        }

        static readonly System.Text.RegularExpressions.Regex TypeRe = new System.Text.RegularExpressions.Regex(@"^\s*([a-zA-Z_]+)\s*(?:\(\s*(max|\d+)\s*(?:,\s*(\d+)\s*)?\))?", System.Text.RegularExpressions.RegexOptions.IgnoreCase);
        static readonly System.Text.RegularExpressions.Regex DateShape = new System.Text.RegularExpressions.Regex(@"^\d{4}-\d{2}-\d{2} \d{2}:\d{2}:\d{2}\.\d{3}$");

        /// <summary>CAST/CONVERT to a T-SQL type, with CONVERT's date styles.</summary>
        public static object Convert(string type, object v, int style)
        {
            if (v == null) return null;
            var m = TypeRe.Match(type);
            string n = m.Groups[1].Value.ToLowerInvariant();
            int len = m.Groups[2].Success && m.Groups[2].Value != "" && !m.Groups[2].Value.Equals("max", StringComparison.OrdinalIgnoreCase) ? int.Parse(m.Groups[2].Value) : -1;
            int scale = m.Groups[3].Success ? int.Parse(m.Groups[3].Value) : 0;
            try
            {
                switch (n)
                {
                    case "int": case "bigint": case "smallint": case "tinyint":
                        if (v is double d) return (long)Math.Truncate(d);
                        // A string with a decimal point, such as '1.5', is truncated to 1 here,
                        // whereas SQL Server fails the conversion to int. No range check is made
                        // for smallint or tinyint either, where SQL Server raises an overflow
                        // error.
                        if (v is string si && si.Contains('.')) return (long)Math.Truncate(double.Parse(si, Inv));
                        return ColType.ToLong(v);
                    case "bit": return ColType.ToBool(v) ? 1L : 0L;
                    case "decimal": case "numeric":
                        {
                            // The precision in decimal(p,s) is parsed but ignored, so values too
                            // large for it convert here, whereas SQL Server raises an arithmetic
                            // overflow error.
                            decimal x = Math.Round(ColType.ToDecimal(v), scale, MidpointRounding.AwayFromZero);
                            return scale == 0 ? (object)(long)x : (double)x;
                        }
                    case "money": case "smallmoney": return (double)Math.Round(ColType.ToDecimal(v), 4);
                    case "float": case "real": return ColType.ToDouble(v);
                    case "datetime": case "smalldatetime": case "datetime2": case "date":
                        {
                            DateTime t;
                            if (v is string s1 && style == 103 && DateTime.TryParseExact(s1.Trim(), new[] { "dd/MM/yyyy", "dd/MM/yyyy HH:mm:ss", "d/M/yyyy" }, Inv, DateTimeStyles.None, out t)) { }
                            else if (v is string s2 && style == 101 && DateTime.TryParseExact(s2.Trim(), new[] { "MM/dd/yyyy", "M/d/yyyy" }, Inv, DateTimeStyles.None, out t)) { }
                            else t = ColType.ToDateTime(v);
                            if (n == "date") t = t.Date;
                            return ColType.DateText(t);
                        }
                    case "uniqueidentifier": return ColType.ToText(v).ToUpperInvariant();
                    case "varbinary": case "binary": case "image": return v is byte[] ? v : System.Text.Encoding.UTF8.GetBytes(ColType.ToText(v));
                    case "nvarchar": case "varchar": case "nchar": case "char": case "text": case "ntext":
                        {
                            string txt;
                            if (v is string vs && DateShape.IsMatch(vs) && style >= 0) txt = DateStyle(ColType.ToDateTime(vs), style);
                            else txt = ColType.ToText(v);
                            if (len < 0 && m.Groups[2].Success == false) len = 30;
                            if (len > 0 && txt.Length > len) txt = txt.Substring(0, len);
                            return txt;
                        }
                }
            }
            catch (Exception e) when (e is FormatException || e is OverflowException || e is InvalidCastException)
            {
                throw new SqlError(245, 16, "Conversion failed when converting the value '" + ColType.ToText(v) + "' to data type " + n + ".");
            }
            // A type name not handled above returns the value unchanged, whereas SQL Server
            // rejects a type that is not a defined system type.
            return v;
        }

        static string DateStyle(DateTime t, int style)
        {
            switch (style)
            {
                case 101: return t.ToString("MM/dd/yyyy", Inv);
                case 102: return t.ToString("yyyy.MM.dd", Inv);
                case 103: return t.ToString("dd/MM/yyyy", Inv);
                case 104: return t.ToString("dd.MM.yyyy", Inv);
                case 105: return t.ToString("dd-MM-yyyy", Inv);
                case 108: return t.ToString("HH:mm:ss", Inv);
                case 111: return t.ToString("yyyy/MM/dd", Inv);
                case 112: return t.ToString("yyyyMMdd", Inv);
                case 114: return t.ToString("HH:mm:ss:fff", Inv);
                case 120: return t.ToString("yyyy-MM-dd HH:mm:ss", Inv);
                case 121: return t.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv);
                case 23: return t.ToString("yyyy-MM-dd", Inv);
                case 126: return t.ToString("yyyy-MM-ddTHH:mm:ss.fff", Inv);
                default: return t.ToString("MMM d yyyy h:mmtt", Inv);
            }
        }
    }
}

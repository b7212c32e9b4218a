// SQLite functions that give T-SQL semantics to the translated SQL (Translator.cs calls them).
using System.Globalization;
using System.Text.RegularExpressions;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn;

static class Fn
{
    public const string DtFmt = "yyyy-MM-dd HH:mm:ss.fff";
    static readonly CultureInfo Inv = CultureInfo.InvariantCulture;
    static readonly DateTime Base1900 = new(1900, 1, 1);
    static readonly Regex Canon = new(@"^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d(\.\d{1,7})?$", RegexOptions.Compiled);
    public static readonly Regex GuidRx = new(@"^[0-9a-fA-F]{8}-[0-9a-fA-F]{4}-[0-9a-fA-F]{4}-[0-9a-fA-F]{4}-[0-9a-fA-F]{12}$", RegexOptions.Compiled);

    public static Func<long?> ScopeIdentity = () => null;

    public static bool Nul(object o) => o == null || o is DBNull;
    // datetime keeps SQL Server's precision (1/300 s), so that values read back by the client compare equal
    public static string Fmt(DateTime d)
    {
        long t = (long)Math.Round(d.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond);
        var day = d.Date;
        if (t >= 25920000) { day = day.AddDays(1); t = 0; }
        return (day + TimeSpan.FromMilliseconds(Math.Round(t * 1000.0 / 300))).ToString(DtFmt, Inv);
    }
    public static bool IsCanonDate(string s) => s.Length >= 19 && Canon.IsMatch(s);

    public static bool TryDate(object v, out DateTime d)
    {
        d = default;
        switch (v)
        {
            case string s:
                s = s.Trim();
                if (s.Length == 0) { d = Base1900; return true; }
                if (DateTime.TryParseExact(s, new[] { DtFmt, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyyMMdd", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.fff",
                        "yyyy-MM-dd HH:mm:ss.fffffff", "yyyy-MM-ddTHH:mm:ss.fffffff", "MM/dd/yyyy", "M/d/yyyy", "M/d/yyyy h:mm:ss tt", "M/d/yyyy H:mm:ss", "M/d/yyyy h:mm tt", "M/d/yyyy H:mm" },
                        Inv, DateTimeStyles.AllowWhiteSpaces, out d)) return true;
                if (DateTime.TryParse(s, Inv, DateTimeStyles.AllowWhiteSpaces | DateTimeStyles.NoCurrentDateDefault, out d))
                { if (d.Year == 1 && d.Month == 1 && d.Day == 1) d = Base1900 + d.TimeOfDay; return true; }
                return false;
            case long l: d = Base1900.AddDays(l); return true;
            case double x: d = Base1900.AddDays(x); return true;
            case DateTime t: d = t; return true;
        }
        return false;
    }

    static DateTime Date(object v) => TryDate(v, out var d) ? d : throw new SqliteException("Conversion failed when converting date and/or time from character string.", 241);

    static bool TryNum(object v, out object n)
    {
        n = v;
        switch (v)
        {
            case long or double: return true;
            case string s:
                s = s.Trim();
                if (long.TryParse(s, NumberStyles.Integer, Inv, out var l)) { n = l; return true; }
                if (double.TryParse(s, NumberStyles.Float, Inv, out var x)) { n = x; return true; }
                return false;
        }
        return false;
    }

    static object Arith(object a, object b, bool add)
    {
        if (a is long x && b is long y) return add ? x + y : x - y;
        double p = Convert.ToDouble(a, Inv), q = Convert.ToDouble(b, Inv);
        return add ? p + q : p - q;
    }

    public static object Add(object a, object b)
    {
        if (Nul(a) || Nul(b)) return null;
        bool ad = a is string sa && IsCanonDate(sa), bd = b is string sb && IsCanonDate(sb);
        if (ad && bd) return Fmt(Date(a) + (Date(b) - Base1900));
        if (ad && TryNum(b, out var nb)) return Fmt(Date(a).AddDays(Convert.ToDouble(nb, Inv)));
        if (bd && TryNum(a, out var na)) return Fmt(Date(b).AddDays(Convert.ToDouble(na, Inv)));
        if (a is string || b is string)
        {
            if (a is string && b is string) return (string)a + (string)b;
            if (TryNum(a, out var n1) && TryNum(b, out var n2)) return Arith(n1, n2, true);
            // A string that is not numeric is joined to the text of the other operand, so 'abc' +
            // 1 gives 'abc1', whereas SQL Server converts the string to the number's type and
            // fails with a conversion error.
            return Str(a) + Str(b);
        }
        if (a is byte[] ba && b is byte[] bb) return ba.Concat(bb).ToArray();
        return Arith(a, b, true);
    }

    public static object Sub(object a, object b)
    {
        if (Nul(a) || Nul(b)) return null;
        bool ad = a is string sa && IsCanonDate(sa), bd = b is string sb && IsCanonDate(sb);
        if (ad && bd) return Fmt(Base1900 + (Date(a) - Date(b)));
        if (ad && TryNum(b, out var nb)) return Fmt(Date(a).AddDays(-Convert.ToDouble(nb, Inv)));
        if (TryNum(a, out var n1) && TryNum(b, out var n2)) return Arith(n1, n2, false);
        throw new SqliteException("Operand data type is invalid for subtract operator.", 8117);
    }

    public static string Str(object v) => v switch
    {
        null or DBNull => null,
        string s => s,
        long l => l.ToString(Inv),
        double d => d == Math.Floor(d) && Math.Abs(d) < 1e15 ? d.ToString("0.0###############", Inv).TrimEnd('0').TrimEnd('.') : d.ToString("0.################", Inv),
        byte[] b => "0x" + Convert.ToHexString(b),
        _ => Convert.ToString(v, Inv)
    };

    static string DefaultDate(DateTime d) => d.ToString("MMM", Inv) + " " + d.Day.ToString(Inv).PadLeft(2) + " " + d.Year + " " + d.ToString("h:mmtt", Inv).PadLeft(7);

    static string DateStyle(DateTime d, long style) => style switch
    {
        1 => d.ToString("MM/dd/yy", Inv), 101 => d.ToString("MM/dd/yyyy", Inv),
        2 => d.ToString("yy.MM.dd", Inv), 102 => d.ToString("yyyy.MM.dd", Inv),
        3 => d.ToString("dd/MM/yy", Inv), 103 => d.ToString("dd/MM/yyyy", Inv),
        4 => d.ToString("dd.MM.yy", Inv), 104 => d.ToString("dd.MM.yyyy", Inv),
        5 => d.ToString("dd-MM-yy", Inv), 105 => d.ToString("dd-MM-yyyy", Inv),
        6 => d.ToString("dd MMM yy", Inv), 106 => d.ToString("dd MMM yyyy", Inv),
        7 => d.ToString("MMM dd, yy", Inv), 107 => d.ToString("MMM dd, yyyy", Inv),
        8 or 108 => d.ToString("HH:mm:ss", Inv),
        10 => d.ToString("MM-dd-yy", Inv), 110 => d.ToString("MM-dd-yyyy", Inv),
        11 => d.ToString("yy/MM/dd", Inv), 111 => d.ToString("yyyy/MM/dd", Inv),
        12 => d.ToString("yyMMdd", Inv), 112 => d.ToString("yyyyMMdd", Inv),
        14 or 114 => d.ToString("HH:mm:ss:fff", Inv),
        20 or 120 => d.ToString("yyyy-MM-dd HH:mm:ss", Inv),
        21 or 121 => d.ToString(DtFmt, Inv),
        126 => d.ToString("yyyy-MM-ddTHH:mm:ss.fff", Inv),
        _ => DefaultDate(d)
    };

    public static object Convert_(string type, object v, object style)
    {
        if (Nul(v)) return null;
        var t = ColType.Parse(type);
        switch (t.Base)
        {
            // All integer types are handled alike, with no range check, so converting 300 to
            // tinyint returns 300, where SQL Server raises an arithmetic overflow error.
            case "int": case "bigint": case "smallint": case "tinyint":
                if (v is long) return v;
                if (v is double dd) return (long)Math.Truncate(dd);
                if (v is string s0)
                {
                    s0 = s0.Trim();
                    if (s0.Length == 0) return 0L;
                    if (long.TryParse(s0, NumberStyles.Integer, Inv, out var l)) return l;
                    if (IsCanonDate(s0)) return (long)Math.Floor((Date(s0) - Base1900).TotalDays);
                    throw new SqliteException($"Conversion failed when converting the varchar value '{s0}' to data type int.", 245);
                }
                return v;
            case "bit": return Coerce("bit", v);
            case "float": case "real": return TryNum(v, out var f) ? Convert.ToDouble(f, Inv) : throw new SqliteException("Error converting data type varchar to float.", 8114);
            // The value is rounded as a double rather than kept as an exact decimal, and precision
            // is not checked, unlike SQL Server's numeric types, which are exact and overflow when
            // the digits do not fit.
            case "decimal": case "money": case "smallmoney":
            {
                if (!TryNum(v, out var m)) throw new SqliteException("Error converting data type varchar to numeric.", 8114);
                int sc = t.Base == "decimal" ? t.Scale : 4;
                var r = Math.Round(Convert.ToDouble(m, Inv), sc, MidpointRounding.AwayFromZero);
                return sc == 0 ? (object)(long)r : r;
            }
            case "datetime": case "smalldatetime": case "date": case "datetime2": case "time": case "datetimeoffset":
            {
                var d = Date(v);
                if (t.Base == "date") d = d.Date;
                if (t.Base == "time") d = Base1900 + d.TimeOfDay;
                if (t.Base == "smalldatetime") d = d.Date.AddMinutes(Math.Round(d.TimeOfDay.TotalMinutes));
                return Fmt(d);
            }
            case "uniqueidentifier": return Coerce("uniqueidentifier", v);
            // Every string is encoded as UTF-16, so converting 'abc' gives six bytes; SQL Server
            // gives UTF-16 only for nvarchar and converts varchar through its single-byte code
            // page, giving three.
            case "varbinary": case "binary": return v is byte[] ? v : System.Text.Encoding.Unicode.GetBytes(Str(v));
            default:
            {
                string s;
                if (v is string sv && IsCanonDate(sv) && TryDate(sv, out var dt)) s = DateStyle(dt, Nul(style) ? 0 : Convert.ToInt64(style, Inv));
                else s = Str(v);
                int len = t.Len >= 0 ? t.Len : t.Max ? -1 : 30;
                if (len >= 0 && s.Length > len) s = s[..len];
                if ((t.Base is "char" or "nchar") && len > 0) s = s.PadRight(len);
                return s;
            }
        }
    }

    // normalizes what is stored in bit / uniqueidentifier / datetime columns (called by triggers)
    public static object Coerce(string type, object v)
    {
        if (Nul(v)) return null;
        switch (type)
        {
            case "bit":
                if (v is long l) return l != 0 ? 1L : 0L;
                if (v is double d) return d != 0 ? 1L : 0L;
                if (v is string s)
                {
                    s = s.Trim();
                    if (s.Equals("true", StringComparison.OrdinalIgnoreCase)) return 1L;
                    if (s.Equals("false", StringComparison.OrdinalIgnoreCase)) return 0L;
                    if (double.TryParse(s, NumberStyles.Float, Inv, out var x)) return x != 0 ? 1L : 0L;
                    throw new SqliteException($"Conversion failed when converting the varchar value '{s}' to data type bit.", 245);
                }
                return v;
            case "uniqueidentifier":
                if (v is byte[] b && b.Length == 16) return new Guid(b).ToString("D").ToUpperInvariant();
                if (v is string g)
                {
                    if (Guid.TryParse(g, out var gg)) return gg.ToString("D").ToUpperInvariant();
                    throw new SqliteException("Conversion failed when converting from a character string to uniqueidentifier.", 8169);
                }
                return v;
            case "datetime": case "smalldatetime": case "date":
                if (v is string ds && IsCanonDate(ds) && type == "datetime") return v;
                return Convert_(type, v, null);
        }
        return v;
    }

    /// <summary>
    /// Week and weekday numbers always take Sunday as the first day, which is SQL Server's
    /// us_english default; SET DATEFIRST has no effect on them here.
    /// </summary>
    static int DatePart(string part, DateTime d) => part.ToLowerInvariant() switch
    {
        "year" or "yy" or "yyyy" => d.Year,
        "quarter" or "qq" or "q" => (d.Month - 1) / 3 + 1,
        "month" or "mm" or "m" => d.Month,
        "dayofyear" or "dy" or "y" => d.DayOfYear,
        "day" or "dd" or "d" => d.Day,
        "week" or "wk" or "ww" => (d.DayOfYear + (int)new DateTime(d.Year, 1, 1).DayOfWeek - 1) / 7 + 1,
        "weekday" or "dw" or "w" => (int)d.DayOfWeek + 1,
        "hour" or "hh" => d.Hour,
        "minute" or "mi" or "n" => d.Minute,
        "second" or "ss" or "s" => d.Second,
        "millisecond" or "ms" => d.Millisecond,
        _ => throw new SqliteException($"'{part}' is not a recognized datepart option.", 155)
    };

    static DateTime DateAdd(string part, double n, DateTime d) => part.ToLowerInvariant() switch
    {
        "year" or "yy" or "yyyy" => d.AddYears((int)n),
        "quarter" or "qq" or "q" => d.AddMonths(3 * (int)n),
        "month" or "mm" or "m" => d.AddMonths((int)n),
        "dayofyear" or "dy" or "y" or "day" or "dd" or "d" or "weekday" or "dw" or "w" => d.AddDays((int)n),
        "week" or "wk" or "ww" => d.AddDays(7 * (int)n),
        "hour" or "hh" => d.AddHours((int)n),
        "minute" or "mi" or "n" => d.AddMinutes((int)n),
        "second" or "ss" or "s" => d.AddSeconds((int)n),
        "millisecond" or "ms" => d.AddMilliseconds((int)n),
        _ => throw new SqliteException($"'{part}' is not a recognized dateadd option.", 155)
    };

    /// <summary>
    /// Day, dayofyear and weekday fall to the last arm, but so does any unknown datepart, which
    /// counts days here while SQL Server rejects it as it does in DATEPART.
    /// </summary>
    static long DateDiff(string part, DateTime a, DateTime b) => part.ToLowerInvariant() switch
    {
        "year" or "yy" or "yyyy" => b.Year - a.Year,
        "quarter" or "qq" or "q" => (b.Year - a.Year) * 4 + (b.Month - 1) / 3 - (a.Month - 1) / 3,
        "month" or "mm" or "m" => (b.Year - a.Year) * 12 + b.Month - a.Month,
        "week" or "wk" or "ww" => (long)Math.Floor((b.Date.AddDays(-(int)b.DayOfWeek) - a.Date.AddDays(-(int)a.DayOfWeek)).TotalDays / 7),
        "hour" or "hh" => (long)Math.Floor((Trunc(b, TimeSpan.TicksPerHour) - Trunc(a, TimeSpan.TicksPerHour)).TotalHours),
        "minute" or "mi" or "n" => (long)Math.Floor((Trunc(b, TimeSpan.TicksPerMinute) - Trunc(a, TimeSpan.TicksPerMinute)).TotalMinutes),
        "second" or "ss" or "s" => (long)Math.Floor((Trunc(b, TimeSpan.TicksPerSecond) - Trunc(a, TimeSpan.TicksPerSecond)).TotalSeconds),
        "millisecond" or "ms" => (long)(b - a).TotalMilliseconds,
        _ => (long)(b.Date - a.Date).TotalDays
    };
    static DateTime Trunc(DateTime d, long ticks) => new(d.Ticks - d.Ticks % ticks);

    static long L(object o) => Convert.ToInt64(o is string s ? double.Parse(s, Inv) : o, Inv);

    /// <summary>
    /// The TSQL_CI collation orders by code point after case folding, which can place punctuation
    /// and accented letters elsewhere than SQL Server's default dictionary-ordered Latin1 collation
    /// does.
    /// </summary>
    public static void Register(SqliteConnection c)
    {
        // SQL Server's default collation: case-insensitive, trailing spaces ignored
        c.CreateCollation("TSQL_CI", (a, b) => a.AsSpan().TrimEnd(' ').CompareTo(b.AsSpan().TrimEnd(' '), StringComparison.OrdinalIgnoreCase));
        c.CreateFunction("tsql_add", (object a, object b) => Add(a, b), true);
        c.CreateFunction("tsql_sub", (object a, object b) => Sub(a, b), true);
        c.CreateFunction("tsql_convert", (object[] a) => Convert_((string)a[0], a[1], a.Length > 2 ? a[2] : null), true);
        c.CreateFunction("tsql_coerce", (string t, object v) => Coerce(t, v), true);
        c.CreateFunction("tsql_getdate", () => Fmt(DateTime.Now), false);
        c.CreateFunction("tsql_getutcdate", () => Fmt(DateTime.UtcNow), false);
        c.CreateFunction("tsql_newid", () => Guid.NewGuid().ToString("D").ToUpperInvariant(), false);
        c.CreateFunction("tsql_scope_identity", () => (object)ScopeIdentity(), false);
        c.CreateFunction("tsql_len", (object v) => Nul(v) ? null : (object)(long)Str(v).TrimEnd(' ').Length, true);
        c.CreateFunction("tsql_left", (object v, object n) => Nul(v) || Nul(n) ? null : Str(v)[..(int)Math.Clamp(L(n), 0, Str(v).Length)], true);
        c.CreateFunction("tsql_right", (object v, object n) => Nul(v) || Nul(n) ? null : Str(v)[(Str(v).Length - (int)Math.Clamp(L(n), 0, Str(v).Length))..], true);
        c.CreateFunction("tsql_day", (object v) => Nul(v) ? null : (object)(long)Date(v).Day, true);
        c.CreateFunction("tsql_month", (object v) => Nul(v) ? null : (object)(long)Date(v).Month, true);
        c.CreateFunction("tsql_year", (object v) => Nul(v) ? null : (object)(long)Date(v).Year, true);
        c.CreateFunction("tsql_datepart", (string p, object v) => Nul(v) ? null : (object)(long)DatePart(p, Date(v)), true);
        c.CreateFunction("tsql_datename", (string p, object v) => Nul(v) ? null : p.ToLowerInvariant() is "weekday" or "dw" or "w" ? Date(v).DayOfWeek.ToString()
            : p.ToLowerInvariant() is "month" or "mm" or "m" ? Date(v).ToString("MMMM", Inv) : DatePart(p, Date(v)).ToString(Inv), true);
        c.CreateFunction("tsql_dateadd", (string p, object n, object v) => Nul(v) || Nul(n) ? null : Fmt(DateAdd(p, Convert.ToDouble(n, Inv), Date(v))), true);
        c.CreateFunction("tsql_datediff", (string p, object a, object b) => Nul(a) || Nul(b) ? null : (object)DateDiff(p, Date(a), Date(b)), true);
        c.CreateFunction("tsql_charindex", (object[] a) =>
        {
            if (Nul(a[0]) || Nul(a[1])) return null;
            string f = Str(a[0]), s = Str(a[1]);
            int st = a.Length > 2 && !Nul(a[2]) ? Math.Max(0, (int)L(a[2]) - 1) : 0;
            return st > s.Length ? 0L : (object)(long)(s.IndexOf(f, st, StringComparison.OrdinalIgnoreCase) + 1);
        }, true);
        c.CreateFunction("tsql_space", (object n) => Nul(n) ? null : new string(' ', (int)Math.Max(0, L(n))), true);
        c.CreateFunction("tsql_replicate", (object s, object n) => Nul(s) || Nul(n) ? null : string.Concat(Enumerable.Repeat(Str(s), (int)Math.Max(0, L(n)))), true);
        c.CreateFunction("tsql_isnumeric", (object v) => !Nul(v) && TryNum(v, out _) ? 1L : 0L, true);
        // When the rounded number is wider than the length, the text is returned in full, whereas
        // SQL Server's STR fills the result with asterisks, so STR(123456, 3) gives '***' there.
        c.CreateFunction("tsql_str", (object[] a) => Nul(a[0]) ? null : Math.Round(Convert.ToDouble(a[0], Inv), a.Length > 2 ? (int)L(a[2]) : 0).ToString(Inv).PadLeft(a.Length > 1 ? (int)L(a[1]) : 10), true);
    }
}

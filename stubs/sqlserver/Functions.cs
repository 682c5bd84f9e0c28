// The T-SQL built-in functions the program's SQL calls, as SQLite functions of the stand-in.
// Datetimes are kept as text 'yyyy-MM-dd HH:mm:ss.fff' so that they sort and compare as text.
using System.Globalization;
using System.Text.RegularExpressions;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn;

static class Functions
{
    static readonly CultureInfo Inv = CultureInfo.InvariantCulture;

    public static void Register(SqliteConnection c, Engine e)
    {
        c.CreateFunction("getdate", () => Dates.Store(DateTime.Now));
        c.CreateFunction("tconvert", (object[] a) => Convert(Str(a[0]), N(a[1]), a.Length > 2 && N(a[2]) != null ? (int?)ToLong(a[2]) : null, e.DateOrder), isDeterministic: true);
        c.CreateFunction("datepart", (object p, object d) => Date(d, e) is DateTime x ? DatePart(Part(p), x) : (object)null, isDeterministic: true);
        c.CreateFunction("datename", (object p, object d) => Date(d, e) is DateTime x ? DateName(Part(p), x) : null, isDeterministic: true);
        c.CreateFunction("dateadd", (object p, object n, object d) => Date(d, e) is DateTime x && N(n) != null ? Dates.Store(DateAdd(Part(p), (int)ToDouble(n), x)) : null, isDeterministic: true);
        c.CreateFunction("datediff", (object p, object a, object b) => Date(a, e) is DateTime x && Date(b, e) is DateTime y ? DateDiff(Part(p), x, y) : (object)null, isDeterministic: true);
        c.CreateFunction("day", (object d) => Date(d, e) is DateTime x ? x.Day : (object)null, isDeterministic: true);
        c.CreateFunction("month", (object d) => Date(d, e) is DateTime x ? x.Month : (object)null, isDeterministic: true);
        c.CreateFunction("year", (object d) => Date(d, e) is DateTime x ? x.Year : (object)null, isDeterministic: true);
        // A negative length is clamped to 0 here and gives an empty string, whereas SQL Server's
        // LEFT raises an error for a negative length.
        c.CreateFunction("tleft", (object s, object n) => Text(s) is string x && N(n) != null ? x.Substring(0, (int)Math.Clamp(ToLong(n), 0, x.Length)) : null, isDeterministic: true);
        c.CreateFunction("tlen", (object s) => Text(s) is string x ? x.TrimEnd(' ').Length : (object)null, isDeterministic: true);
        c.CreateFunction("tadd", (object a, object b) => Add(N(a), N(b)), isDeterministic: true);
        c.CreateFunction("tsub", (object a, object b) => Sub(N(a), N(b)), isDeterministic: true);
        c.CreateFunction("tgetvar", (string name) => e.Vars.TryGetValue(name, out var v) ? v : null);
        c.CreateFunction("tsetvar", (string name, object v) => e.Vars[name] = N(v));
    }

    static object N(object v) => v is DBNull ? null : v;
    static string Str(object v) => N(v)?.ToString();
    static string Text(object v) => N(v) switch { null => null, double d => FormatNumber(d), byte[] b => System.Text.Encoding.Latin1.GetString(b), var x => System.Convert.ToString(x, Inv) };
    static DateTime? Date(object v, Engine e) => N(v) == null ? null : Dates.From(N(v), e.DateOrder, null);

    public static string FormatNumber(double d) => d.ToString("0.###############", Inv);

    public static long ToLong(object v) => N(v) switch
    {
        long l => l,
        double d => (long)Math.Truncate(d),
        string s when s.Trim() == "" => 0,
        string s when long.TryParse(s.Trim(), NumberStyles.Integer, Inv, out var l) => l,
        var x => throw new SqlError(245, $"Conversion failed when converting the varchar value '{x}' to data type int.")
    };

    public static double ToDouble(object v) => N(v) switch
    {
        long l => l,
        double d => d,
        string s when double.TryParse(s.Trim(), NumberStyles.Float, Inv, out var d) => d,
        var x => throw new SqlError(8114, $"Error converting data type varchar to numeric (value '{x}').")
    };

    static bool IsNumber(object v) => v is long || v is double;

    static object Add(object a, object b)
    {
        if (a == null || b == null) return null;
        if (a is byte[] x && b is byte[] y) return x.Concat(y).ToArray();
        if (a is string sa && b is string sb) return sa + sb;
        if (a is string da && Dates.IsStored(da) && IsNumber(b)) return Dates.Store(Dates.Parse(da, "ymd").AddDays(ToDouble(b)));
        if (b is string db && Dates.IsStored(db) && IsNumber(a)) return Dates.Store(Dates.Parse(db, "ymd").AddDays(ToDouble(a)));
        if (Whole(a) && Whole(b)) return ToLong(a) + ToLong(b);
        return ToDouble(a) + ToDouble(b);
    }

    static object Sub(object a, object b)
    {
        if (a == null || b == null) return null;
        if (a is string da && Dates.IsStored(da))
        {
            var d = Dates.Parse(da, "ymd");
            if (b is string db && Dates.IsStored(db)) return Dates.Store(Dates.Base + (d - Dates.Parse(db, "ymd")));
            return Dates.Store(d.AddDays(-ToDouble(b)));
        }
        if (Whole(a) && Whole(b)) return ToLong(a) - ToLong(b);
        return ToDouble(a) - ToDouble(b);
    }

    // an operand that T-SQL would take as an int
    static bool Whole(object v) => v is long || (v is string s && long.TryParse(s.Trim(), NumberStyles.Integer, Inv, out _));

    /// <summary>CONVERT(type, value[, style]) and CAST(value AS type).</summary>
    public static object Convert(string type, object v, int? style, string order)
    {
        var m = Regex.Match(type.ToLowerInvariant().Replace(" ", ""), @"^(\w+)(?:\((max|\d+)(?:,(\d+))?\))?$");
        if (!m.Success) throw new SqlError(243, $"Type {type} is not a defined system type.");
        string baseType = m.Groups[1].Value;
        int? len = m.Groups[2].Success && m.Groups[2].Value != "max" ? int.Parse(m.Groups[2].Value) : null;
        int scale = m.Groups[3].Success ? int.Parse(m.Groups[3].Value) : 0;
        if (v == null) return null;
        switch (baseType)
        {
            case "datetime": case "smalldatetime": case "datetime2": case "date":
                var d = Dates.From(v, order, style);
                return Dates.Store(baseType == "date" ? d.Date : d);
            case "varchar": case "nvarchar": case "char": case "nchar": case "text": case "ntext": case "sysname":
                string s = v is string str && style != null && Dates.IsStored(str) ? Dates.Format(Dates.Parse(str, "ymd"), style.Value) : Text(v);
                int max = len ?? (baseType is "text" or "ntext" || m.Groups[2].Value == "max" ? int.MaxValue : 30);
                if (s.Length > max) s = s.Substring(0, max);
                if (baseType is "char" or "nchar" && len != null) s = s.PadRight(len.Value);
                return s;
            // All four integer types give the same unchecked long, so CAST(300 AS tinyint) yields
            // 300 here, where SQL Server raises an arithmetic overflow error.
            case "int": case "bigint": case "smallint": case "tinyint":
                if (v is string si && !long.TryParse(si.Trim(), NumberStyles.Integer, Inv, out _) && si.Trim() != "")
                    throw new SqlError(245, $"Conversion failed when converting the varchar value '{si}' to data type {baseType}.");
                return ToLong(v);
            // The precision is ignored and the result is a rounded double, not an exact decimal,
            // so a value too large for the declared precision passes here instead of failing as in
            // SQL Server.
            case "decimal": case "numeric":
                return Math.Round(ToDouble(v), scale, MidpointRounding.AwayFromZero);
            case "money": case "smallmoney":
                return Math.Round(ToDouble(v), 4, MidpointRounding.AwayFromZero);
            case "float": case "real":
                return v is string fs && fs.Trim() == "" ? 0.0 : ToDouble(v);
            case "bit":
                if (v is string b) return b.Trim().ToLowerInvariant() switch { "true" => 1L, "false" => 0L, var t => ToDouble(t) != 0 ? 1L : 0L };
                return ToDouble(v) != 0 ? 1L : 0L;
            case "varbinary": case "binary": case "image":
                return v is string bs ? System.Text.Encoding.Latin1.GetBytes(bs) : v;
            // Any text is accepted here, while SQL Server rejects a string that is not a valid
            // GUID.
            case "uniqueidentifier":
                return Text(v);
            default:
                throw new SqlError(243, $"Type {type} is not a defined system type.");
        }
    }

    static string Part(object p)
    {
        string s = Str(p).ToLowerInvariant();
        return s switch
        {
            "yy" or "yyyy" => "year", "qq" or "q" => "quarter", "mm" or "m" => "month", "dy" or "y" => "dayofyear",
            "dd" or "d" => "day", "wk" or "ww" => "week", "dw" or "w" => "weekday", "hh" => "hour", "mi" or "n" => "minute",
            "ss" or "s" => "second", "ms" => "millisecond", _ => s
        };
    }

    /// <summary>
    /// The weekday and week parts are counted as if DATEFIRST were 7, with Sunday as day 1 and
    /// weeks starting on Sunday, whatever the session says; SQL Server follows SET DATEFIRST.
    /// </summary>
    static object DatePart(string part, DateTime d) => part switch
    {
        "year" => d.Year, "quarter" => (d.Month - 1) / 3 + 1, "month" => d.Month, "dayofyear" => d.DayOfYear, "day" => d.Day,
        "week" => DateDiff("week", new DateTime(d.Year, 1, 1), d) + 1, "weekday" => (int)d.DayOfWeek + 1,
        "hour" => d.Hour, "minute" => d.Minute, "second" => d.Second, "millisecond" => d.Millisecond,
        _ => throw new SqlError(155, $"'{part}' is not a recognized datepart option.")
    };

    /// <summary>
    /// Month and weekday names are always English here, while SQL Server's DATENAME follows the
    /// session language.
    /// </summary>
    static string DateName(string part, DateTime d) => part switch
    {
        "month" => d.ToString("MMMM", Inv),
        "weekday" => d.DayOfWeek.ToString(),
        _ => System.Convert.ToString(DatePart(part, d), Inv)
    };

    static DateTime DateAdd(string part, int n, DateTime d) => part switch
    {
        "year" => d.AddYears(n), "quarter" => d.AddMonths(3 * n), "month" => d.AddMonths(n),
        "dayofyear" or "day" or "weekday" => d.AddDays(n), "week" => d.AddDays(7 * n), "hour" => d.AddHours(n),
        "minute" => d.AddMinutes(n), "second" => d.AddSeconds(n), "millisecond" => d.AddMilliseconds(n),
        _ => throw new SqlError(155, $"'{part}' is not a recognized dateadd option.")
    };

    // DATEDIFF counts the boundaries crossed between the two dates
    static long DateDiff(string part, DateTime a, DateTime b)
    {
        static long Floor(DateTime d, long ticksPer) => d.Ticks / ticksPer;
        // The result is a long with no range check, whereas SQL Server's DATEDIFF returns int and
        // raises an overflow error, for example for a millisecond difference of more than about 24
        // days.
        return part switch
        {
            "year" => b.Year - a.Year,
            "quarter" => (b.Year * 4 + (b.Month - 1) / 3) - (a.Year * 4 + (a.Month - 1) / 3),
            "month" => (b.Year * 12 + b.Month) - (a.Year * 12 + a.Month),
            "dayofyear" or "day" or "weekday" => (long)(b.Date - a.Date).TotalDays,
            "week" => (long)Math.Floor((b.Date - Dates.Sunday).TotalDays / 7) - (long)Math.Floor((a.Date - Dates.Sunday).TotalDays / 7),
            "hour" => Floor(b, TimeSpan.TicksPerHour) - Floor(a, TimeSpan.TicksPerHour),
            "minute" => Floor(b, TimeSpan.TicksPerMinute) - Floor(a, TimeSpan.TicksPerMinute),
            "second" => Floor(b, TimeSpan.TicksPerSecond) - Floor(a, TimeSpan.TicksPerSecond),
            "millisecond" => Floor(b, TimeSpan.TicksPerMillisecond) - Floor(a, TimeSpan.TicksPerMillisecond),
            _ => throw new SqlError(155, $"'{part}' is not a recognized datediff option.")
        };
    }
}

/// <summary>SQL Server's datetime conversions: from numbers (days since 1900-01-01) and strings in the date styles.</summary>
static class Dates
{
    static readonly CultureInfo Inv = CultureInfo.InvariantCulture;
    public static readonly DateTime Base = new(1900, 1, 1);
    public static readonly DateTime Sunday = new(1899, 12, 31);
    static readonly Regex StoredRx = new(@"^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d\.\d{3}$");
    const string Clock = @"(\d{1,2}):(\d{1,2})(?::(\d{1,2})(?:[.:](\d{1,3}))?)?\s*([AaPp][Mm])?";
    const string Time = @"(?:[ T]+" + Clock + @")?\s*$";
    static readonly Regex Ymd = new(@"^(\d{4})[-/.]?(\d{1,2})[-/.]?(\d{1,2})" + Time);
    static readonly Regex Numeric = new(@"^(\d{1,2})[-/.](\d{1,2})[-/.](\d{2}|\d{4})" + Time);
    static readonly Regex DayMonName = new(@"^(\d{1,2})[ -]([A-Za-z]{3,9})[ ,-]+(\d{4})" + Time);
    static readonly Regex MonNameDay = new(@"^([A-Za-z]{3,9})\s+(\d{1,2}),?\s+(\d{4})" + Time);
    static readonly Regex TimeOnly = new(@"^" + Clock + @"\s*$");

    public static bool IsStored(string s) => StoredRx.IsMatch(s);
    public static string Store(DateTime d) => d.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv);

    public static DateTime From(object v, string order, int? style) => v switch
    {
        long l => Base.AddDays(l),
        double d => Base.AddDays(d),
        string s => Parse(s, StyleOrder(style) ?? order),
        _ => throw new SqlError(241, "Conversion failed when converting date and/or time from binary.")
    };

    static string StyleOrder(int? style) => (style % 100) switch
    {
        null or 0 => null,
        1 or 10 or 22 => "mdy",
        3 or 4 or 5 or 6 or 7 or 13 => "dmy",
        _ => "ymd"
    };

    public static DateTime Parse(string s, string order)
    {
        s = s.Trim();
        if (s == "") return Base;
        try
        {
            Match m;
            if ((m = Ymd.Match(s)).Success) return Make(m, G(m, 1), G(m, 2), G(m, 3));
            if ((m = Numeric.Match(s)).Success)
            {
                int a = G(m, 1), b = G(m, 2), y = G(m, 3);
                if (m.Groups[3].Value.Length == 2) y += y < 50 ? 2000 : 1900;
                return order == "dmy" ? Make(m, y, b, a) : Make(m, y, a, b);
            }
            if ((m = DayMonName.Match(s)).Success) return Make(m, G(m, 3), Month(m.Groups[2].Value), G(m, 1));
            if ((m = MonNameDay.Match(s)).Success) return Make(m, G(m, 3), Month(m.Groups[1].Value), G(m, 2));
            if ((m = TimeOnly.Match(s)).Success) return Base + TimeOf(m, 1);
        }
        catch (ArgumentOutOfRangeException) { }
        throw new SqlError(241, $"Conversion failed when converting date and/or time from character string ('{s}').");
    }

    static int G(Match m, int i) => int.Parse(m.Groups[i].Value, Inv);

    static int Month(string name)
    {
        for (int i = 1; i <= 12; i++)
            if (new DateTime(2000, i, 1).ToString("MMMM", Inv).StartsWith(name, StringComparison.OrdinalIgnoreCase) && name.Length >= 3) return i;
        throw new ArgumentOutOfRangeException(nameof(name));
    }

    static DateTime Make(Match m, int y, int mo, int d) => new DateTime(y, mo, d) + TimeOf(m, m.Groups.Count - 5);

    static TimeSpan TimeOf(Match m, int first)
    {
        if (!m.Groups[first].Success) return TimeSpan.Zero;
        int h = G(m, first), mi = G(m, first + 1);
        int sec = m.Groups[first + 2].Success ? G(m, first + 2) : 0;
        int ms = m.Groups[first + 3].Success ? int.Parse(m.Groups[first + 3].Value.PadRight(3, '0'), Inv) : 0;
        string ampm = m.Groups[first + 4].Value.ToUpperInvariant();
        if (ampm == "PM" && h < 12) h += 12;
        if (ampm == "AM" && h == 12) h = 0;
        if (h > 23 || mi > 59 || sec > 59) throw new ArgumentOutOfRangeException(nameof(m));
        return new TimeSpan(0, h, mi, sec, ms);
    }

    /// <summary>CONVERT(varchar, datetime, style).</summary>
    public static string Format(DateTime d, int style)
    {
        string f = style switch
        {
            1 => "MM/dd/yy", 101 => "MM/dd/yyyy", 2 => "yy.MM.dd", 102 => "yyyy.MM.dd", 3 => "dd/MM/yy", 103 => "dd/MM/yyyy",
            4 => "dd.MM.yy", 104 => "dd.MM.yyyy", 5 => "dd-MM-yy", 105 => "dd-MM-yyyy", 6 => "dd MMM yy", 106 => "dd MMM yyyy",
            7 => "MMM dd, yy", 107 => "MMM dd, yyyy", 8 or 108 => "HH:mm:ss", 10 => "MM-dd-yy", 110 => "MM-dd-yyyy",
            11 => "yy/MM/dd", 111 => "yyyy/MM/dd", 12 => "yyMMdd", 112 => "yyyyMMdd", 13 or 113 => "dd MMM yyyy HH:mm:ss:fff",
            20 or 120 => "yyyy-MM-dd HH:mm:ss", 23 => "yyyy-MM-dd", 126 => "yyyy-MM-ddTHH:mm:ss.fff", 21 or 121 => "yyyy-MM-dd HH:mm:ss.fff",
            _ => null
        };
        // A style not in the table, including ones SQL Server formats differently (such as 109 or
        // 114) and ones it rejects, gets the style 0 layout below.
        if (f != null) return d.ToString(f, Inv);
        // 0 / 100 and the rest: mon dd yyyy hh:miAM
        int h12 = d.Hour % 12 == 0 ? 12 : d.Hour % 12;
        return $"{d.ToString("MMM", Inv)} {d.Day,2} {d.Year} {h12,2}:{d.Minute:00}{(d.Hour < 12 ? "AM" : "PM")}";
    }
}

// Stands in for SQL Server: starts the TDS listener on 127.0.0.1 over one SQLite database file
// (created from the schema script when missing) and supplies the T-SQL functions SQLite lacks.
using System.Globalization;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Text.RegularExpressions;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn;

static class Program
{
    static int Main(string[] args)
    {
        int port = 14333;
        string db = null, schema = null;
        for (int i = 0; i < args.Length; i++)
        {
            switch (args[i])
            {
                case "--port": port = int.Parse(args[++i], CultureInfo.InvariantCulture); break;
                case "--db": db = args[++i]; break;
                case "--schema": schema = args[++i]; break;
                default: Console.Error.WriteLine($"unknown argument {args[i]}"); return 2;
            }
        }
        if (db == null) { Console.Error.WriteLine("usage: SqlServer --port N --db FILE.db [--schema SCRIPT.sql]"); return 2; }
        db = Path.GetFullPath(db);
        SQLitePCL.Batteries_V2.Init();
        if (!File.Exists(db))
        {
            if (schema == null) { Console.Error.WriteLine($"{db} does not exist and no --schema was given"); return 2; }
            string tmp = db + ".new";
            if (File.Exists(tmp)) File.Delete(tmp);
            Db.FilePath = tmp;
            try
            {
                if (!CreateDatabase(File.ReadAllText(schema))) { File.Delete(tmp); return 1; }
            }
            finally { SqliteConnection.ClearAllPools(); }
            File.Move(tmp, db);
        }
        Db.FilePath = db;
        using (var c = Db.Open()) Db.EnsureInternal(c);

        var listener = new TcpListener(IPAddress.Loopback, port);
        listener.Start();
        Console.WriteLine("ready");
        Console.Out.Flush();
        while (true)
        {
            var client = listener.AcceptTcpClient();
            client.NoDelay = true;
            new Thread(() => new TdsConnection(client).Run()) { IsBackground = true }.Start();
        }
    }

    /// <summary>Runs the schema script batch by batch (batches end at GO lines).</summary>
    static bool CreateDatabase(string script)
    {
        using (var c = Db.Open()) Db.EnsureInternal(c);
        using var s = new Session();
        var batches = Regex.Split(script, @"^\s*GO\s*(?:--.*)?$", RegexOptions.Multiline | RegexOptions.IgnoreCase);
        int n = 0;
        foreach (var b in batches)
        {
            n++;
            if (string.IsNullOrWhiteSpace(b)) continue;
            s.ExecuteBatch(b, null, out var err);
            if (err != null)
            {
                Console.Error.WriteLine($"schema batch {n} failed: {err.Message}\n{b.Trim()}");
                return false;
            }
        }
        return true;
    }
}

/// <summary>T-SQL functions that SQLite lacks, registered on every connection.</summary>
static class Functions
{
    static readonly DateTime Base = new(1900, 1, 1);

    public static void Register(SqliteConnection c)
    {
        F(c, "__datediff", a => DateDiff(S(a[0]), ParseDate(a[1]), ParseDate(a[2])));
        F(c, "__dateadd", a => DateAdd(S(a[0]), a[1], ParseDate(a[2])));
        F(c, "__datepart", a => DatePart(S(a[0]), ParseDate(a[1])));
        // This gives the number of the part as text, so a month or weekday comes back as a digit
        // string; SQL Server's DATENAME returns the name, such as the month's name.
        F(c, "__datename", a => { var d = ParseDate(a[1]); return d == null ? null : Convert.ToString(DatePart(S(a[0]), d), CultureInfo.InvariantCulture); });
        F(c, "__year", a => DatePart("year", ParseDate(a[0])));
        F(c, "__month", a => DatePart("month", ParseDate(a[0])));
        F(c, "__day", a => DatePart("day", ParseDate(a[0])));
        F(c, "__len", a => Null(a[0]) ? null : (object)(long)S(a[0]).TrimEnd(' ').Length);
        F(c, "__charindex", a =>
        {
            if (Null(a[0]) || Null(a[1])) return null;
            int start = a.Length > 2 && !Null(a[2]) ? Math.Max(0, Convert.ToInt32(a[2]) - 1) : 0;
            string hay = S(a[1]);
            if (start > hay.Length) return 0L;
            return (long)(hay.IndexOf(S(a[0]), start, StringComparison.OrdinalIgnoreCase) + 1);
        });
        // A negative count gives an empty string here and in __right below, where SQL Server's
        // LEFT and RIGHT raise an invalid length error instead.
        F(c, "__left", a => Null(a[0]) || Null(a[1]) ? null : (object)S(a[0]).Substring(0, Math.Clamp(Convert.ToInt32(a[1]), 0, S(a[0]).Length)));
        F(c, "__right", a =>
        {
            if (Null(a[0]) || Null(a[1])) return null;
            var s = S(a[0]); int n = Math.Clamp(Convert.ToInt32(a[1]), 0, s.Length);
            return s.Substring(s.Length - n);
        });
        F(c, "__concat", a => string.Concat(a.Select(x => Null(x) ? "" : S(x))));
        F(c, "__format", a =>
        {
            if (Null(a[0])) return null;
            string fmt = S(a[1]);
            var ci = a.Length > 2 && !Null(a[2]) ? CultureInfo.GetCultureInfo(S(a[2])) : CultureInfo.InvariantCulture;
            return a[0] switch
            {
                long l => l.ToString(fmt, ci),
                double d => d.ToString(fmt, ci),
                _ => ParseDate(a[0]) is DateTime dt ? dt.ToString(fmt, ci) : S(a[0])
            };
        });
        F(c, "__tobit", a => Null(a[0]) ? null : (object)(ToBit(a[0]) ? 1L : 0L));
        F(c, "__todatetime", a => ParseDate(a[0]) is DateTime d ? Session.FormatDate(d) : null);
        F(c, "__newid", a => Guid.NewGuid().ToString().ToUpperInvariant());
        // Only what double.TryParse accepts counts as numeric, so text such as a lone currency
        // sign gives 0 here, while SQL Server's ISNUMERIC returns 1 for it.
        F(c, "__isnumeric", a => !Null(a[0]) && double.TryParse(S(a[0]), NumberStyles.Float, CultureInfo.InvariantCulture, out _) ? 1L : 0L);
        // A negative count gives an empty string here; SQL Server's SPACE returns NULL for it.
        F(c, "__space", a => Null(a[0]) ? null : new string(' ', Math.Max(0, Convert.ToInt32(a[0]))));
    }

    static void F(SqliteConnection c, string name, Func<object[], object> f) => c.CreateFunction<object>(name, f, false);

    static bool Null(object o) => o == null || o is DBNull;
    static string S(object o) => o is byte[] b ? Encoding.UTF8.GetString(b) : Convert.ToString(o, CultureInfo.InvariantCulture);

    public static bool ToBit(object o) => o switch
    {
        long l => l != 0,
        double d => d != 0,
        string s => s.Trim().ToLowerInvariant() is "true" or "1" or "-1" || (double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, out var x) && x != 0),
        _ => false
    };

    static readonly string[] Formats =
    {
        "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyyMMdd", "yyyyMMdd HH:mm:ss.FFF",
        "dd.MM.yyyy HH:mm:ss", "dd.MM.yyyy", "d.M.yyyy", "d.M.yyyy H:mm:ss"
    };

    public static DateTime? ParseDate(object o)
    {
        switch (o)
        {
            case null: case DBNull: return null;
            case long l: return Base.AddDays(l);
            case double d: return Base.AddDays(d);
            case DateTime dt: return dt;
        }
        string s = S(o).Trim();
        if (s == "") return Base;
        if (DateTime.TryParseExact(s, Formats, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, out var r)) return r;
        if (DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, out r)) return r;
        // Text that matches no format gives null, so a bad date becomes NULL in every date
        // function instead of the conversion error SQL Server raises.
        return null;
    }

    static string Part(string p) => (p ?? "").ToLowerInvariant() switch
    {
        "year" or "yy" or "yyyy" => "year",
        "quarter" or "qq" or "q" => "quarter",
        "month" or "mm" or "m" => "month",
        "dayofyear" or "dy" or "y" => "dayofyear",
        "day" or "dd" or "d" => "day",
        "week" or "wk" or "ww" => "week",
        "weekday" or "dw" or "w" => "weekday",
        "hour" or "hh" => "hour",
        "minute" or "mi" or "n" => "minute",
        "second" or "ss" or "s" => "second",
        "millisecond" or "ms" => "millisecond",
        var x => x
    };

    // DATEDIFF counts the boundaries crossed, as SQL Server does.
    static object DateDiff(string part, DateTime? a, DateTime? b)
    {
        if (a == null || b == null) return null;
        DateTime x = a.Value, y = b.Value;
        long Trunc(DateTime d, long unit) => (long)Math.Floor(d.Ticks / (double)unit);
        return Part(part) switch
        {
            "year" => (long)(y.Year - x.Year),
            "quarter" => (long)((y.Year * 4 + (y.Month - 1) / 3) - (x.Year * 4 + (x.Month - 1) / 3)),
            "month" => (long)((y.Year * 12 + y.Month) - (x.Year * 12 + x.Month)),
            "day" or "dayofyear" or "weekday" => (long)(y.Date - x.Date).TotalDays,
            "week" => (long)Math.Floor((y.Date - new DateTime(1899, 12, 31)).TotalDays / 7) - (long)Math.Floor((x.Date - new DateTime(1899, 12, 31)).TotalDays / 7),
            "hour" => Trunc(y, TimeSpan.TicksPerHour) - Trunc(x, TimeSpan.TicksPerHour),
            "minute" => Trunc(y, TimeSpan.TicksPerMinute) - Trunc(x, TimeSpan.TicksPerMinute),
            "second" => Trunc(y, TimeSpan.TicksPerSecond) - Trunc(x, TimeSpan.TicksPerSecond),
            "millisecond" => Trunc(y, TimeSpan.TicksPerMillisecond) - Trunc(x, TimeSpan.TicksPerMillisecond),
            _ => throw new ArgumentException($"'{part}' is not a recognized datediff option.")
        };
    }

    static object DateAdd(string part, object n, DateTime? d)
    {
        if (d == null || Null(n)) return null;
        double v = Convert.ToDouble(n, CultureInfo.InvariantCulture);
        int iv = (int)v;
        DateTime r = Part(part) switch
        {
            "year" => d.Value.AddYears(iv),
            "quarter" => d.Value.AddMonths(iv * 3),
            "month" => d.Value.AddMonths(iv),
            "day" or "dayofyear" or "weekday" => d.Value.AddDays(iv),
            "week" => d.Value.AddDays(iv * 7),
            "hour" => d.Value.AddHours(iv),
            "minute" => d.Value.AddMinutes(iv),
            "second" => d.Value.AddSeconds(iv),
            "millisecond" => d.Value.AddMilliseconds(iv),
            _ => throw new ArgumentException($"'{part}' is not a recognized dateadd option.")
        };
        return Session.FormatDate(r);
    }

    static object DatePart(string part, DateTime? d)
    {
        if (d == null) return null;
        var x = d.Value;
        // Weekday and week always count from Sunday here; SQL Server shifts both by SET DATEFIRST,
        // which nothing in this stub reads.
        return Part(part) switch
        {
            "year" => (long)x.Year,
            "quarter" => (long)((x.Month - 1) / 3 + 1),
            "month" => (long)x.Month,
            "dayofyear" => (long)x.DayOfYear,
            "day" => (long)x.Day,
            "week" => (long)((x.DayOfYear + (int)new DateTime(x.Year, 1, 1).DayOfWeek - 1) / 7 + 1),
            "weekday" => (long)x.DayOfWeek + 1,
            "hour" => (long)x.Hour,
            "minute" => (long)x.Minute,
            "second" => (long)x.Second,
            "millisecond" => (long)x.Millisecond,
            _ => throw new ArgumentException($"'{part}' is not a recognized datepart option.")
        };
    }
}

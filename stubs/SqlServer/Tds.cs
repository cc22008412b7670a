// Stands in for SQL Server: the TDS 7.4 protocol as System.Data.SqlClient speaks it (pre-login
// without encryption, LOGIN7, SQL batches, sp_executesql RPCs, transactions, attention).
using System.Globalization;
using System.Numerics;
using System.Net.Sockets;
using System.Text;

namespace SqlServerStandIn;

/// <summary>
/// Serves one client socket with TDS messages in a loop. ReadMessage joins packets into one
/// message, and its type byte chooses pre-login, login, batch, RPC, transaction or attention
/// handling. Send splits each reply into packets of the negotiated size. Batch, RPC and transaction
/// requests run under Db.Lock against a Session made on first use or at login. W writes the reply
/// tokens, and R reads the RPC parameters.
/// </summary>
sealed class TdsConnection
{
    readonly TcpClient client;
    readonly NetworkStream net;
    int packetSize = 4096;
    Session session;
    static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 };   // SQL_Latin1_General_CP1_CI_AS
    static readonly Encoding Uni = Encoding.Unicode;
    long tranId;

    public TdsConnection(TcpClient c) { client = c; net = c.GetStream(); }

    public void Run()
    {
        try
        {
            while (true)
            {
                var msg = ReadMessage(out byte type, out byte status);
                if (msg == null) break;
                bool reset = (status & 0x18) != 0;
                switch (type)
                {
                    case 18: Send(PreLoginResponse()); break;
                    case 16: Send(Login(msg)); break;
                    case 1: Request(reset, w => Batch(msg, w)); break;
                    case 3: Request(reset, w => Rpc(msg, w)); break;
                    case 14: Request(reset, w => TransactionManager(msg, w)); break;
                    // Attention is acknowledged at once with a DONE carrying the attention flag.
                    // Requests here finish before the next message is read, so nothing is left to
                    // cancel, unlike SQL Server, which stops a batch that is still running.
                    case 6: { var w = new W(); w.Done(0xFD, 0x20, 0, 0); Send(w); break; }
                    default: { var w = new W(); w.Error(4014, $"Unsupported TDS packet type {type}."); w.Done(0xFD, 0x02, 0, 0); Send(w); break; }
                }
            }
        }
        catch (IOException) { }
        catch (SocketException) { }
        catch (ObjectDisposedException) { }
        catch (Exception e) { Console.Error.WriteLine("connection failed: " + e); }
        finally
        {
            if (session != null) lock (Db.Lock) session.Dispose();
            client.Dispose();
        }
    }

    void Request(bool reset, Action<W> body)
    {
        var w = new W();
        lock (Db.Lock)
        {
            session ??= new Session();
            if (reset) session.Reset();
            try { body(w); }
            catch (Exception e) when (e is not IOException)
            {
                // a failure while writing results: answer with the error alone
                w = new W();
                w.Error(e is SqlError se ? se.Number : 50000, e.Message);
                w.Done(0xFD, 0x02, 0, 0);
            }
        }
        if (reset)
        {
            var ack = new W();
            ack.B(0xE3); ack.US(3); ack.B(18); ack.B(0); ack.B(0);   // ENVCHANGE reset connection ack
            ack.Bytes(w.ToArray());
            w = ack;
        }
        Send(w);
    }

    // ---------------------------------------------------------------- packets
    byte[] ReadMessage(out byte type, out byte status)
    {
        type = 0; status = 0;
        var ms = new MemoryStream();
        var hdr = new byte[8];
        bool first = true;
        while (true)
        {
            if (!ReadExact(hdr, 8)) return null;
            if (first) { type = hdr[0]; status = hdr[1]; first = false; }
            int len = (hdr[2] << 8) | hdr[3];
            var body = new byte[Math.Max(0, len - 8)];
            if (!ReadExact(body, body.Length)) return null;
            ms.Write(body);
            if ((hdr[1] & 0x01) != 0) break;
        }
        return ms.ToArray();
    }

    bool ReadExact(byte[] b, int n)
    {
        int off = 0;
        while (off < n)
        {
            int r = net.Read(b, off, n - off);
            if (r <= 0) return false;
            off += r;
        }
        return true;
    }

    void Send(W w)
    {
        var data = w.ToArray();
        int max = packetSize - 8, off = 0;
        byte id = 1;
        do
        {
            int n = Math.Min(max, data.Length - off);
            var pkt = new byte[n + 8];
            pkt[0] = 4;
            pkt[1] = (byte)(off + n >= data.Length ? 1 : 0);
            pkt[2] = (byte)((n + 8) >> 8); pkt[3] = (byte)(n + 8);
            pkt[6] = id++;
            Buffer.BlockCopy(data, off, pkt, 8, n);
            net.Write(pkt, 0, pkt.Length);
            off += n;
        } while (off < data.Length);
        net.Flush();
    }

    // ---------------------------------------------------------------- pre-login and login
    static W PreLoginResponse()
    {
        var w = new W();
        // option table: VERSION, ENCRYPTION, INSTOPT, THREADID, MARS, terminator
        var data = new byte[][] { new byte[] { 15, 0, 0x07, 0xD0, 0, 0 }, new byte[] { 2 }, new byte[] { 0 }, Array.Empty<byte>(), new byte[] { 0 } };
        int off = data.Length * 5 + 1;
        for (int i = 0; i < data.Length; i++)
        {
            w.B((byte)i); w.B((byte)(off >> 8)); w.B((byte)off); w.B((byte)(data[i].Length >> 8)); w.B((byte)data[i].Length);
            off += data[i].Length;
        }
        w.B(0xFF);
        foreach (var d in data) w.Bytes(d);
        return w;
    }

    W Login(byte[] m)
    {
        var w = new W();
        // Unlike SQL Server, the login never reads the user name or password in LOGIN7, so any
        // credentials are accepted.
        int requested = BitConverter.ToInt32(m, 8);
        string Str(int at) { int ib = BitConverter.ToUInt16(m, at), cch = BitConverter.ToUInt16(m, at + 2); return cch == 0 ? "" : Uni.GetString(m, ib, cch * 2); }
        string database = m.Length > 72 ? Str(68) : "";
        // Only these two database names are accepted, and any other gives error 4060. An empty
        // name falls back to IXLEREN, where SQL Server would use the default database stored for
        // the login.
        if (database != "" && !database.Equals("IXLEREN", StringComparison.OrdinalIgnoreCase) && !database.Equals("master", StringComparison.OrdinalIgnoreCase))
        {
            w.Error(4060, $"Cannot open database \"{database}\" requested by the login. The login failed.", 11);
            w.Done(0xFD, 0x02, 0, 0);
            return w;
        }
        if (database == "") database = "IXLEREN";
        // A request below 512 leaves the size at 4096 instead of being refused or raised.
        if (requested >= 512 && requested <= 32767) packetSize = requested;
        else if (requested > 32767) packetSize = 32767;
        w.EnvString(1, database, "master");
        w.B(0xE3); w.US(1 + 1 + 5 + 1); w.B(7); w.B(5); w.Bytes(Collation); w.B(0);
        w.EnvString(2, "us_english", "");
        w.EnvString(4, packetSize.ToString(CultureInfo.InvariantCulture), "4096");
        // LOGINACK
        string prog = "SQL Server stand-in";
        w.B(0xAD); w.US(1 + 4 + 1 + prog.Length * 2 + 4);
        w.B(1); w.Bytes(new byte[] { 0x74, 0x00, 0x00, 0x04 }); w.BVarChar(prog); w.Bytes(new byte[] { 15, 0, 0x07, 0xD0 });
        w.Done(0xFD, 0, 0, 0);
        lock (Db.Lock) { session?.Dispose(); session = new Session(); }
        return w;
    }

    static int SkipHeaders(byte[] m)
    {
        if (m.Length < 4) return 0;
        int total = BitConverter.ToInt32(m, 0);
        return total >= 4 && total <= m.Length ? total : 0;
    }

    // ---------------------------------------------------------------- requests
    void Batch(byte[] m, W w)
    {
        int p = SkipHeaders(m);
        string sql = Uni.GetString(m, p, m.Length - p);
        Trace("batch", sql, null);
        var results = session.ExecuteBatch(sql, null, out var err);
        WriteResults(w, results, err, false);
    }

    void Rpc(byte[] m, W w)
    {
        var r = new R(m, SkipHeaders(m));
        while (r.Pos < m.Length)
        {
            string proc = null; int procId = 0;
            int nameLen = r.US();
            if (nameLen == 0xFFFF) procId = r.US(); else proc = r.Unicode(nameLen);
            r.US(); // option flags
            var args = new List<(string name, object value)>();
            while (r.Pos < m.Length && m[r.Pos] != 0x80 && m[r.Pos] != 0xFF)
            {
                string name = r.Unicode(r.B());
                r.B(); // status flags
                args.Add((name, r.TypedValue()));
            }
            if (r.Pos < m.Length) r.B();   // batch separator
            // Only sp_executesql, called by id 10 or by name, is run. Every other procedure,
            // including system procedures SQL Server provides, gets error 2812.
            bool exec = procId == 10 || (proc != null && proc.TrimStart('[').StartsWith("sp_executesql", StringComparison.OrdinalIgnoreCase));
            if (!exec)
            {
                w.Error(2812, $"Could not find stored procedure '{proc ?? "#" + procId}'.");
                w.Done(0xFE, 0x02, 0, 0);
                continue;
            }
            string sql = args.Count > 0 ? args[0].value as string ?? "" : "";
            var prms = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
            // Starting at index 2 skips the statement text and the parameter-declaration string.
            // The types declared there are never applied, so values keep the types they had on the
            // wire, whereas SQL Server converts them to the declared types.
            for (int i = 2; i < args.Count; i++) prms[args[i].name.TrimStart('@')] = args[i].value;
            Trace("rpc", sql, prms);
            var results = session.ExecuteBatch(sql, prms, out var err);
            WriteResults(w, results, err, true);
        }
    }

    void TransactionManager(byte[] m, W w)
    {
        int p = SkipHeaders(m);
        int req = BitConverter.ToUInt16(m, p);
        try
        {
            switch (req)
            {
                case 5:   // begin
                    session.BeginTran();
                    tranId++;
                    w.B(0xE3); w.US(1 + 1 + 8 + 1); w.B(8); w.B(8); w.Bytes(BitConverter.GetBytes(tranId)); w.B(0);
                    break;
                case 7:   // commit (optionally begin a new one)
                case 8:   // rollback
                    if (req == 7) session.CommitTran(); else session.RollbackTran();
                    w.B(0xE3); w.US(1 + 1 + 1 + 8); w.B((byte)(req == 7 ? 9 : 10)); w.B(0); w.B(8); w.Bytes(BitConverter.GetBytes(tranId));
                    var r = new R(m, p + 2);
                    r.Unicode(r.B());   // transaction name
                    if (r.Pos < m.Length && r.B() == 1)
                    {
                        session.BeginTran(); tranId++;
                        w.B(0xE3); w.US(1 + 1 + 8 + 1); w.B(8); w.B(8); w.Bytes(BitConverter.GetBytes(tranId)); w.B(0);
                    }
                    break;
                // A save point is acknowledged but not recorded, and the name read for a rollback
                // is discarded. A rollback therefore always undoes the whole transaction, unlike
                // SQL Server, which can roll back to a named save point.
                case 9: break;   // save point
                default: throw new SqlError(8525, "Distributed transactions are not supported by this server.");
            }
            w.Done(0xFD, 0, 0, 0);
        }
        catch (SqlError e) { w.Error(e.Number, e.Message); w.Done(0xFD, 0x02, 0, 0); }
    }

    static void Trace(string kind, string sql, Dictionary<string, object> prms)
    {
        if (Environment.GetEnvironmentVariable("SQLSTANDIN_TRACE") != "1") return;
        var sb = new StringBuilder(kind + ": " + sql);
        if (prms != null) foreach (var kv in prms) sb.Append($" | @{kv.Key}={(kv.Value is byte[] b ? $"<{b.Length} bytes>" : kv.Value ?? "NULL")}");
        Console.Error.WriteLine(sb.ToString());
    }

    static void WriteResults(W w, List<Result> results, SqlError err, bool inProc)
    {
        byte doneTok = inProc ? (byte)0xFF : (byte)0xFD;
        for (int i = 0; i < results.Count; i++)
        {
            var r = results[i];
            if (r.Cols != null) WriteRows(w, r);
            bool last = i == results.Count - 1 && err == null && !inProc;
            ushort st = (ushort)((last ? 0 : 0x01) | (r.Count >= 0 ? 0x10 : 0));
            w.Done(doneTok, st, r.CurCmd, r.Count < 0 ? 0 : r.Count);
        }
        if (err != null) w.Error(err.Number, err.Message);
        if (inProc)
        {
            w.B(0x79); w.I(err == null ? 0 : -6);
            w.Done(0xFE, (ushort)(err != null ? 0x02 : 0), 0xE0, 0);
        }
        else if (err != null || results.Count == 0) w.Done(0xFD, (ushort)(err != null ? 0x02 : 0), 0, 0);
    }

    // ---------------------------------------------------------------- result sets
    static void WriteRows(W w, Result r)
    {
        w.B(0x81); w.US(r.Cols.Count);
        foreach (var c in r.Cols)
        {
            // Every column is flagged nullable with user type 0, whatever the result actually
            // allows, whereas SQL Server reports each column's own nullability.
            w.I(0); w.US(0x0001 | 0x0008);
            TypeInfo(w, c.Type);
            w.BVarChar(c.Name ?? "");
        }
        foreach (var row in r.Rows)
        {
            w.B(0xD1);
            for (int i = 0; i < r.Cols.Count; i++) Value(w, r.Cols[i], row[i]);
        }
    }

    static (string, int, int) Parse(string type)
    {
        int p = type.IndexOf('(');
        if (p < 0) return (type, 0, 0);
        var args = type.Substring(p + 1).TrimEnd(')').Split(',');
        int a = args[0] == "max" ? -1 : int.Parse(args[0], CultureInfo.InvariantCulture);
        int b = args.Length > 1 ? int.Parse(args[1], CultureInfo.InvariantCulture) : 0;
        return (type.Substring(0, p), a, b);
    }

    static void TypeInfo(W w, string type)
    {
        var (t, a, b) = Parse(type);
        switch (t)
        {
            case "int": w.B(0x26); w.B(4); break;
            case "bigint": w.B(0x26); w.B(8); break;
            case "smallint": w.B(0x26); w.B(2); break;
            case "tinyint": w.B(0x26); w.B(1); break;
            case "bit": w.B(0x68); w.B(1); break;
            case "float": w.B(0x6D); w.B(8); break;
            case "real": w.B(0x6D); w.B(4); break;
            case "datetime": w.B(0x6F); w.B(8); break;
            case "smalldatetime": w.B(0x6F); w.B(4); break;
            case "numeric": case "decimal": w.B((byte)(t == "numeric" ? 0x6C : 0x6A)); w.B(17); w.B((byte)a); w.B((byte)b); break;
            case "nvarchar": w.B(0xE7); w.US(a < 0 ? 0xFFFF : a * 2); w.Bytes(Collation); break;
            // varbinary is always described as varbinary(max) and sent as PLP, whatever length the
            // type string gives.
            case "varbinary": w.B(0xA5); w.US(0xFFFF); break;
            default: throw new InvalidOperationException("type " + type);
        }
    }

    static SqlError Conv(object v, string type) =>
        new SqlError(245, $"Conversion failed when converting the value '{v}' to data type {type}.");

    static void Value(W w, Column c, object v)
    {
        var (t, a, b) = Parse(c.Type);
        bool isMax = (t == "nvarchar" && a < 0) || t == "varbinary";
        if (v == null)
        {
            if (isMax) w.UL(ulong.MaxValue);
            else if (t == "nvarchar") w.US(0xFFFF);
            else w.B(0);
            return;
        }
        switch (t)
        {
            case "int": case "bigint": case "smallint": case "tinyint":
                {
                    long l = v switch
                    {
                        long x => x,
                        double d => (long)d,
                        string s when long.TryParse(s.Trim(), NumberStyles.Integer, CultureInfo.InvariantCulture, out var x) => x,
                        string s when s.Trim().Equals("true", StringComparison.OrdinalIgnoreCase) => 1,
                        string s when s.Trim().Equals("false", StringComparison.OrdinalIgnoreCase) => 0,
                        _ => throw Conv(v, t)
                    };
                    if (t == "int") { w.B(4); w.I((int)l); }
                    else if (t == "bigint") { w.B(8); w.L(l); }
                    else if (t == "smallint") { w.B(2); w.S((short)l); }
                    else { w.B(1); w.B((byte)l); }
                    break;
                }
            case "bit": w.B(1); w.B((byte)(Functions.ToBit(v) ? 1 : 0)); break;
            case "float": case "real":
                {
                    double d = v switch
                    {
                        long x => x, double x => x,
                        string s when double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, out var x) => x,
                        _ => throw Conv(v, t)
                    };
                    if (t == "float") { w.B(8); w.Bytes(BitConverter.GetBytes(d)); } else { w.B(4); w.Bytes(BitConverter.GetBytes((float)d)); }
                    break;
                }
            case "datetime": case "smalldatetime":
                {
                    var d = Functions.ParseDate(v) ?? throw new SqlError(241, "Conversion failed when converting date and/or time from character string.");
                    var basis = new DateTime(1900, 1, 1);
                    if (t == "datetime")
                    {
                        int days = (d.Date - basis).Days;
                        long ticks = (long)Math.Round(d.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond);
                        if (ticks >= 300L * 86400) { days++; ticks -= 300L * 86400; }
                        w.B(8); w.I(days); w.I((int)ticks);
                    }
                    else
                    {
                        int days = (d.Date - basis).Days;
                        int mins = (int)Math.Round(d.TimeOfDay.TotalSeconds / 60.0, MidpointRounding.AwayFromZero);
                        if (mins >= 1440) { days++; mins -= 1440; }
                        w.B(4); w.US(days); w.US(mins);
                    }
                    break;
                }
            case "numeric": case "decimal":
                {
                    decimal d = v switch
                    {
                        long x => x, double x => (decimal)x,
                        string s when decimal.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, out var x) => x,
                        _ => throw Conv(v, t)
                    };
                    var scaled = new BigInteger(Math.Round(d * (decimal)Math.Pow(10, b)));
                    w.B(17); w.B((byte)(scaled.Sign < 0 ? 0 : 1));
                    var mag = BigInteger.Abs(scaled).ToByteArray(isUnsigned: true, isBigEndian: false);
                    var buf = new byte[16]; Array.Copy(mag, buf, Math.Min(16, mag.Length));
                    w.Bytes(buf);
                    break;
                }
            case "nvarchar":
                {
                    string s = v switch
                    {
                        string x => x,
                        long x => x.ToString(CultureInfo.InvariantCulture),
                        double x => x.ToString(CultureInfo.InvariantCulture),
                        byte[] x => "0x" + Convert.ToHexString(x),
                        _ => Convert.ToString(v, CultureInfo.InvariantCulture)
                    };
                    var bytes = Uni.GetBytes(s);
                    if (isMax) w.Plp(bytes); else { w.US(bytes.Length); w.Bytes(bytes); }
                    break;
                }
            case "varbinary":
                w.Plp(v switch { byte[] x => x, string s => Encoding.UTF8.GetBytes(s), long x => BitConverter.GetBytes(x), _ => Array.Empty<byte>() });
                break;
        }
    }
}

/// <summary>Little-endian writer for TDS tokens.</summary>
sealed class W
{
    readonly MemoryStream ms = new();
    public void B(byte b) => ms.WriteByte(b);
    public void Bytes(byte[] b) => ms.Write(b, 0, b.Length);
    public void US(int v) { B((byte)v); B((byte)(v >> 8)); }
    public void S(short v) => US(v);
    public void I(int v) => Bytes(BitConverter.GetBytes(v));
    public void L(long v) => Bytes(BitConverter.GetBytes(v));
    public void UL(ulong v) => Bytes(BitConverter.GetBytes(v));
    public void BVarChar(string s) { B((byte)s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }
    public void USVarChar(string s) { US(s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }
    public byte[] ToArray() => ms.ToArray();

    public void Plp(byte[] data)
    {
        UL((ulong)data.Length);
        if (data.Length > 0) { I(data.Length); Bytes(data); }
        I(0);
    }

    public void Done(byte token, ushort status, ushort curcmd, long count)
    {
        B(token); US(status); US(curcmd); L(count);
    }

    public void EnvString(byte type, string nv, string ov)
    {
        B(0xE3); US(1 + 1 + nv.Length * 2 + 1 + ov.Length * 2); B(type); BVarChar(nv); BVarChar(ov);
    }

    public void Error(int number, string msg, byte cls = 16)
    {
        string server = "localhost";
        if (msg.Length > 4000) msg = msg.Substring(0, 4000);
        B(0xAA); US(4 + 1 + 1 + 2 + msg.Length * 2 + 1 + server.Length * 2 + 1 + 4);
        // Every error token carries state 1, server name localhost, an empty procedure name and
        // line number 1, where SQL Server reports the real values.
        I(number); B(1); B(cls); USVarChar(msg); BVarChar(server); BVarChar(""); I(1);
    }
}

/// <summary>Reader for RPC parameters (TYPE_INFO and values).</summary>
sealed class R
{
    readonly byte[] m;
    public int Pos;
    public R(byte[] m, int pos) { this.m = m; Pos = pos; }
    public byte B() => m[Pos++];
    public int US() { int v = m[Pos] | (m[Pos + 1] << 8); Pos += 2; return v; }
    public int I() { int v = BitConverter.ToInt32(m, Pos); Pos += 4; return v; }
    public uint UI() { uint v = BitConverter.ToUInt32(m, Pos); Pos += 4; return v; }
    public ulong UL() { ulong v = BitConverter.ToUInt64(m, Pos); Pos += 8; return v; }
    public byte[] Take(int n) { var b = new byte[n]; Buffer.BlockCopy(m, Pos, b, 0, n); Pos += n; return b; }
    public string Unicode(int chars) { var s = Encoding.Unicode.GetString(m, Pos, chars * 2); Pos += chars * 2; return s; }

    byte[] Plp()
    {
        ulong total = UL();
        if (total == ulong.MaxValue) return null;
        var ms = new MemoryStream();
        while (true)
        {
            int n = (int)UI();
            if (n == 0) break;
            ms.Write(m, Pos, n); Pos += n;
        }
        return ms.ToArray();
    }

    static readonly DateTime Basis = new(1900, 1, 1);

    public object TypedValue()
    {
        byte type = B();
        switch (type)
        {
            case 0x1F: return null;
            case 0x30: return (long)B();
            case 0x32: return B() != 0;
            case 0x34: { var v = BitConverter.ToInt16(m, Pos); Pos += 2; return (long)v; }
            case 0x38: return (long)I();
            case 0x7F: return (long)UL();
            case 0x3B: { var v = BitConverter.ToSingle(m, Pos); Pos += 4; return (double)v; }
            case 0x3E: { var v = BitConverter.ToDouble(m, Pos); Pos += 8; return v; }
            case 0x3D: return DateTime8(Take(8));
            case 0x3A: return DateTime4(Take(4));
            case 0x3C: return Money(Take(8));
            case 0x7A: return Money(Take(4));
            case 0x26: case 0x68: case 0x6D: case 0x6E: case 0x6F: case 0x24:
                {
                    B(); // max length
                    int len = B();
                    if (len == 0) return null;
                    var d = Take(len);
                    return type switch
                    {
                        0x26 => len switch { 1 => (long)d[0], 2 => (long)BitConverter.ToInt16(d), 4 => (long)BitConverter.ToInt32(d), _ => BitConverter.ToInt64(d) },
                        0x68 => d[0] != 0,
                        0x6D => len == 4 ? (double)BitConverter.ToSingle(d) : BitConverter.ToDouble(d),
                        0x6E => Money(d),
                        0x6F => len == 8 ? DateTime8(d) : DateTime4(d),
                        _ => new Guid(d)
                    };
                }
            case 0x6A: case 0x6C:
                {
                    B(); B(); int scale = B();
                    int len = B();
                    if (len == 0) return null;
                    int sign = B();
                    var mag = new BigInteger(Take(len - 1), isUnsigned: true, isBigEndian: false);
                    if (sign == 0) mag = -mag;
                    return (decimal)mag / (decimal)BigInteger.Pow(10, scale);
                }
            case 0x28: { int len = B(); if (len == 0) return null; var d = Take(3); return new DateTime(1, 1, 1).AddDays(d[0] | d[1] << 8 | d[2] << 16); }
            case 0x29: case 0x2A: case 0x2B:
                {
                    int scale = B();
                    int len = B();
                    if (len == 0) return null;
                    var d = Take(len);
                    int tlen = type == 0x29 ? len : type == 0x2A ? len - 3 : len - 5;
                    ulong units = 0;
                    for (int i = tlen - 1; i >= 0; i--) units = units << 8 | d[i];
                    long ticks = (long)(units * (ulong)Math.Pow(10, 7 - scale));
                    if (type == 0x29) return new DateTime(1900, 1, 1).AddTicks(ticks);
                    // For datetimeoffset the two offset bytes after the date are never read. The
                    // stored UTC time comes back with its offset dropped, unlike SQL Server, which
                    // keeps the offset.
                    int days = d[tlen] | d[tlen + 1] << 8 | d[tlen + 2] << 16;
                    return new DateTime(1, 1, 1).AddDays(days).AddTicks(ticks);
                }
            case 0xA5: case 0xAD: case 0xA7: case 0xAF: case 0xE7: case 0xEF:
                {
                    int max = US();
                    bool chars = type is 0xA7 or 0xAF or 0xE7 or 0xEF;
                    // The five collation bytes are skipped, so non-Unicode text is later decoded
                    // as Latin-1 whatever collation the client sent. SQL Server uses that
                    // collation's code page instead.
                    if (chars) Pos += 5;
                    byte[] data;
                    if (max == 0xFFFF) data = Plp();
                    else { int len = US(); data = len == 0xFFFF ? null : Take(len); }
                    if (data == null) return null;
                    if (!chars) return data;
                    return type is 0xE7 or 0xEF ? Encoding.Unicode.GetString(data) : Encoding.Latin1.GetString(data);
                }
            case 0x22: case 0x23: case 0x63:
                {
                    I(); // max length
                    if (type != 0x22) Pos += 5;
                    int len = I();
                    if (len == -1) return null;
                    var data = Take(len);
                    return type == 0x22 ? data : type == 0x63 ? Encoding.Unicode.GetString(data) : Encoding.Latin1.GetString(data);
                }
        }
        throw new SqlError(8016, $"The incoming tabular data stream (TDS) remote procedure call (RPC) protocol stream is incorrect. Unsupported type 0x{type:X2}.");
    }

    static DateTime DateTime8(byte[] d)
    {
        int days = BitConverter.ToInt32(d, 0);
        uint ticks = BitConverter.ToUInt32(d, 4);
        return Basis.AddDays(days).AddMilliseconds(Math.Round(ticks * 10.0 / 3.0));
    }

    static DateTime DateTime4(byte[] d) => Basis.AddDays(BitConverter.ToUInt16(d, 0)).AddMinutes(BitConverter.ToUInt16(d, 2));

    static decimal Money(byte[] d)
    {
        long v = d.Length == 4 ? BitConverter.ToInt32(d) : ((long)BitConverter.ToInt32(d, 0) << 32) | BitConverter.ToUInt32(d, 4);
        return v / 10000m;
    }
}

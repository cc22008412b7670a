// Stands in for SQL Server: runs the program's T-SQL on the SQLite file (DML through the
// translator, DDL and IF blocks here) and answers with SQL Server's column types.
using System.Globalization;
using System.Text;
using Microsoft.Data.Sqlite;
using SQLitePCL;

namespace SqlServerStandIn;

sealed class SqlError : Exception
{
    public int Number;
    public SqlError(int number, string message) : base(message) { Number = number; }
}

sealed class Column { public string Name; public string Type; }   // Type: int, bit, nvarchar(50), nvarchar(max), datetime, ...

sealed class Result
{
    public List<Column> Cols;            // null: no result set
    public List<object[]> Rows;
    public long Count = -1;              // rows affected, -1 when none
    public byte CurCmd;
}

static class Db
{
    public static string FilePath;
    public static readonly object Lock = new();
    static int catalogVersion;
    static int builtVersion = -1;
    static Catalog catalog;

    public static void Changed() => Interlocked.Increment(ref catalogVersion);

    public static SqliteConnection Open()
    {
        var c = new SqliteConnection(new SqliteConnectionStringBuilder { DataSource = FilePath, Pooling = false }.ToString());
        c.Open();
        using (var cmd = c.CreateCommand())
        {
            cmd.CommandText = "PRAGMA foreign_keys=ON; PRAGMA busy_timeout=10000; PRAGMA recursive_triggers=OFF;";
            cmd.ExecuteNonQuery();
        }
        Functions.Register(c);
        return c;
    }

    public static Catalog Catalog(SqliteConnection c)
    {
        if (builtVersion == catalogVersion && catalog != null) return catalog;
        var cat = new Catalog();
        var names = new List<string>();
        using (var cmd = c.CreateCommand())
        {
            cmd.CommandText = "SELECT name FROM sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite!_%' ESCAPE '!'";
            using var r = cmd.ExecuteReader();
            while (r.Read()) names.Add(r.GetString(0));
        }
        foreach (var n in names)
        {
            var cols = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
            using var cmd = c.CreateCommand();
            cmd.CommandText = "SELECT name, type, pk FROM pragma_table_info($t)";
            cmd.Parameters.AddWithValue("$t", n);
            try
            {
                using var r = cmd.ExecuteReader();
                while (r.Read())
                {
                    string type = r.IsDBNull(1) ? "" : r.GetString(1);
                    cols[r.GetString(0)] = type;
                    // A column whose T-SQL type is integer (not int) and which is the primary key
                    // also counts as identity here, and SQLite fills it like a rowid. SQL Server
                    // generates no values for such a column.
                    if (r.GetInt64(2) == 1 && type.Equals("INTEGER", StringComparison.OrdinalIgnoreCase)) cat.IdentityTables.Add(n);
                }
            }
            catch (SqliteException) { }   // a view whose base is gone
            cat.Tables[n] = cols;
            cat.TableNames[n] = n;
        }
        catalog = cat; builtVersion = catalogVersion;
        return cat;
    }

    /// <summary>Internal tables the stand-in keeps in the file beside the program's tables.</summary>
    public static void EnsureInternal(SqliteConnection c)
    {
        using var cmd = c.CreateCommand();
        cmd.CommandText =
            "CREATE TABLE IF NOT EXISTS __constraints (name TEXT COLLATE NOCASE PRIMARY KEY, table_name TEXT COLLATE NOCASE, type TEXT);" +
            "CREATE TABLE IF NOT EXISTS __pending_views (name TEXT COLLATE NOCASE PRIMARY KEY, sql TEXT);" +
            "CREATE TABLE IF NOT EXISTS __sysdb (name nvarchar(128) COLLATE NOCASE, database_id int, create_date datetime);" +
            "INSERT INTO __sysdb SELECT 'master', 1, '2003-04-08 09:13:36.390' WHERE NOT EXISTS (SELECT 1 FROM __sysdb);" +
            "INSERT INTO __sysdb SELECT 'IXLEREN', 5, " + Translator.GetDate + " WHERE NOT EXISTS (SELECT 1 FROM __sysdb WHERE name = 'IXLEREN');";
        cmd.ExecuteNonQuery();
    }
}

sealed class Session : IDisposable
{
    public readonly SqliteConnection Conn;
    long? identity;
    long rowcount;
    public bool InTran;
    Dictionary<string, object> prms = new(StringComparer.OrdinalIgnoreCase);

    public Session() { Conn = Db.Open(); }

    public void Reset()
    {
        if (InTran) RollbackTran();
        identity = null; rowcount = 0;
    }

    public void Dispose()
    {
        try { if (InTran) RollbackTran(); } catch { }
        Conn.Dispose();
    }

    /// <summary>Runs a batch; results so far are kept when a statement fails (error is then set).</summary>
    public List<Result> ExecuteBatch(string sql, Dictionary<string, object> parameters, out SqlError error)
    {
        prms = parameters ?? new(StringComparer.OrdinalIgnoreCase);
        var results = new List<Result>();
        error = null;
        try
        {
            // The first error ends the batch and the remaining statements are skipped. SQL Server,
            // without XACT_ABORT, goes on after statement-level errors such as a duplicate key or
            // a NOT NULL violation.
            foreach (var s in TSql.ParseBatch(sql)) Exec(s, results);
        }
        catch (SqlError e) { error = e; }
        catch (SqliteException e) { error = MapError(e.Message); }
        return results;
    }

    Catalog Cat => Db.Catalog(Conn);

    void Exec(Stmt s, List<Result> results)
    {
        switch (s)
        {
            case BlockStmt b: foreach (var x in b.Items) Exec(x, results); break;
            case IfStmt f:
                if (EvalCondition(f.Cond)) Exec(f.Then, results);
                else if (f.Else != null) Exec(f.Else, results);
                break;
            case SimpleStmt ss: if (ss.Toks.Count > 0) ExecSimple(ss.Toks, results); break;
        }
    }

    bool EvalCondition(List<Tok> cond)
    {
        var t = new List<Tok> { Tok.W("SELECT"), Tok.W("CASE"), Tok.W("WHEN") };
        t.AddRange(cond);
        t.AddRange(new[] { Tok.W("THEN"), new Tok(TK.Num, "1"), Tok.W("ELSE"), new Tok(TK.Num, "0"), Tok.W("END") });
        var r = RunDml(t, 0);
        return r.Rows.Count > 0 && Convert.ToInt64(r.Rows[0][0]) == 1;
    }

    void ExecSimple(List<Tok> t, List<Result> results)
    {
        var f = t[0];
        string w = f.K == TK.Word ? f.T.ToUpperInvariant() : (f.K == TK.LParen ? "SELECT" : "");
        string w2 = t.Count > 1 && t[1].K == TK.Word ? t[1].T.ToUpperInvariant() : "";
        switch (w)
        {
            case "SELECT": case "WITH": results.Add(RunDml(t, 0xC1)); return;
            case "INSERT": results.Add(RunDml(t, 0xC3)); return;
            case "DELETE": results.Add(RunDml(t, 0xC4)); return;
            case "UPDATE": results.Add(RunDml(t, 0xC5)); return;
            // These statements are accepted and do nothing. SET options such as NOCOUNT have no
            // effect, DECLARE creates no variable, PRINT sends no message, and RETURN does not end
            // the batch as it does in SQL Server.
            case "SET": case "USE": case "PRINT": case "GRANT": case "RETURN": case "DECLARE": return;
            case "CREATE":
                if (w2 == "TABLE") CreateTable(t);
                else if (w2 == "VIEW") CreateView(t, 2);
                else if (w2 is "INDEX" or "UNIQUE" or "CLUSTERED" or "NONCLUSTERED") CreateIndex(t);
                else throw new SqlError(156, $"Incorrect syntax near the keyword '{w2}'.");
                AfterDdl(); return;
            case "ALTER":
                if (w2 == "TABLE") AlterTable(t);
                else if (w2 == "VIEW") { Strip(t); ExecSql("DROP VIEW IF EXISTS " + t[2]); CreateView(t, 2); }
                else throw new SqlError(156, $"Incorrect syntax near the keyword '{w2}'.");
                AfterDdl(); return;
            case "DROP": Drop(t); AfterDdl(); return;
            case "EXEC": case "EXECUTE": Exec(t); AfterDdl(); return;
            // TRUNCATE runs as a DELETE, unlike SQL Server's TRUNCATE TABLE. It reports a row
            // count, leaves the AUTOINCREMENT counter as it was, and is not refused for a table
            // that foreign keys reference.
            case "TRUNCATE": Strip(t); results.Add(Run("DELETE FROM " + t[2], null, 0xC4)); return;
            case "BEGIN": BeginTran(); return;
            case "COMMIT": CommitTran(); return;
            case "ROLLBACK": RollbackTran(); return;
        }
        throw new SqlError(102, $"Incorrect syntax near '{f.T}'.");
    }

    public void BeginTran()
    {
        // A second BEGIN inside a transaction is ignored, so transactions do not nest: the value
        // bound for __trancount stays 1 and the first COMMIT ends everything. SQL Server counts
        // each BEGIN and needs as many COMMITs. Db.Lock stays held until COMMIT or ROLLBACK, so
        // another session's BEGIN waits meanwhile, whereas SQL Server runs transactions side by
        // side.
        if (InTran) return;
        Monitor.Enter(Db.Lock);
        try { ExecSql("BEGIN"); InTran = true; }
        catch { Monitor.Exit(Db.Lock); throw; }
    }

    public void CommitTran()
    {
        if (!InTran) throw new SqlError(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.");
        try { ExecSql("COMMIT"); } finally { InTran = false; Monitor.Exit(Db.Lock); }
    }

    public void RollbackTran()
    {
        if (!InTran) throw new SqlError(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.");
        try { ExecSql("ROLLBACK"); } finally { InTran = false; Monitor.Exit(Db.Lock); }
    }

    Translator NewTranslator() => new Translator(Cat, n => prms.TryGetValue(n, out var v) ? v : null);

    void Strip(List<Tok> t) => NewTranslator().StripPrefixes(t);

    Result RunDml(List<Tok> t, byte curcmd)
    {
        var tr = NewTranslator();
        if (Debug) Console.Error.WriteLine("translate: " + TSql.Render(t));
        string sql = tr.Translate(t);
        if (Debug) Console.Error.WriteLine("  sqlite: " + sql);
        return Run(sql, tr.ParamMap, curcmd);
    }

    void ExecSql(string sql)
    {
        using var cmd = Conn.CreateCommand();
        cmd.CommandText = sql;
        cmd.ExecuteNonQuery();
    }

    // ---------------------------------------------------------------- running one SQLite statement
    Result Run(string sql, Dictionary<string, string> paramMap, byte curcmd)
    {
        var db = Conn.Handle;
        int rc = raw.sqlite3_prepare_v2(db, sql, out sqlite3_stmt stmt, out string tail);
        if (rc != raw.SQLITE_OK) { var msg = raw.sqlite3_errmsg(db).utf8_to_string(); stmt?.Dispose(); throw MapError(msg, sql); }
        using (stmt)
        {
            if (stmt == null) return new Result();
            int np = raw.sqlite3_bind_parameter_count(stmt);
            for (int i = 1; i <= np; i++)
            {
                string pn = raw.sqlite3_bind_parameter_name(stmt, i).utf8_to_string()?.TrimStart('@', '$', ':');
                object v;
                if (pn == Translator.IdentityParam) v = identity;
                else if (pn == "__rowcount") v = rowcount;
                else if (pn == "__trancount") v = InTran ? 1 : 0;
                else
                {
                    string tname = paramMap != null && paramMap.TryGetValue(pn, out var tn) ? tn : pn;
                    if (!prms.TryGetValue(tname, out v)) throw new SqlError(137, $"Must declare the scalar variable \"@{tname}\".");
                }
                Bind(stmt, i, v);
            }
            int nc = raw.sqlite3_column_count(stmt);
            var res = new Result { CurCmd = curcmd };
            string[] decl = null;
            if (nc > 0)
            {
                res.Cols = new List<Column>(); res.Rows = new List<object[]>(); decl = new string[nc];
                for (int i = 0; i < nc; i++)
                {
                    res.Cols.Add(new Column { Name = raw.sqlite3_column_name(stmt, i).utf8_to_string() ?? "" });
                    decl[i] = raw.sqlite3_column_decltype(stmt, i).utf8_to_string();
                }
            }
            while ((rc = raw.sqlite3_step(stmt)) == raw.SQLITE_ROW)
            {
                var row = new object[nc];
                for (int i = 0; i < nc; i++)
                {
                    switch (raw.sqlite3_column_type(stmt, i))
                    {
                        case raw.SQLITE_INTEGER: row[i] = raw.sqlite3_column_int64(stmt, i); break;
                        case raw.SQLITE_FLOAT: row[i] = raw.sqlite3_column_double(stmt, i); break;
                        case raw.SQLITE_TEXT: row[i] = raw.sqlite3_column_text(stmt, i).utf8_to_string(); break;
                        case raw.SQLITE_BLOB: row[i] = raw.sqlite3_column_blob(stmt, i).ToArray(); break;
                        default: row[i] = null; break;
                    }
                }
                res.Rows.Add(row);
            }
            if (rc != raw.SQLITE_DONE) throw MapError(raw.sqlite3_errmsg(db).utf8_to_string(), sql);
            if (nc > 0)
            {
                for (int i = 0; i < nc; i++) res.Cols[i].Type = ResolveType(res.Cols[i], decl[i], res.Rows, i);
                res.Count = res.Rows.Count;
                rowcount = res.Rows.Count;
            }
            else if (curcmd is 0xC3 or 0xC4 or 0xC5)
            {
                res.Count = raw.sqlite3_changes(db);
                rowcount = res.Count;
                if (curcmd == 0xC3 && res.Count > 0 && InsertTargetHasIdentity(sql)) identity = raw.sqlite3_last_insert_rowid(db);
            }
            return res;
        }
    }

    bool InsertTargetHasIdentity(string sql)
    {
        var t = TSql.Tokenize(sql);
        int i = 1;
        if (i < t.Count && t[i].Is("INTO")) i++;
        return i < t.Count && Cat.IdentityTables.Contains(t[i].T);
    }

    static void Bind(sqlite3_stmt stmt, int i, object v)
    {
        switch (v)
        {
            case null: case DBNull: raw.sqlite3_bind_null(stmt, i); break;
            case bool b: raw.sqlite3_bind_int64(stmt, i, b ? 1 : 0); break;
            case byte or short or int or long or sbyte or ushort or uint: raw.sqlite3_bind_int64(stmt, i, Convert.ToInt64(v)); break;
            case ulong ul: raw.sqlite3_bind_int64(stmt, i, (long)ul); break;
            case double or float: raw.sqlite3_bind_double(stmt, i, Convert.ToDouble(v)); break;
            case decimal d:
                if (d == Math.Truncate(d) && d >= long.MinValue && d <= long.MaxValue) raw.sqlite3_bind_int64(stmt, i, (long)d);
                else raw.sqlite3_bind_double(stmt, i, (double)d);
                break;
            case DateTime dt: raw.sqlite3_bind_text(stmt, i, FormatDate(dt)); break;
            case byte[] bytes: raw.sqlite3_bind_blob(stmt, i, bytes); break;
            case Guid g: raw.sqlite3_bind_text(stmt, i, g.ToString().ToUpperInvariant()); break;
            default: raw.sqlite3_bind_text(stmt, i, Convert.ToString(v, CultureInfo.InvariantCulture)); break;
        }
    }

    /// <summary>
    /// Milliseconds are kept exactly as given. SQL Server's datetime rounds them to steps of .000,
    /// .003 or .007 seconds.
    /// </summary>
    public static string FormatDate(DateTime dt) => dt.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture);

    /// <summary>The SQL Server type of a result column: the declared type, else one fitting the values.</summary>
    static string ResolveType(Column col, string decl, List<object[]> rows, int i)
    {
        if (col.Name == "@" + Translator.IdentityParam) { col.Name = ""; return "numeric(38,0)"; }
        string d = string.Concat((decl ?? "").Where(ch => !char.IsWhiteSpace(ch))).ToLowerInvariant();
        string baseType = d, arg = null;
        int p = d.IndexOf('(');
        if (p >= 0) { baseType = d.Substring(0, p).Trim(); arg = d.Substring(p + 1).TrimEnd(')').Trim(); }
        switch (baseType)
        {
            case "integer":
            case "int":
                foreach (var r in rows) if (r[i] is long l && (l > int.MaxValue || l < int.MinValue)) return "bigint";
                return "int";
            case "bigint": case "smallint": case "tinyint": case "bit": case "datetime": case "smalldatetime": return baseType;
            // SQL Server reports the declared types, but here date, datetime2 and datetimeoffset
            // are reported as datetime, and money as decimal(19,4). Below, char, varchar and
            // uniqueidentifier are reported as nvarchar.
            case "date": case "datetime2": case "datetimeoffset": return "datetime";
            case "float": case "double": return "float";
            case "real": return "real";
            case "money": case "smallmoney": return "decimal(19,4)";
            case "decimal": case "numeric": return "decimal(" + (arg ?? "18,0") + ")";
            case "image": case "varbinary": case "binary": case "blob": case "timestamp": case "rowversion": return "varbinary(max)";
            case "nvarchar": case "varchar": case "nchar": case "char": case "sysname": case "uniqueidentifier":
                {
                    int n = 4000;
                    if (baseType == "uniqueidentifier") n = 36;
                    else if (arg == null) n = 1;
                    else if (arg == "max" || !int.TryParse(arg, out n) || n < 0 || n > 4000) return "nvarchar(max)";
                    foreach (var r in rows) if (r[i] is string s && s.Length > n) return "nvarchar(max)";
                    return $"nvarchar({Math.Max(n, 1)})";
                }
            case "ntext": case "text": case "xml": case "clob": return "nvarchar(max)";
        }
        // an expression: choose from the values
        bool anyText = false, anyReal = false, anyInt = false, anyBlob = false, big = false; int maxLen = 0;
        // SQL Server types an expression by its operands. Here the type is guessed from the
        // returned values, so an empty result or a column of only NULLs is reported as int.
        foreach (var r in rows)
        {
            switch (r[i])
            {
                case string s: anyText = true; maxLen = Math.Max(maxLen, s.Length); break;
                case double: anyReal = true; break;
                case long l: anyInt = true; if (l > int.MaxValue || l < int.MinValue) big = true; break;
                case byte[]: anyBlob = true; break;
            }
        }
        if (anyBlob) return "varbinary(max)";
        if (anyText) return maxLen > 4000 ? "nvarchar(max)" : "nvarchar(4000)";
        if (anyReal) return "float";
        if (anyInt) return big ? "bigint" : "int";
        return d == "text" ? "nvarchar(4000)" : "int";
    }

    // ---------------------------------------------------------------- DDL
    void AfterDdl()
    {
        Db.Changed();
        // views set aside by DROP COLUMN come back once their columns exist again
        var pending = new List<(string, string)>();
        using (var cmd = Conn.CreateCommand())
        {
            cmd.CommandText = "SELECT name, sql FROM __pending_views";
            using var r = cmd.ExecuteReader();
            while (r.Read()) pending.Add((r.GetString(0), r.GetString(1)));
        }
        foreach (var (name, sql) in pending)
        {
            try
            {
                ExecSql(sql);
                using var cmd = Conn.CreateCommand();
                cmd.CommandText = "DELETE FROM __pending_views WHERE name = $n";
                cmd.Parameters.AddWithValue("$n", name);
                cmd.ExecuteNonQuery();
            }
            catch (SqliteException) { }
        }
        Db.Changed();
    }

    static string Q(string name) => "\"" + name.Replace("\"", "\"\"") + "\"";

    static List<List<Tok>> SplitTop(List<Tok> t, int from, int to)
    {
        var items = new List<List<Tok>>();
        var cur = new List<Tok>();
        int d = 0;
        for (int i = from; i < to; i++)
        {
            if (t[i].K == TK.LParen) d++; else if (t[i].K == TK.RParen) d--;
            if (d == 0 && t[i].K == TK.Comma) { items.Add(cur); cur = new List<Tok>(); continue; }
            cur.Add(t[i]);
        }
        if (cur.Count > 0) items.Add(cur);
        return items;
    }

    static List<string> NameList(List<Tok> t, int open)
    {
        var r = new List<string>();
        int close = TSql.Match(t, open);
        for (int i = open + 1; i < close; i++) if (t[i].IsName && !t[i].IsAny("ASC", "DESC")) r.Add(t[i].T);
        return r;
    }

    void AddConstraint(string name, string table, string type)
    {
        using var cmd = Conn.CreateCommand();
        cmd.CommandText = "INSERT OR REPLACE INTO __constraints (name, table_name, type) VALUES ($n, $t, $y)";
        cmd.Parameters.AddWithValue("$n", name);
        cmd.Parameters.AddWithValue("$t", table);
        cmd.Parameters.AddWithValue("$y", type);
        cmd.ExecuteNonQuery();
    }

    /// <summary>One column definition in SQLite form, keeping the T-SQL type as the declared type.</summary>
    string ColumnDef(List<Tok> it, string table, bool forAdd, out bool identity)
    {
        identity = false;
        string name = it[0].T;
        int i = 1;
        string type = "";
        if (i < it.Count && it[i].IsName && !it[i].IsAny("NOT", "NULL", "IDENTITY", "DEFAULT", "CONSTRAINT", "PRIMARY"))
        {
            type = it[i].T.ToLowerInvariant(); i++;
            if (i < it.Count && it[i].K == TK.LParen)
            {
                int c = TSql.Match(it, i);
                var args = new List<string>();
                for (int j = i + 1; j < c; j++) if (it[j].K != TK.Comma) args.Add(it[j].T.Equals("max", StringComparison.OrdinalIgnoreCase) ? "-1" : it[j].T);
                type += "(" + string.Join(",", args) + ")";
                i = c + 1;
            }
        }
        bool notNull = false, pk = false, unique = false;
        string dflt = null, refs = null;
        while (i < it.Count)
        {
            var k = it[i];
            // The IDENTITY seed and increment arguments are skipped. Numbering then follows
            // AUTOINCREMENT, starting at 1 and stepping by 1, whatever SQL Server would have used.
            if (k.Is("IDENTITY")) { identity = true; i++; if (i < it.Count && it[i].K == TK.LParen) i = TSql.Match(it, i) + 1; }
            else if (k.Is("NOT") && i + 1 < it.Count && it[i + 1].Is("NULL")) { notNull = true; i += 2; }
            else if (k.Is("NULL")) i++;
            else if (k.Is("CONSTRAINT")) i += 2;
            else if (k.Is("DEFAULT"))
            {
                i++;
                int s = i;
                if (i < it.Count && it[i].K == TK.LParen) i = TSql.Match(it, i) + 1;
                else if (i + 1 < it.Count && it[i + 1].K == TK.LParen) i = TSql.Match(it, i + 1) + 1;
                else { if (it[i].K == TK.Op) i++; i++; }
                var tr = NewTranslator();
                dflt = "(" + tr.Translate(it.GetRange(s, i - s)) + ")";
            }
            else if (k.Is("PRIMARY")) { pk = true; i += 2; while (i < it.Count && it[i].IsAny("CLUSTERED", "NONCLUSTERED")) i++; }
            else if (k.Is("UNIQUE")) { unique = true; i++; }
            else if (k.Is("REFERENCES"))
            {
                int s = i; i += 2;
                if (i < it.Count && it[i].K == TK.LParen) i = TSql.Match(it, i) + 1;
                while (i + 1 < it.Count && it[i].Is("ON")) { i += 2; if (i < it.Count && it[i].IsAny("NULL", "DEFAULT", "ACTION")) i++; }
                var rt = it.GetRange(s, i - s); Strip(rt);
                refs = TSql.Render(rt);
            }
            else i++;   // COLLATE x, ROWGUIDCOL, SPARSE, CLUSTERED, ...
        }
        if (identity) return Q(name) + " INTEGER PRIMARY KEY AUTOINCREMENT";
        var sb = new StringBuilder(Q(name) + " " + (type == "" ? "nvarchar(-1)" : type));
        // A NOT NULL column added without a default is added as nullable here. SQL Server refuses
        // such a column on a table that already has rows.
        if (notNull && (!forAdd || dflt != null)) sb.Append(" NOT NULL");
        if (dflt != null) sb.Append(" DEFAULT " + dflt);
        if (Catalog.KindOf(type) == "text") sb.Append(" COLLATE NOCASE");
        if (pk) { sb.Append(" PRIMARY KEY"); AddConstraint("PK_" + table, table, "PRIMARY KEY"); }
        if (unique) sb.Append(" UNIQUE");
        if (refs != null) sb.Append(" " + refs);
        return sb.ToString();
    }

    void CreateTable(List<Tok> t)
    {
        Strip(t);
        string table = t[2].T;
        int open = 3;
        if (open >= t.Count || t[open].K != TK.LParen) throw new SqlError(102, $"Incorrect syntax near '{table}'.");
        int close = TSql.Match(t, open);
        var items = SplitTop(t, open + 1, close);
        var defs = new List<string>();
        var identityCols = new HashSet<string>(StringComparer.OrdinalIgnoreCase);
        foreach (var it in items)
            if (it.Count > 1 && it[0].IsName && !it[0].IsAny("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX"))
                foreach (var x in it) if (x.Is("IDENTITY")) identityCols.Add(it[0].T);
        foreach (var it in items)
        {
            if (it.Count == 0) continue;
            int i = 0;
            string cname = null;
            if (it[0].Is("CONSTRAINT")) { cname = it[1].T; i = 2; }
            var k = it[i];
            if (k.Is("PRIMARY"))
            {
                int o = i + 2;
                while (o < it.Count && it[o].K != TK.LParen) o++;
                var cols = NameList(it, o);
                AddConstraint(cname ?? "PK_" + table, table, "PRIMARY KEY");
                if (cols.Count == 1 && identityCols.Contains(cols[0])) continue;
                defs.Add("PRIMARY KEY (" + string.Join(", ", cols.Select(Q)) + ")");
            }
            else if (k.Is("UNIQUE"))
            {
                int o = i + 1;
                while (o < it.Count && it[o].K != TK.LParen) o++;
                AddConstraint(cname ?? "UQ_" + table, table, "UNIQUE");
                defs.Add("UNIQUE (" + string.Join(", ", NameList(it, o).Select(Q)) + ")");
            }
            else if (k.Is("FOREIGN"))
            {
                var rest = it.GetRange(i, it.Count - i);
                Strip(rest);
                rest.RemoveAll(x => x.IsAny("CLUSTERED", "NONCLUSTERED"));
                AddConstraint(cname ?? "FK_" + table, table, "FOREIGN KEY");
                defs.Add(TSql.Render(rest));
            }
            else if (k.Is("CHECK"))
            {
                AddConstraint(cname ?? "CK_" + table, table, "CHECK");
                defs.Add("CHECK " + NewTranslator().Translate(it.GetRange(i + 1, it.Count - i - 1)));
            }
            else if (k.Is("INDEX")) continue;
            else defs.Add(ColumnDef(it, table, false, out _));
        }
        try { ExecSql("CREATE TABLE " + Q(table) + " (" + string.Join(", ", defs) + ")"); }
        catch (SqliteException e) { throw MapError(e.Message); }
        BitTriggers(table);
    }

    void CreateView(List<Tok> t, int nameAt)
    {
        Strip(t);
        string name = t[nameAt].T;
        int i = nameAt + 1;
        string cols = "";
        if (i < t.Count && t[i].K == TK.LParen) { int c = TSql.Match(t, i); cols = " (" + string.Join(", ", NameList(t, i).Select(Q)) + ")"; i = c + 1; }
        while (i < t.Count && !t[i].Is("AS")) i++;   // WITH SCHEMABINDING ...
        var body = t.GetRange(i + 1, t.Count - i - 1);
        string sql = "CREATE VIEW " + Q(name) + cols + " AS " + NewTranslator().Translate(body);
        try { ExecSql(sql); }
        catch (SqliteException e) { throw MapError(e.Message); }
    }

    void CreateIndex(List<Tok> t)
    {
        Strip(t);
        bool unique = t.Any(x => x.Is("UNIQUE"));
        int ix = t.FindIndex(x => x.Is("INDEX"));
        string name = t[ix + 1].T;
        int on = t.FindIndex(x => x.Is("ON"));
        string table = t[on + 1].T;
        var cols = NameList(t, on + 2);
        // With IF NOT EXISTS, an existing index name passes silently, and INCLUDE columns or a
        // filter after the column list are left out. SQL Server raises an error for the duplicate
        // name and honours both.
        ExecSql($"CREATE {(unique ? "UNIQUE " : "")}INDEX IF NOT EXISTS {Q(name)} ON {Q(table)} ({string.Join(", ", cols.Select(Q))})");
    }

    void Drop(List<Tok> t)
    {
        Strip(t);
        string what = t[1].T.ToUpperInvariant();
        int i = 2;
        bool ifExists = false;
        if (i + 1 < t.Count && t[i].Is("IF") && t[i + 1].Is("EXISTS")) { ifExists = true; i += 2; }
        var names = SplitTop(t, i, t.Count);
        foreach (var n in names)
        {
            if (n.Count == 0) continue;
            string name = n[0].T;
            if (what == "TABLE")
            {
                if (!ifExists && !Cat.Tables.ContainsKey(name)) throw new SqlError(3701, $"Cannot drop the table '{name}', because it does not exist or you do not have permission.");
                ExecSql("DROP TABLE IF EXISTS " + Q(name));
                using var cmd = Conn.CreateCommand();
                cmd.CommandText = "DELETE FROM __constraints WHERE table_name = $t";
                cmd.Parameters.AddWithValue("$t", name);
                cmd.ExecuteNonQuery();
            }
            else if (what == "VIEW")
            {
                if (!ifExists && !Cat.Tables.ContainsKey(name)) throw new SqlError(3701, $"Cannot drop the view '{name}', because it does not exist or you do not have permission.");
                ExecSql("DROP VIEW IF EXISTS " + Q(name));
                using var cmd = Conn.CreateCommand();
                cmd.CommandText = "DELETE FROM __pending_views WHERE name = $t";
                cmd.Parameters.AddWithValue("$t", name);
                cmd.ExecuteNonQuery();
            }
            else if (what == "INDEX") ExecSql("DROP INDEX IF EXISTS " + Q(name));
            else throw new SqlError(102, $"Incorrect syntax near '{t[1].T}'.");
            Db.Changed();
        }
    }

    void AlterTable(List<Tok> t)
    {
        Strip(t);
        string table = t[2].T;
        if (!Cat.Tables.ContainsKey(table)) throw new SqlError(4902, $"Cannot find the object \"{table}\" because it does not exist or you do not have permissions.");
        int i = 3;
        if (i + 1 < t.Count && t[i].Is("WITH") && t[i + 1].IsAny("CHECK", "NOCHECK")) i += 2;
        var k = t[i];
        if (k.Is("ADD"))
        {
            i++;
            if (t[i].IsAny("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "DEFAULT"))
            {
                string cname = t[i].Is("CONSTRAINT") ? t[i + 1].T : "C_" + table;
                int j = t[i].Is("CONSTRAINT") ? i + 2 : i;
                string type = t[j].T.ToUpperInvariant() switch { "PRIMARY" => "PRIMARY KEY", "FOREIGN" => "FOREIGN KEY", "UNIQUE" => "UNIQUE", "CHECK" => "CHECK", _ => "DEFAULT" };
                // A constraint added later is only recorded by name and never enforced, and a
                // DEFAULT is not recorded at all. SQL Server checks and applies both.
                if (type != "DEFAULT") AddConstraint(cname, table, type);
                return;
            }
            if (t[i].Is("COLUMN")) i++;
            foreach (var it in SplitTop(t, i, t.Count))
            {
                try { ExecSql("ALTER TABLE " + Q(table) + " ADD COLUMN " + ColumnDef(it, table, true, out _)); }
                catch (SqliteException e) { throw MapError(e.Message); }
            }
            BitTriggers(table);
            return;
        }
        // CHECK and NOCHECK CONSTRAINT are ignored, so constraints keep whatever behaviour they
        // had before.
        if ((k.Is("CHECK") || k.Is("NOCHECK")) && i + 1 < t.Count && t[i + 1].Is("CONSTRAINT")) return;
        if (k.Is("DROP"))
        {
            i++;
            if (t[i].Is("CONSTRAINT"))
            {
                using var cmd = Conn.CreateCommand();
                cmd.CommandText = "DELETE FROM __constraints WHERE name = $n";
                cmd.Parameters.AddWithValue("$n", t[i + 1].T);
                cmd.ExecuteNonQuery();
                // Only the record is removed. A constraint created with the table stays enforced
                // by SQLite.
                return;
            }
            if (t[i].Is("COLUMN")) i++;
            var cols = SplitTop(t, i, t.Count).Select(x => x[0].T).ToList();
            WithViewsAside(table, () =>
            {
                foreach (var c in cols) ExecSql("ALTER TABLE " + Q(table) + " DROP COLUMN " + Q(c));
            });
            return;
        }
        if (k.Is("ALTER") && i + 1 < t.Count && t[i + 1].Is("COLUMN"))
        {
            var def = t.GetRange(i + 2, t.Count - i - 2);
            AlterColumn(table, def);
            return;
        }
        throw new SqlError(102, $"Incorrect syntax near '{k.T}'.");
    }

    /// <summary>Runs a change that SQLite refuses while views or the bit triggers name the table:
    /// views are set aside and come back (or wait in __pending_views until they fit again).</summary>
    void WithViewsAside(string table, Action change)
    {
        var views = new List<(string, string)>();
        using (var cmd = Conn.CreateCommand())
        {
            cmd.CommandText = "SELECT name, sql FROM sqlite_master WHERE type = 'view'";
            using var r = cmd.ExecuteReader();
            while (r.Read()) views.Add((r.GetString(0), r.GetString(1)));
        }
        foreach (var (n, _) in views) ExecSql("DROP VIEW " + Q(n));
        DropBitTriggers(table);
        try { change(); }
        catch (SqliteException e) { throw MapError(e.Message); }
        finally
        {
            BitTriggers(table);
            foreach (var (n, sql) in views)
            {
                try { ExecSql(sql); }
                catch (SqliteException)
                {
                    using var cmd = Conn.CreateCommand();
                    cmd.CommandText = "INSERT OR REPLACE INTO __pending_views (name, sql) VALUES ($n, $s)";
                    cmd.Parameters.AddWithValue("$n", n);
                    cmd.Parameters.AddWithValue("$s", sql);
                    cmd.ExecuteNonQuery();
                }
            }
            Db.Changed();
        }
    }

    void AlterColumn(string table, List<Tok> def)
    {
        string sql;
        using (var cmd = Conn.CreateCommand())
        {
            cmd.CommandText = "SELECT sql FROM sqlite_master WHERE type = 'table' AND name = $n";
            cmd.Parameters.AddWithValue("$n", table);
            sql = (string)cmd.ExecuteScalar();
        }
        var t = TSql.Tokenize(sql);
        int open = t.FindIndex(x => x.K == TK.LParen);
        int close = TSql.Match(t, open);
        var items = SplitTop(t, open + 1, close);
        bool found = false;
        var outItems = new List<string>();
        foreach (var it in items)
        {
            if (it.Count > 0 && it[0].NameIs(def[0].T))
            {
                found = true;
                if (it.Any(x => x.Is("AUTOINCREMENT"))) { outItems.Add(TSql.Render(it)); continue; }
                outItems.Add(ColumnDef(def, table, false, out _));
            }
            else outItems.Add(TSql.Render(it));
        }
        if (!found) throw new SqlError(4924, $"ALTER TABLE ALTER COLUMN failed because column '{def[0].T}' does not exist in table '{table}'.");
        string newSql = TSql.Render(t.GetRange(0, open)) + " (" + string.Join(", ", outItems) + ")";
        long ver;
        using (var cmd = Conn.CreateCommand()) { cmd.CommandText = "PRAGMA schema_version"; ver = (long)cmd.ExecuteScalar(); }
        using (var cmd = Conn.CreateCommand())
        {
            // Only the stored schema text changes. Existing values are neither converted nor
            // checked against the new type or NOT NULL, whereas SQL Server converts them and fails
            // if one does not fit.
            cmd.CommandText = "PRAGMA writable_schema=ON; UPDATE sqlite_master SET sql = $s WHERE type = 'table' AND name = $n; PRAGMA schema_version=" + (ver + 1) + "; PRAGMA writable_schema=OFF;";
            cmd.Parameters.AddWithValue("$s", newSql);
            cmd.Parameters.AddWithValue("$n", table);
            cmd.ExecuteNonQuery();
        }
        BitTriggers(table);
    }

    void DropBitTriggers(string table)
    {
        ExecSql($"DROP TRIGGER IF EXISTS {Q("__types_" + table + "_i")}; DROP TRIGGER IF EXISTS {Q("__types_" + table + "_u")};");
    }

    /// <summary>Values are kept as SQL Server keeps them: bit columns hold 0/1 (-1, 'True' and other
    /// non-zero values become 1), datetime columns one text form, and a value that SQL Server could
    /// not convert to the column's type is refused with its error.</summary>
    void BitTriggers(string table)
    {
        DropBitTriggers(table);
        var bits = new List<string>(); var dates = new List<string>(); var ints = new List<string>();
        using (var cmd = Conn.CreateCommand())
        {
            cmd.CommandText = "SELECT name, type FROM pragma_table_info($t)";
            cmd.Parameters.AddWithValue("$t", table);
            using var r = cmd.ExecuteReader();
            while (r.Read())
            {
                string type = r.IsDBNull(1) ? "" : r.GetString(1).ToLowerInvariant();
                switch (Catalog.KindOf(type))
                {
                    case "bit": bits.Add(r.GetString(0)); break;
                    case "date": dates.Add(r.GetString(0)); break;
                    // Columns of kind num without int in their type get no check. Text that is not
                    // a number is kept in them, where SQL Server refuses it with a conversion
                    // error.
                    case "num": if (type.Contains("int")) ints.Add(r.GetString(0)); break;
                }
            }
        }
        if (bits.Count + dates.Count + ints.Count == 0) return;
        var body = new StringBuilder("BEGIN ");
        foreach (var c in ints)
            body.Append($"SELECT RAISE(ABORT, 'Conversion failed when converting the nvarchar value to data type int (column {c}).') WHERE typeof(NEW.{Q(c)}) = 'text' AND trim(NEW.{Q(c)}) <> ''; ");
        foreach (var c in dates)
            body.Append($"SELECT RAISE(ABORT, 'Conversion failed when converting date and/or time from character string (column {c}).') WHERE typeof(NEW.{Q(c)}) = 'text' AND __todatetime(NEW.{Q(c)}) IS NULL; ");
        var sets = new List<string>(); var whens = new List<string>();
        foreach (var b in bits)
        {
            // Text other than true, 1 or -1 (trimmed, in any case) becomes 0 here. SQL Server
            // raises a conversion error for a string such as 'abc'.
            sets.Add($"{Q(b)} = CASE WHEN {Q(b)} IS NULL THEN NULL WHEN typeof({Q(b)}) = 'text' THEN (CASE WHEN lower(trim({Q(b)})) IN ('true','1','-1') THEN 1 ELSE 0 END) WHEN {Q(b)} <> 0 THEN 1 ELSE 0 END");
            whens.Add($"({Q(b)} IS NOT NULL AND {Q(b)} NOT IN (0, 1))");
        }
        foreach (var c in ints)
        {
            sets.Add($"{Q(c)} = CASE WHEN typeof({Q(c)}) = 'text' AND trim({Q(c)}) = '' THEN 0 ELSE {Q(c)} END");
            whens.Add($"(typeof({Q(c)}) = 'text')");
        }
        foreach (var d in dates)
        {
            sets.Add($"{Q(d)} = CASE WHEN typeof({Q(d)}) IN ('integer', 'real') OR ({Q(d)} NOT GLOB '[0-9][0-9][0-9][0-9]-[0-9][0-9]-[0-9][0-9] [0-9][0-9]:[0-9][0-9]:[0-9][0-9].[0-9][0-9][0-9]') THEN __todatetime({Q(d)}) ELSE {Q(d)} END");
            whens.Add($"({Q(d)} IS NOT NULL AND (typeof({Q(d)}) <> 'text' OR {Q(d)} NOT GLOB '[0-9][0-9][0-9][0-9]-[0-9][0-9]-[0-9][0-9] [0-9][0-9]:[0-9][0-9]:[0-9][0-9].[0-9][0-9][0-9]'))");
        }
        if (sets.Count > 0)
            body.Append($"UPDATE {Q(table)} SET {string.Join(", ", sets)} WHERE rowid = NEW.rowid AND ({string.Join(" OR ", whens)}); ");
        body.Append("END");
        var cols = bits.Concat(dates).Concat(ints).Select(Q);
        ExecSql($"CREATE TRIGGER {Q("__types_" + table + "_i")} AFTER INSERT ON {Q(table)} {body}");
        ExecSql($"CREATE TRIGGER {Q("__types_" + table + "_u")} AFTER UPDATE OF {string.Join(", ", cols)} ON {Q(table)} {body}");
    }

    void Exec(List<Tok> t)
    {
        int i = 1;
        string proc = t.Count > i ? t[i].T : "";
        if (i + 2 < t.Count && t[i + 1].K == TK.Dot) { i += 2; proc = t[i].T; }
        // Only sp_rename runs. Every other procedure, system procedures included, gives error
        // 2812, where SQL Server would run it.
        if (!proc.Equals("sp_rename", StringComparison.OrdinalIgnoreCase))
            throw new SqlError(2812, $"Could not find stored procedure '{proc}'.");
        var args = SplitTop(t, i + 1, t.Count).Select(a => a[^1].T).ToList();
        if (args.Count < 2) throw new SqlError(201, "Procedure or function 'sp_rename' expects parameter '@newname', which was not supplied.");
        var parts = TSql.Tokenize(args[0]).Where(x => x.IsName).Select(x => x.T).Where(x => !x.Equals("dbo", StringComparison.OrdinalIgnoreCase)).ToList();
        bool column = args.Count > 2 && args[2].Equals("COLUMN", StringComparison.OrdinalIgnoreCase);
        if (column)
        {
            string table = parts[^2], col = parts[^1];
            WithViewsAside(table, () => ExecSql($"ALTER TABLE {Q(table)} RENAME COLUMN {Q(col)} TO {Q(args[1])}"));
        }
        else
        {
            string table = parts[^1];
            ExecSql($"ALTER TABLE {Q(table)} RENAME TO {Q(args[1])}");
            using var cmd = Conn.CreateCommand();
            cmd.CommandText = "UPDATE __constraints SET table_name = $n WHERE table_name = $o";
            cmd.Parameters.AddWithValue("$n", args[1]);
            cmd.Parameters.AddWithValue("$o", table);
            cmd.ExecuteNonQuery();
        }
    }

    // ---------------------------------------------------------------- errors
    static readonly bool Debug = Environment.GetEnvironmentVariable("SQLSTANDIN_DEBUG") == "1";

    static SqlError MapError(string msg, string sql = null)
    {
        if (Debug && sql != null) Console.Error.WriteLine("sqlite: " + msg + "\n  in: " + sql);
        msg ??= "unknown error";
        string Tail(string prefix) => msg.Substring(msg.IndexOf(prefix, StringComparison.Ordinal) + prefix.Length).Trim();
        if (msg.Contains("no such table:")) { var n = Tail("no such table:"); if (n.StartsWith("main.")) n = n[5..]; return new SqlError(208, $"Invalid object name '{n}'."); }
        if (msg.Contains("no such column:")) { var n = Tail("no such column:"); return new SqlError(207, $"Invalid column name '{n.Split('.')[^1]}'."); }
        if (msg.Contains("syntax error")) { var a = msg.IndexOf('"'); var b = a >= 0 ? msg.IndexOf('"', a + 1) : -1; return new SqlError(102, $"Incorrect syntax near '{(b > a ? msg.Substring(a + 1, b - a - 1) : msg)}'."); }
        // Every SQLite uniqueness failure becomes 2627, with one combined message that names the
        // failing columns instead of the constraint. SQL Server uses 2601 for a unique index.
        if (msg.Contains("UNIQUE constraint failed")) return new SqlError(2627, $"Violation of PRIMARY KEY or UNIQUE KEY constraint. Cannot insert duplicate key ({Tail("UNIQUE constraint failed:")}).");
        if (msg.Contains("NOT NULL constraint failed")) { var n = Tail("NOT NULL constraint failed:").Split('.'); return new SqlError(515, $"Cannot insert the value NULL into column '{n[^1]}', table 'IXLEREN.dbo.{n[0]}'; column does not allow nulls. INSERT fails."); }
        if (msg.Contains("FOREIGN KEY constraint failed")) return new SqlError(547, "The statement conflicted with a FOREIGN KEY constraint.");
        if (msg.Contains("already exists")) { var a = msg.IndexOf(' '); return new SqlError(2714, $"There is already an object named '{msg.Split(' ')[^3].Trim('"')}' in the database."); }
        if (msg.Contains("duplicate column name")) return new SqlError(2705, $"Column names in each table must be unique. Column name '{Tail("duplicate column name:").TrimEnd('.', '\'')}' is specified more than once.");
        // Any other SQLite error becomes number 50000, carrying SQLite's own message rather than a
        // SQL Server number and text.
        return new SqlError(50000, msg);
    }
}

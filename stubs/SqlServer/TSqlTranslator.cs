// Stands in for SQL Server: reads T-SQL (tokens, statements, IF/BEGIN/END blocks) and rewrites
// single statements into SQLite SQL (names, functions, TOP, UPDATE ... FROM, + on strings).
using System.Globalization;
using System.Text;

namespace SqlServerStandIn;

enum TK { Word, Ident, Str, Num, Param, Var, Op, LParen, RParen, Comma, Dot, Semi, Blob }

sealed class Tok
{
    public TK K;
    public string T;
    public Tok(TK k, string t) { K = k; T = t; }
    public bool Is(string w) => K == TK.Word && string.Equals(T, w, StringComparison.OrdinalIgnoreCase);
    public bool IsAny(params string[] ws) { foreach (var w in ws) if (Is(w)) return true; return false; }
    public bool IsName => K == TK.Word || K == TK.Ident;
    public bool NameIs(string n) => IsName && string.Equals(T, n, StringComparison.OrdinalIgnoreCase);
    public static Tok W(string w) => new Tok(TK.Word, w);
    public static Tok I(string n) => new Tok(TK.Ident, n);
    public static Tok S(string s) => new Tok(TK.Str, s);
    public override string ToString() => K switch
    {
        TK.Ident => "\"" + T.Replace("\"", "\"\"") + "\"",
        TK.Str => "'" + T.Replace("'", "''") + "'",
        TK.Param => "@" + T,
        TK.Var => "@@" + T,
        TK.Blob => "X'" + T + "'",
        _ => T
    };
}

abstract class Stmt { }
sealed class SimpleStmt : Stmt { public List<Tok> Toks = new(); }
sealed class BlockStmt : Stmt { public List<Stmt> Items = new(); }
sealed class IfStmt : Stmt { public List<Tok> Cond = new(); public Stmt Then; public Stmt Else; }

static class TSql
{
    // ---------------------------------------------------------------- tokenizer
    public static List<Tok> Tokenize(string s)
    {
        var r = new List<Tok>();
        int i = 0, n = s.Length;
        while (i < n)
        {
            char c = s[i];
            if (char.IsWhiteSpace(c)) { i++; continue; }
            if (c == '-' && i + 1 < n && s[i + 1] == '-') { while (i < n && s[i] != '\n') i++; continue; }
            if (c == '/' && i + 1 < n && s[i + 1] == '*')
            {
                int e = s.IndexOf("*/", i + 2, StringComparison.Ordinal);
                i = e < 0 ? n : e + 2; continue;
            }
            if ((c == 'N' || c == 'n') && i + 1 < n && s[i + 1] == '\'') { i++; c = '\''; }
            if (c == '\'')
            {
                var sb = new StringBuilder(); i++;
                while (i < n)
                {
                    if (s[i] == '\'') { if (i + 1 < n && s[i + 1] == '\'') { sb.Append('\''); i += 2; continue; } i++; break; }
                    sb.Append(s[i++]);
                }
                r.Add(new Tok(TK.Str, sb.ToString())); continue;
            }
            if (c == '[')
            {
                var sb = new StringBuilder(); i++;
                while (i < n)
                {
                    if (s[i] == ']') { if (i + 1 < n && s[i + 1] == ']') { sb.Append(']'); i += 2; continue; } i++; break; }
                    sb.Append(s[i++]);
                }
                r.Add(new Tok(TK.Ident, sb.ToString())); continue;
            }
            // Double-quoted text always becomes an identifier, as under SQL Server's default
            // QUOTED_IDENTIFIER ON; a session that sets it OFF still gets identifiers here, not
            // strings.
            if (c == '"')
            {
                var sb = new StringBuilder(); i++;
                while (i < n)
                {
                    if (s[i] == '"') { if (i + 1 < n && s[i + 1] == '"') { sb.Append('"'); i += 2; continue; } i++; break; }
                    sb.Append(s[i++]);
                }
                r.Add(new Tok(TK.Ident, sb.ToString())); continue;
            }
            if (c == '@')
            {
                bool isVar = i + 1 < n && s[i + 1] == '@';
                int st = i + (isVar ? 2 : 1), j = st;
                while (j < n && IsWordChar(s[j])) j++;
                r.Add(new Tok(isVar ? TK.Var : TK.Param, s.Substring(st, j - st)));
                i = j; continue;
            }
            if (c == '0' && i + 1 < n && (s[i + 1] == 'x' || s[i + 1] == 'X'))
            {
                int j = i + 2;
                while (j < n && Uri.IsHexDigit(s[j])) j++;
                var hex = s.Substring(i + 2, j - i - 2);
                if (hex.Length % 2 == 1) hex = "0" + hex;
                r.Add(new Tok(TK.Blob, hex)); i = j; continue;
            }
            if (char.IsDigit(c) || (c == '.' && i + 1 < n && char.IsDigit(s[i + 1]) && (r.Count == 0 || !r[^1].IsName)))
            {
                int j = i;
                while (j < n && (char.IsDigit(s[j]) || s[j] == '.')) j++;
                if (j < n && (s[j] == 'e' || s[j] == 'E') && j + 1 < n && (char.IsDigit(s[j + 1]) || s[j + 1] == '-' || s[j + 1] == '+'))
                {
                    j += 2; while (j < n && char.IsDigit(s[j])) j++;
                }
                r.Add(new Tok(TK.Num, s.Substring(i, j - i))); i = j; continue;
            }
            if (char.IsLetter(c) || c == '_' || c == '#')
            {
                int j = i;
                while (j < n && IsWordChar(s[j])) j++;
                r.Add(new Tok(TK.Word, s.Substring(i, j - i))); i = j; continue;
            }
            switch (c)
            {
                case '(': r.Add(new Tok(TK.LParen, "(")); i++; continue;
                case ')': r.Add(new Tok(TK.RParen, ")")); i++; continue;
                case ',': r.Add(new Tok(TK.Comma, ",")); i++; continue;
                case '.': r.Add(new Tok(TK.Dot, ".")); i++; continue;
                case ';': r.Add(new Tok(TK.Semi, ";")); i++; continue;
            }
            string two = i + 1 < n ? s.Substring(i, 2) : "";
            if (two is "<>" or "!=" or "<=" or ">=" or "!<" or "!>" or "+=" or "-=" or "*=" or "/=")
            {
                r.Add(new Tok(TK.Op, two == "!<" ? ">=" : two == "!>" ? "<=" : two)); i += 2; continue;
            }
            r.Add(new Tok(TK.Op, c.ToString())); i++;
        }
        return r;
    }

    static bool IsWordChar(char c) => char.IsLetterOrDigit(c) || c == '_' || c == '#' || c == '$' || c == '@';

    // ---------------------------------------------------------------- statements
    static readonly HashSet<string> StartWords = new(StringComparer.OrdinalIgnoreCase)
    { "SELECT", "INSERT", "UPDATE", "DELETE", "CREATE", "ALTER", "DROP", "EXEC", "EXECUTE", "IF", "BEGIN",
      "DECLARE", "SET", "PRINT", "USE", "TRUNCATE", "COMMIT", "ROLLBACK", "RETURN", "WHILE", "GRANT" };

    public static List<Stmt> ParseBatch(string sql)
    {
        var toks = Tokenize(sql);
        int p = 0;
        var list = ParseList(toks, ref p, false);
        return list;
    }

    static List<Stmt> ParseList(List<Tok> t, ref int p, bool inBlock)
    {
        var items = new List<Stmt>();
        while (p < t.Count)
        {
            if (t[p].K == TK.Semi) { p++; continue; }
            // An END with no open block is skipped silently, where SQL Server reports a syntax
            // error.
            if (t[p].Is("END")) { if (inBlock) { p++; return items; } p++; continue; }
            items.Add(ParseStmt(t, ref p));
        }
        return items;
    }

    static Stmt ParseStmt(List<Tok> t, ref int p)
    {
        var first = t[p];
        if (first.Is("BEGIN") && !(p + 1 < t.Count && t[p + 1].IsAny("TRAN", "TRANSACTION", "TRY", "CATCH")))
        {
            p++;
            var b = new BlockStmt();
            b.Items = ParseList(t, ref p, true);
            return b;
        }
        if (first.Is("IF"))
        {
            var s = new IfStmt();
            p++;
            int depth = 0;
            while (p < t.Count)
            {
                var k = t[p];
                if (k.K == TK.LParen) depth++;
                else if (k.K == TK.RParen) depth--;
                else if (depth == 0 && k.K == TK.Word && StartWords.Contains(k.T) && s.Cond.Count > 0) break;
                s.Cond.Add(k); p++;
            }
            while (p < t.Count && t[p].K == TK.Semi) p++;
            s.Then = p < t.Count ? ParseStmt(t, ref p) : new BlockStmt();
            int q = p;
            while (q < t.Count && t[q].K == TK.Semi) q++;
            if (q < t.Count && t[q].Is("ELSE")) { p = q + 1; s.Else = ParseStmt(t, ref p); }
            return s;
        }
        var st = new SimpleStmt();
        int d = 0, caseDepth = 0;
        bool sawValues = false;
        string f = first.K == TK.Word ? first.T.ToUpperInvariant() : "";
        string second = p + 1 < t.Count && t[p + 1].K == TK.Word ? t[p + 1].T.ToUpperInvariant() : "";
        while (p < t.Count)
        {
            var k = t[p];
            if (st.Toks.Count > 0)
            {
                if (d == 0 && k.K == TK.Semi) break;
                if (d == 0 && k.K == TK.Word && caseDepth == 0)
                {
                    var prev = st.Toks[^1];
                    string w = k.T.ToUpperInvariant();
                    if (w == "END" || w == "ELSE") break;
                    if (StartWords.Contains(w) && !NoSplit(f, second, w, prev, sawValues)) break;
                }
            }
            if (k.K == TK.LParen) d++;
            else if (k.K == TK.RParen) d--;
            else if (k.Is("CASE")) caseDepth++;
            else if (k.Is("END") && caseDepth > 0) caseDepth--;
            else if (k.Is("VALUES") && d == 0) sawValues = true;
            st.Toks.Add(k); p++;
        }
        return st;
    }

    static bool NoSplit(string first, string second, string w, Tok prev, bool sawValues)
    {
        if (prev.Is("ON") || prev.Is("FOR")) return true;                  // ON DELETE / ON UPDATE
        switch (w)
        {
            case "SELECT":
                if (prev.IsAny("UNION", "ALL", "EXCEPT", "INTERSECT", "AS")) return true;
                if (first == "INSERT" && !sawValues) return true;
                if (first == "CREATE" && second == "VIEW") return true;
                return false;
            case "SET": return first == "UPDATE";
            case "ALTER": case "DROP": return first == "ALTER";
            case "IF": return first == "DROP" || first == "CREATE";         // DROP VIEW IF EXISTS
            case "EXEC": case "EXECUTE": return first == "INSERT" && !sawValues;
        }
        return false;
    }

    public static string Render(IEnumerable<Tok> toks)
    {
        var sb = new StringBuilder();
        Tok prev = null;
        foreach (var k in toks)
        {
            if (prev != null && k.K != TK.Dot && prev.K != TK.Dot && !(k.K == TK.LParen && prev.K == TK.Word && !IsKeywordBeforeParen(prev)))
                sb.Append(' ');
            sb.Append(k.ToString());
            prev = k;
        }
        return sb.ToString();
    }

    static bool IsKeywordBeforeParen(Tok t) => t.IsAny("IN", "AS", "VALUES", "EXISTS", "FROM", "JOIN", "ON", "AND", "OR", "NOT", "WHERE", "SELECT", "INTO");

    public static int Match(List<Tok> t, int open)
    {
        int d = 0;
        for (int i = open; i < t.Count; i++)
        {
            if (t[i].K == TK.LParen) d++;
            else if (t[i].K == TK.RParen) { d--; if (d == 0) return i; }
        }
        return t.Count - 1;
    }
}

/// <summary>What the translator knows of the database: declared column types by table.</summary>
sealed class Catalog
{
    public Dictionary<string, Dictionary<string, string>> Tables = new(StringComparer.OrdinalIgnoreCase);
    public Dictionary<string, string> TableNames = new(StringComparer.OrdinalIgnoreCase);
    public HashSet<string> IdentityTables = new(StringComparer.OrdinalIgnoreCase);

    /// <summary>"text", "bit", "num", "date", "bin" or null when the name is unknown or mixed.</summary>
    public string ColumnKind(string col)
    {
        string kind = null;
        foreach (var t in Tables.Values)
            if (t.TryGetValue(col, out var decl))
            {
                var k = KindOf(decl);
                if (kind == null) kind = k; else if (kind != k) return null;
            }
        return kind;
    }

    public string ColumnKind(string table, string col)
    {
        if (table != null && Tables.TryGetValue(table, out var cols) && cols.TryGetValue(col, out var d)) return KindOf(d);
        return ColumnKind(col);
    }

    public static string KindOf(string decl)
    {
        var d = (decl ?? "").ToLowerInvariant();
        if (d.StartsWith("bit")) return "bit";
        if (d.Contains("char") || d.Contains("text") || d.StartsWith("uniqueidentifier") || d.StartsWith("xml")) return "text";
        if (d.Contains("date") || d.Contains("time")) return "date";
        if (d.Contains("binary") || d.StartsWith("image") || d.StartsWith("blob")) return "bin";
        return "num";
    }
}

/// <summary>Rewrites one T-SQL DML statement (SELECT/INSERT/UPDATE/DELETE, view bodies) into SQLite.</summary>
sealed class Translator
{
    readonly Catalog cat;
    readonly Func<string, object> paramValue;   // value of a T-SQL parameter (lower-case name without @), or null
    public readonly Dictionary<string, string> ParamMap = new(StringComparer.OrdinalIgnoreCase); // sqlite name -> t-sql name
    readonly Dictionary<string, string> back = new(StringComparer.OrdinalIgnoreCase);
    public bool UsesIdentity;

    public Translator(Catalog cat, Func<string, object> paramValue) { this.cat = cat; this.paramValue = paramValue; }

    public const string GetDate = "strftime('%Y-%m-%d %H:%M:%f','now','localtime')";
    public const string IdentityParam = "__identity";

    public string Translate(List<Tok> input)
    {
        var t = new List<Tok>(input);
        StripPrefixes(t);
        Functions(t);
        if (t.Count > 0 && t[0].Is("UPDATE")) UpdateFrom(t);
        if (t.Count > 0 && t[0].Is("INSERT")) InsertForm(t);
        if (t.Count > 0 && t[0].Is("DELETE") && t.Count > 1 && !t[1].Is("FROM")) t.Insert(1, Tok.W("FROM"));
        Top(t);
        Concat(t);
        BitLiterals(t);
        Params(t);
        return TSql.Render(t);
    }

    // [IXLEREN].[dbo].[T], dbo.T, INFORMATION_SCHEMA.X, sys.databases
    public void StripPrefixes(List<Tok> t)
    {
        for (int i = 0; i + 2 < t.Count; i++)
        {
            if (!t[i].IsName || t[i + 1].K != TK.Dot) continue;
            if (t[i].NameIs("INFORMATION_SCHEMA") && t[i + 2].IsName)
            {
                string view = t[i + 2].T;
                var sub = InfoSchema(view);
                if (sub != null)
                {
                    t.RemoveRange(i, 3);
                    var st = TSql.Tokenize(sub);
                    t.InsertRange(i, st);
                    // an unaliased derived table gets the view's name as alias
                    int after = i + st.Count;
                    if (after >= t.Count || !t[after].IsName || t[after].IsAny("WHERE", "ORDER", "GROUP", "JOIN", "LEFT", "INNER", "ON", "UNION", "CROSS", "RIGHT", "FULL"))
                        t.Insert(after, Tok.I(view.ToUpperInvariant()));
                }
                continue;
            }
            if (t[i].NameIs("sys") && t[i + 2].NameIs("databases")) { t.RemoveRange(i, 3); t.Insert(i, Tok.I("__sysdb")); continue; }
            // Schema and database qualifiers are dropped whatever they name, so a three-part name
            // for another or nonexistent database reads this database's tables instead of failing
            // as it does in SQL Server.
            if (t[i].NameIs("dbo") || (t[i + 2].NameIs("dbo") && i + 3 < t.Count && t[i + 3].K == TK.Dot))
            {
                bool db = !t[i].NameIs("dbo");
                t.RemoveRange(i, db ? 4 : 2);
                i--; continue;
            }
            if (i + 2 < t.Count && t[i + 1].K == TK.Dot && t[i + 2].K == TK.Dot && t[i].IsName)
            {   // IXLEREN..T
                t.RemoveRange(i, 3); i--;
            }
        }
    }

    /// <summary>
    /// The catalog and schema columns are fixed text rather than the real names.
    /// CHARACTER_MAXIMUM_LENGTH is read from the digits after the first parenthesis of any type, so
    /// decimal(10,2) reports 10 and nvarchar(max) reports 0, where SQL Server gives NULL and -1.
    /// </summary>
    static string InfoSchema(string view) => view.ToUpperInvariant() switch
    {
        "TABLES" => "(SELECT 'IXLEREN' AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, name COLLATE NOCASE AS TABLE_NAME, " +
                    "CASE type WHEN 'view' THEN 'VIEW' ELSE 'BASE TABLE' END AS TABLE_TYPE FROM sqlite_master " +
                    "WHERE type IN ('table','view') AND name NOT LIKE 'sqlite!_%' ESCAPE '!' AND name NOT LIKE '!_!_%' ESCAPE '!')",
        "COLUMNS" => "(SELECT 'IXLEREN' AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, m.name COLLATE NOCASE AS TABLE_NAME, " +
                     "p.name COLLATE NOCASE AS COLUMN_NAME, p.cid + 1 AS ORDINAL_POSITION, p.dflt_value AS COLUMN_DEFAULT, " +
                     "CASE WHEN p.\"notnull\" THEN 'NO' ELSE 'YES' END AS IS_NULLABLE, " +
                     "CASE WHEN instr(p.type,'(') > 0 THEN lower(substr(p.type,1,instr(p.type,'(')-1)) WHEN upper(p.type) = 'INTEGER' THEN 'int' ELSE lower(p.type) END AS DATA_TYPE, " +
                     "CASE WHEN instr(p.type,'(') > 0 THEN CAST(substr(p.type,instr(p.type,'(')+1) AS INTEGER) END AS CHARACTER_MAXIMUM_LENGTH " +
                     "FROM sqlite_master m JOIN pragma_table_info(m.name) p WHERE m.type IN ('table','view') AND m.name NOT LIKE '!_!_%' ESCAPE '!' AND m.name NOT LIKE 'sqlite!_%' ESCAPE '!')",
        "TABLE_CONSTRAINTS" => "(SELECT 'IXLEREN' AS CONSTRAINT_CATALOG, 'dbo' AS CONSTRAINT_SCHEMA, name COLLATE NOCASE AS CONSTRAINT_NAME, " +
                     "'IXLEREN' AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, table_name COLLATE NOCASE AS TABLE_NAME, type AS CONSTRAINT_TYPE FROM __constraints)",
        "VIEWS" => "(SELECT 'IXLEREN' AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, name COLLATE NOCASE AS TABLE_NAME, sql AS VIEW_DEFINITION FROM sqlite_master WHERE type = 'view' AND name NOT LIKE '!_!_%' ESCAPE '!')",
        _ => null
    };

    /// <summary>
    /// DATALENGTH maps to SQLite length, which counts characters for text, while SQL Server's
    /// DATALENGTH counts bytes, two per character for nvarchar.
    /// </summary>
    static readonly Dictionary<string, string> Renames = new(StringComparer.OrdinalIgnoreCase)
    {
        ["ISNULL"] = "ifnull", ["LEN"] = "__len", ["CHARINDEX"] = "__charindex", ["LEFT"] = "__left", ["RIGHT"] = "__right",
        ["SUBSTRING"] = "substr", ["CONCAT"] = "__concat", ["FORMAT"] = "__format", ["STRING_AGG"] = "group_concat",
        ["NEWID"] = "__newid", ["ISNUMERIC"] = "__isnumeric", ["DATALENGTH"] = "length", ["SPACE"] = "__space",
        ["YEAR"] = "__year", ["MONTH"] = "__month", ["DAY"] = "__day", ["CEILING"] = "ceil",
    };

    void Functions(List<Tok> t)
    {
        for (int i = 0; i < t.Count; i++)
        {
            var k = t[i];
            if (k.K == TK.Var)
            {
                // @@VERSION, @@SPID and @@SERVERNAME become fixed literals instead of the server's
                // real values; other @@ variables pass through unchanged.
                string v = k.T.ToUpperInvariant();
                // @@IDENTITY shares one parameter with SCOPE_IDENTITY, so the difference SQL
                // Server keeps between them, such as identities made by triggers, is lost here.
                if (v == "IDENTITY") { t[i] = new Tok(TK.Param, IdentityParam); UsesIdentity = true; }
                else if (v == "ROWCOUNT") t[i] = new Tok(TK.Param, "__rowcount");
                else if (v == "TRANCOUNT") t[i] = new Tok(TK.Param, "__trancount");
                else if (v == "VERSION") t[i] = Tok.S("SQL Server stand-in (SQLite)");
                else if (v == "SPID") t[i] = new Tok(TK.Num, "51");
                else if (v == "SERVERNAME") t[i] = Tok.S("localhost");
                continue;
            }
            if (k.K != TK.Word) continue;
            bool call = i + 1 < t.Count && t[i + 1].K == TK.LParen;
            bool qualified = i > 0 && t[i - 1].K == TK.Dot;
            if (qualified) continue;
            string w = k.T.ToUpperInvariant();
            // GETDATE, SYSDATETIME and CURRENT_TIMESTAMP all give local time as text with
            // milliseconds, so SYSDATETIME loses the sub-millisecond digits SQL Server returns.
            if (w == "CURRENT_TIMESTAMP" || w == "SYSDATETIME" && call || w == "GETDATE" && call)
            {
                int end = call ? TSql.Match(t, i + 1) : i;
                t.RemoveRange(i, end - i + 1);
                t.InsertRange(i, TSql.Tokenize("(" + GetDate + ")"));
                continue;
            }
            if (!call) continue;
            // The argument is dropped, so IDENT_CURRENT('T') gives the same value as
            // SCOPE_IDENTITY rather than the last identity of table T across all sessions.
            if (w == "SCOPE_IDENTITY" || w == "IDENT_CURRENT")
            {
                int end = TSql.Match(t, i + 1);
                t.RemoveRange(i, end - i + 1);
                t.Insert(i, new Tok(TK.Param, IdentityParam)); UsesIdentity = true;
                continue;
            }
            if (w is "DATEDIFF" or "DATEADD" or "DATEPART" or "DATENAME")
            {
                t[i] = Tok.W("__" + w.ToLowerInvariant());
                if (i + 2 < t.Count && t[i + 2].IsName) t[i + 2] = Tok.S(t[i + 2].T.ToLowerInvariant());
                continue;
            }
            if (w == "CAST")
            {
                int end = TSql.Match(t, i + 1);
                int d = 0;
                for (int j = i + 1; j < end; j++)
                {
                    if (t[j].K == TK.LParen) d++; else if (t[j].K == TK.RParen) d--;
                    else if (d == 1 && t[j].Is("AS"))
                    {
                        var typeToks = t.GetRange(j + 1, end - j - 1);
                        var expr = t.GetRange(i + 2, j - i - 2);
                        var repl = CastTo(expr, typeToks);
                        t.RemoveRange(i, end - i + 1);
                        t.InsertRange(i, repl);
                        break;
                    }
                }
                continue;
            }
            if (w == "CONVERT")
            {
                int end = TSql.Match(t, i + 1);
                int d = 0, comma1 = -1, comma2 = -1;
                for (int j = i + 1; j < end; j++)
                {
                    if (t[j].K == TK.LParen) d++; else if (t[j].K == TK.RParen) d--;
                    else if (d == 1 && t[j].K == TK.Comma) { if (comma1 < 0) comma1 = j; else if (comma2 < 0) comma2 = j; }
                }
                if (comma1 > 0)
                {
                    var typeToks = t.GetRange(i + 2, comma1 - i - 2);
                    // A third CONVERT argument, the style, is dropped, so the styled date or
                    // number formatting SQL Server applies has no effect here.
                    var expr = t.GetRange(comma1 + 1, (comma2 > 0 ? comma2 : end) - comma1 - 1);
                    var repl = CastTo(expr, typeToks);
                    t.RemoveRange(i, end - i + 1);
                    t.InsertRange(i, repl);

                }
                continue;
            }
            if (Renames.TryGetValue(w, out var nn)) t[i] = Tok.W(nn);
        }
    }

    static List<Tok> CastTo(List<Tok> expr, List<Tok> typeToks)
    {
        // Only the first type token counts, so length, precision and scale are ignored:
        // CAST('abcdef' AS varchar(3)) keeps all six characters and a decimal cast does not round
        // to its scale, unlike SQL Server.
        string ty = typeToks.Count > 0 ? typeToks[0].T.ToLowerInvariant() : "";
        var r = new List<Tok>();
        string fn = null, sqliteType = null;
        if (ty == "bit") fn = "__tobit";
        else if (ty.Contains("date") || ty.Contains("time")) fn = "__todatetime";
        else if (ty.Contains("char") || ty.Contains("text") || ty == "uniqueidentifier" || ty == "xml") sqliteType = "TEXT";
        else if (ty.Contains("int")) sqliteType = "INTEGER";
        else if (ty is "float" or "real") sqliteType = "REAL";
        else if (ty.Contains("binary") || ty == "image") sqliteType = "BLOB";
        else sqliteType = "NUMERIC";
        if (fn != null) { r.Add(Tok.W(fn)); r.Add(new Tok(TK.LParen, "(")); r.AddRange(expr); r.Add(new Tok(TK.RParen, ")")); return r; }
        r.Add(Tok.W("CAST")); r.Add(new Tok(TK.LParen, "(")); r.AddRange(expr); r.Add(Tok.W("AS")); r.Add(Tok.W(sqliteType)); r.Add(new Tok(TK.RParen, ")"));
        return r;
    }

    // UPDATE T SET ... FROM T [alias] WHERE ...  ->  UPDATE T [AS alias] SET ... WHERE ...
    void UpdateFrom(List<Tok> t)
    {
        int d = 0, from = -1, set = -1;
        for (int i = 1; i < t.Count; i++)
        {
            if (t[i].K == TK.LParen) d++; else if (t[i].K == TK.RParen) d--;
            else if (d == 0 && t[i].Is("SET") && set < 0) set = i;
            else if (d == 0 && t[i].Is("FROM") && set > 0) { from = i; break; }
        }
        if (from < 0 || set < 0) return;
        int end = from + 1;
        d = 0;
        while (end < t.Count)
        {
            if (t[end].K == TK.LParen) d++; else if (t[end].K == TK.RParen) d--;
            else if (d == 0 && t[end].IsAny("WHERE", "ORDER", "OPTION")) break;
            end++;
        }
        var fromToks = t.GetRange(from + 1, end - from - 1);
        string target = t[1].T;
        if (set != 2) return;
        string table = null, alias = null;
        if (fromToks.Count == 1 && fromToks[0].IsName) table = fromToks[0].T;
        else if (fromToks.Count == 2 && fromToks[0].IsName && fromToks[1].IsName) { table = fromToks[0].T; alias = fromToks[1].T; }
        else if (fromToks.Count == 3 && fromToks[0].IsName && fromToks[1].Is("AS") && fromToks[2].IsName) { table = fromToks[0].T; alias = fromToks[2].T; }
        if (table == null) return;
        bool same = string.Equals(table, target, StringComparison.OrdinalIgnoreCase) || (alias != null && string.Equals(alias, target, StringComparison.OrdinalIgnoreCase));
        if (!same) return;
        t.RemoveRange(from, end - from);
        t[1] = Tok.I(table);
        if (alias != null) t.InsertRange(2, new[] { Tok.W("AS"), Tok.I(alias) });
    }

    // INSERT t VALUES -> INSERT INTO t; INSERT INTO t (cols) ( SELECT ... ) -> without the parentheses
    void InsertForm(List<Tok> t)
    {
        if (t.Count > 1 && !t[1].Is("INTO")) t.Insert(1, Tok.W("INTO"));
        for (int i = 3; i + 1 < t.Count; i++)
        {
            if (t[i].K == TK.LParen && t[i + 1].Is("SELECT"))
            {
                int close = TSql.Match(t, i);
                bool atTop = true; int d = 0;
                for (int j = 0; j < i; j++) { if (t[j].K == TK.LParen) d++; else if (t[j].K == TK.RParen) d--; }
                atTop = d == 0;
                if (atTop)
                {
                    t.RemoveAt(close); t.RemoveAt(i);
                }
                break;
            }
            if (t[i].Is("VALUES")) break;
        }
    }

    // SELECT [DISTINCT] TOP n | TOP (n) ...  ->  SELECT ... LIMIT n
    void Top(List<Tok> t)
    {
        for (int i = 0; i < t.Count; i++)
        {
            if (!t[i].Is("TOP")) continue;
            int sel = i - 1;
            if (sel >= 0 && t[sel].IsAny("DISTINCT", "ALL")) sel--;
            if (sel < 0 || !t[sel].Is("SELECT")) continue;
            List<Tok> n;
            int len;
            if (i + 1 < t.Count && t[i + 1].K == TK.LParen) { int c = TSql.Match(t, i + 1); n = t.GetRange(i + 2, c - i - 2); len = c - i + 1; }
            else { n = new List<Tok> { t[i + 1] }; len = 2; }
            t.RemoveRange(i, len);
            // PERCENT is removed and the number becomes a row count, so TOP 10 PERCENT returns at
            // most 10 rows rather than a tenth of the result.
            if (i < t.Count && t[i].Is("PERCENT")) t.RemoveAt(i);
            int d = 0, j = i;
            for (; j < t.Count; j++)
            {
                if (t[j].K == TK.LParen) d++;
                else if (t[j].K == TK.RParen) { if (d == 0) break; d--; }
                else if (d == 0 && (t[j].K == TK.Semi || t[j].IsAny("UNION", "EXCEPT", "INTERSECT"))) break;
            }
            var lim = new List<Tok> { Tok.W("LIMIT") };
            lim.AddRange(n);
            t.InsertRange(j, lim);
        }
    }

    // a + b where one side is a string -> a || b
    void Concat(List<Tok> t)
    {
        for (int i = 1; i + 1 < t.Count; i++)
        {
            if (t[i].K != TK.Op || t[i].T != "+") continue;
            var prev = t[i - 1];
            if (prev.K == TK.Op || prev.K == TK.LParen || prev.K == TK.Comma || (prev.K == TK.Word && IsOperatorWord(prev))) continue; // unary plus
            if (IsStringLeft(t, i - 1) || IsStringRight(t, i + 1)) t[i] = new Tok(TK.Op, "||");
        }
    }

    static bool IsOperatorWord(Tok w) => w.IsAny("SELECT", "WHERE", "AND", "OR", "NOT", "THEN", "ELSE", "WHEN", "SET", "ON", "RETURN", "LIKE", "IN", "IS", "BY");

    static readonly HashSet<string> StringFns = new(StringComparer.OrdinalIgnoreCase)
    { "substr", "__left", "__right", "upper", "lower", "ltrim", "rtrim", "trim", "replace", "__concat", "__format", "group_concat", "__space", "__newid", "quote", "char", "nchar", "__datename" };

    bool IsStringLeft(List<Tok> t, int end)
    {
        var k = t[end];
        if (k.K == TK.RParen)
        {
            int d = 0, open = end;
            for (; open >= 0; open--) { if (t[open].K == TK.RParen) d++; else if (t[open].K == TK.LParen) { d--; if (d == 0) break; } }
            if (open > 0 && t[open - 1].K == TK.Word) return IsStringCall(t, open - 1, end);
            return open >= 0 && InnerIsString(t, open + 1, end - 1);
        }
        if (k.K == TK.Op && k.T == "||") return true;
        int start = end;
        while (start >= 2 && t[start - 1].K == TK.Dot && t[start - 2].IsName) start -= 2;
        return OperandIsString(t, start, end);
    }

    bool IsStringRight(List<Tok> t, int start)
    {
        var k = t[start];
        if (k.K == TK.LParen) return InnerIsString(t, start + 1, TSql.Match(t, start) - 1);
        if (k.K == TK.Word && start + 1 < t.Count && t[start + 1].K == TK.LParen) return IsStringCall(t, start, TSql.Match(t, start + 1));
        int end = start;
        while (end + 2 < t.Count && t[end + 1].K == TK.Dot && t[end + 2].IsName) end += 2;
        return OperandIsString(t, start, end);
    }

    bool IsStringCall(List<Tok> t, int fn, int close)
    {
        if (StringFns.Contains(t[fn].T)) return true;
        if (t[fn].Is("CAST")) { for (int j = fn; j < close; j++) if (t[j].Is("AS")) return t[j + 1].Is("TEXT"); }
        if (t[fn].IsAny("ifnull", "coalesce", "max", "min", "iif")) return InnerIsString(t, fn + 2, close - 1);
        return false;
    }

    bool InnerIsString(List<Tok> t, int s, int e)
    {
        // the first operand of a parenthesized expression or function argument list
        if (s > e) return false;
        int d = 0, end = s;
        for (; end <= e; end++)
        {
            if (t[end].K == TK.LParen) d++; else if (t[end].K == TK.RParen) d--;
            else if (d == 0 && (t[end].K == TK.Comma || t[end].K == TK.Op)) break;
        }
        if (end <= e && t[end].K == TK.Op && t[end].T == "||") return true;
        return IsStringLeft(t, end - 1);
    }

    bool OperandIsString(List<Tok> t, int start, int end)
    {
        var k = t[end];
        switch (k.K)
        {
            case TK.Str: return true;
            case TK.Num: return false;
            case TK.Param:
                var v = paramValue(k.T);
                return v is string;
            case TK.Word:
            case TK.Ident:
                if (k.K == TK.Word && k.IsAny("NULL", "END")) return false;
                string table = end - 2 >= start ? t[end - 2].T : null;
                return cat.ColumnKind(ResolveAlias(t, table), k.T) == "text";
        }
        return false;
    }

    static string ResolveAlias(List<Tok> t, string alias)
    {
        if (alias == null) return null;
        for (int i = 1; i < t.Count; i++)
        {
            if (t[i].NameIs(alias) && (i + 1 >= t.Count || t[i + 1].K != TK.Dot))
            {
                int j = i - 1;
                if (t[j].Is("AS")) j--;
                if (j >= 0 && t[j].IsName && !t[j].IsAny("FROM", "JOIN", "SELECT", "UPDATE", "INTO")) return t[j].T;
            }
        }
        return alias;
    }

    // bitcol = 'True' / 'False' -> 1 / 0
    void BitLiterals(List<Tok> t)
    {
        for (int i = 0; i < t.Count; i++)
        {
            if (t[i].K != TK.Str) continue;
            string v = t[i].T.Trim().ToLowerInvariant();
            if (v != "true" && v != "false") continue;
            Tok other = null;
            if (i >= 2 && t[i - 1].K == TK.Op && t[i - 1].T is "=" or "<>" or "!=") other = t[i - 2];
            else if (i + 2 < t.Count && t[i + 1].K == TK.Op && t[i + 1].T is "=" or "<>" or "!=") other = t[i + 2];
            if (other != null && other.IsName && cat.ColumnKind(other.T) == "bit") t[i] = new Tok(TK.Num, v == "true" ? "1" : "0");
        }
    }

    void Params(List<Tok> t)
    {
        for (int i = 0; i < t.Count; i++)
        {
            if (t[i].K != TK.Param) continue;
            string name = t[i].T;
            if (!back.TryGetValue(name, out var sq))
            {
                sq = name.StartsWith("__") ? name : "p" + back.Count;
                back[name] = sq; ParamMap[sq] = name;
            }
            t[i] = new Tok(TK.Param, sq);
        }
    }
}

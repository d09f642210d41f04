// NO SQL SERVER. Tokens of T-SQL, statement splitting, the rewrite into SQLite's dialect, and the T-SQL functions
// that SQLite lacks (registered on each connection).
using System.Globalization;
using System.Text;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn;

public enum K { WS, Word, Ident, Str, Num, Var, Punct }

public sealed class Tok
{
    public readonly K Kind; public readonly string Text;
    public Tok(K kind, string text) { Kind = kind; Text = text; }
    public string Value => Kind == K.Str ? Text[1..^1].Replace("''", "'") : Kind == K.Ident ? TSqlEngine.Unquote(Text) : Text;
    public string Up => Kind is K.Word or K.Ident ? Value.ToUpperInvariant() : Text;
    public override string ToString() => Text;
}

public sealed partial class TSqlEngine
{
    // ---------- tokens ----------
    public static List<Tok> Tokenize(string s)
    {
        var r = new List<Tok>();
        int i = 0;
        while (i < s.Length)
        {
            char c = s[i]; int st = i;
            if (char.IsWhiteSpace(c)) { while (i < s.Length && char.IsWhiteSpace(s[i])) i++; r.Add(new Tok(K.WS, s[st..i])); }
            else if (c == '-' && i + 1 < s.Length && s[i + 1] == '-') { while (i < s.Length && s[i] != '\n') i++; r.Add(new Tok(K.WS, "\n")); }
            else if (c == '/' && i + 1 < s.Length && s[i + 1] == '*') { int e = s.IndexOf("*/", i + 2, StringComparison.Ordinal); i = e < 0 ? s.Length : e + 2; r.Add(new Tok(K.WS, " ")); }
            else if (c == '\'' || ((c == 'N' || c == 'n') && i + 1 < s.Length && s[i + 1] == '\'' && (i == 0 || !IsWordChar(s[i - 1]))))
            {
                if (c != '\'') i++;
                int b = i++;
                while (i < s.Length) { if (s[i] == '\'') { if (i + 1 < s.Length && s[i + 1] == '\'') i += 2; else break; } else i++; }
                i = Math.Min(i + 1, s.Length);
                r.Add(new Tok(K.Str, s[b..i]));
            }
            else if (c == '[') { int e = s.IndexOf(']', i); i = e < 0 ? s.Length : e + 1; r.Add(new Tok(K.Ident, s[st..i])); }
            else if (c == '"') { int e = s.IndexOf('"', i + 1); i = e < 0 ? s.Length : e + 1; r.Add(new Tok(K.Ident, s[st..i])); }
            else if (c == '@') { i++; while (i < s.Length && (IsWordChar(s[i]) || s[i] == '@')) i++; r.Add(new Tok(K.Var, s[st..i])); }
            else if (char.IsDigit(c) || (c == '.' && i + 1 < s.Length && char.IsDigit(s[i + 1])))
            { while (i < s.Length && (char.IsLetterOrDigit(s[i]) || s[i] == '.')) i++; r.Add(new Tok(K.Num, s[st..i])); }
            else if (IsWordChar(c) || c == '#') { while (i < s.Length && (IsWordChar(s[i]) || s[i] == '#')) i++; r.Add(new Tok(K.Word, s[st..i])); }
            else
            {
                string two = i + 1 < s.Length ? s.Substring(i, 2) : "";
                i += two is "<=" or ">=" or "<>" or "!=" or "||" or "!<" or "!>" ? 2 : 1;
                r.Add(new Tok(K.Punct, s[st..i]));
            }
        }
        return r;
    }

    static bool IsWordChar(char c) => char.IsLetterOrDigit(c) || c == '_' || c == '$';

    public static string Unquote(string s) => s.Length >= 2 && (s[0] == '[' || s[0] == '"') ? s[1..^1] : s;

    static List<Tok> Trim(List<Tok> t)
    {
        int a = 0, b = t.Count;
        while (a < b && t[a].Kind == K.WS) a++;
        while (b > a && (t[b - 1].Kind == K.WS || t[b - 1].Text == ";")) b--;
        return t.GetRange(a, b - a);
    }

    static int NextSig(List<Tok> t, int i) { while (i < t.Count && t[i].Kind == K.WS) i++; return i; }
    static Tok Sig(List<Tok> t, int n) { int i = NextSig(t, 0); for (; n > 0; n--) i = NextSig(t, i + 1); return i < t.Count ? t[i] : new Tok(K.WS, ""); }
    static string Word(List<Tok> t, int n) => Sig(t, n).Up;
    static int LastWord(List<Tok> t, string w) => t.FindLastIndex(x => x.Up == w);

    static int Matching(List<Tok> t, int open)
    {
        int depth = 0;
        for (int i = open; i < t.Count; i++)
        {
            if (t[i].Text == "(") depth++;
            else if (t[i].Text == ")" && --depth == 0) return i;
        }
        return t.Count - 1;
    }

    // top-level index of a word, outside parentheses and CASE/BEGIN blocks
    static int IndexOfTopWord(List<Tok> t, string w, int from)
    {
        int depth = 0, block = 0;
        for (int i = from; i < t.Count; i++)
        {
            string u = t[i].Kind == K.Word ? t[i].Up : "";
            if (t[i].Text == "(") depth++;
            else if (t[i].Text == ")") depth--;
            else if (depth == 0 && block == 0 && u == w) return i;
            else if (u == "CASE" || (u == "BEGIN" && Word(t.Skip(i).ToList(), 1) is not ("TRAN" or "TRANSACTION"))) block++;
            else if (u == "END") block--;
        }
        return -1;
    }

    static List<List<Tok>> SplitTop(List<Tok> t, string sep)
    {
        var r = new List<List<Tok>> { new List<Tok>() };
        int depth = 0;
        foreach (var x in t)
        {
            if (x.Text == "(") depth++;
            else if (x.Text == ")") depth--;
            if (depth == 0 && x.Kind == K.Punct && x.Text == sep) { r.Add(new List<Tok>()); continue; }
            r[^1].Add(x);
        }
        return r;
    }

    // statements: split on ';' and GO outside parentheses, CASE ... END and BEGIN ... END
    static List<List<Tok>> Split(List<Tok> t)
    {
        var r = new List<List<Tok>>();
        var cur = new List<Tok>();
        int depth = 0, block = 0;
        for (int i = 0; i < t.Count; i++)
        {
            var x = t[i];
            string u = x.Kind == K.Word ? x.Up : "";
            if (x.Text == "(") depth++;
            else if (x.Text == ")") depth--;
            else if (u == "CASE") block++;
            else if (u == "BEGIN" && Word(t.GetRange(i, Math.Min(4, t.Count - i)), 1) is not ("TRAN" or "TRANSACTION" or "TRY" or "CATCH")) block++;
            else if (u == "END")
            {
                block--;
                if (block == 0 && depth == 0 && cur.Count > 0 && Trim(cur)[0].Up is "BEGIN" or "IF" or "WHILE" && Word(t.Skip(i + 1).ToList(), 0) != "ELSE")
                { cur.Add(x); r.Add(cur); cur = new List<Tok>(); continue; }
            }
            if (depth == 0 && block == 0 && (x.Text == ";" || u == "GO")) { r.Add(cur); cur = new List<Tok>(); continue; }
            // a statement that follows INSERT ... VALUES (...) without a ';' (e.g. SELECT SCOPE_IDENTITY()) starts anew
            if (depth == 0 && block == 0 && u == "SELECT" && Trim(cur) is { Count: > 0 } s0 && s0[0].Up == "INSERT" && cur.Any(c => c.Kind == K.Word && c.Up == "VALUES"))
            { r.Add(cur); cur = new List<Tok>(); }
            // a SET that follows a SELECT without a ';' (SqlClient's key-info batch ends in " SET NO_BROWSETABLE OFF") starts anew
            if (depth == 0 && block == 0 && u == "SET" && Trim(cur) is { Count: > 0 } s1 && s1[0].Up == "SELECT")
            { r.Add(cur); cur = new List<Tok>(); }
            cur.Add(x);
        }
        r.Add(cur);
        return r.Where(s => Trim(s).Count > 0).ToList();
    }

    // ---------- rewrite into SQLite ----------
    static readonly HashSet<string> StringFunctions = new(StringComparer.OrdinalIgnoreCase)
    { "dsleft", "dsright", "substring", "ltrim", "rtrim", "upper", "lower", "replace", "str", "newid", "db_name", "dsconvert_text", "json_value" };
    static readonly HashSet<string> Hints = new(StringComparer.OrdinalIgnoreCase)
    { "NOLOCK", "READPAST", "UPDLOCK", "ROWLOCK", "HOLDLOCK", "TABLOCK", "TABLOCKX", "READUNCOMMITTED", "PAGLOCK" };

    string Rewrite(IEnumerable<Tok> input)
    {
        var t = input.ToList();
        // owner and database prefixes: [dbo].[T], jalvitia.dbo.T, [jalvitia]..T; sys.x and INFORMATION_SCHEMA.x views
        for (int i = 0; i < t.Count; i++)
        {
            if (t[i].Kind is K.Word or K.Ident && i + 1 < t.Count && t[i + 1].Text == ".")
            {
                string u = t[i].Up;
                int open = NextSig(t, i + 3);
                if (u == "DBO" && open < t.Count && t[open].Text == "(" && UserFunction(t[i + 2].Value) is { } f) // dbo.name(args)
                {
                    if (f.Body[0].Up == "BEGIN") { Define(t[i + 2].Value, f); t.RemoveRange(i, 2); i--; continue; } // a body of statements: name(args)
                    var call = Expand(f, t.GetRange(open + 1, Matching(t, open) - open - 1));
                    t.RemoveRange(i, Matching(t, open) - i + 1); t.InsertRange(i, call); i--; continue;
                }
                if (u == "DBO" || (i + 3 < t.Count && t[i + 2].Up == "DBO" && t[i + 3].Text == "."))
                { t.RemoveRange(i, 2); i--; continue; }
                if (i + 2 < t.Count && t[i + 2].Text == ".") { t.RemoveRange(i, 3); i--; continue; } // db..table
                if ((u == "SYS" || u == "INFORMATION_SCHEMA") && i + 2 < t.Count)
                { t[i] = new Tok(K.Word, (u == "SYS" ? "sys_" : "information_schema_") + t[i + 2].Value.ToLowerInvariant()); t.RemoveRange(i + 1, 2); }
            }
        }
        // table hints
        for (int i = 0; i < t.Count; i++)
        {
            if (t[i].Text != "(" || i + 1 >= t.Count) continue;
            int c = Matching(t, i);
            var inner = t.GetRange(i + 1, c - i - 1).Where(x => x.Kind == K.Word).ToList();
            if (inner.Count > 0 && inner.All(x => Hints.Contains(x.Text)))
            {
                int from = i, p = i - 1;
                while (p >= 0 && t[p].Kind == K.WS) p--;
                if (p >= 0 && t[p].Up == "WITH") from = p;
                t.RemoveRange(from, c - from + 1);
                t.Insert(from, new Tok(K.WS, " "));
            }
        }
        for (int i = 0; i < t.Count; i++) if (t[i].Kind == K.Str) t[i] = DateLiteral(t, i);
        for (int i = 0; i < t.Count; i++)
        {
            var x = t[i];
            int n = NextSig(t, i + 1);
            bool call = n < t.Count && t[n].Text == "(";
            string u = x.Kind == K.Word ? x.Up : "";
            if (x.Kind == K.Str && x.Text[0] != '\'') t[i] = new Tok(K.Str, x.Text[1..]);
            else if (x.Kind == K.Var && x.Text.StartsWith("@@"))
            {
                string v = x.Text.ToUpperInvariant() switch
                {
                    "@@IDENTITY" => "last_insert_rowid()",
                    "@@ROWCOUNT" => "changes()",
                    "@@VERSION" => "'Microsoft SQL Server stand-in (SQLite " + _db.ServerVersion + ") - no SQL Server'",
                    "@@TRANCOUNT" => _inTransaction ? "1" : "0",
                    "@@SERVERNAME" => "'standin'",
                    "@@SPID" => "1",
                    _ => "0",
                };
                t[i] = new Tok(K.Word, v);
            }
            else if (call && u == "ISNULL") t[i] = new Tok(K.Word, "ifnull");
            else if (call && u == "SCOPE_IDENTITY") t[i] = new Tok(K.Word, "last_insert_rowid");
            else if (call && u == "LEFT") t[i] = new Tok(K.Word, "dsleft");
            else if (call && u == "RIGHT") t[i] = new Tok(K.Word, "dsright");
            else if (call && u is "OBJECT_ID" or "IDENT_CURRENT")
            {
                int c = Matching(t, n);
                var args = t.GetRange(n + 1, c - n - 1).Where(a => a.Kind is K.Str or K.Var).Select(a => a.Kind == K.Var ? Convert.ToString(_vars.GetValueOrDefault(a.Text), Inv) : a.Value).ToList();
                string name = args.Count > 0 ? Unquote(args[0].Split('.').Last()).Replace("'", "''") : "";
                string sql = u == "IDENT_CURRENT" ? $"(SELECT seq FROM sqlite_sequence WHERE name = '{name}' COLLATE NOCASE)"
                    : args.Count > 1 && args[1].Trim().ToUpperInvariant() is not ("U" or "V") ? "NULL"
                    : $"(SELECT rowid FROM main.sqlite_master WHERE name = '{name}' COLLATE NOCASE AND type IN ('table','view'))";
                t.RemoveRange(i, c - i + 1);
                t.Insert(i, new Tok(K.Word, sql));
            }
            else if (call && u is "DATEADD" or "DATEDIFF" or "DATEPART" or "DATENAME")
            {
                int a = NextSig(t, n + 1);
                if (a < t.Count && t[a].Kind == K.Word) t[a] = new Tok(K.Str, "'" + t[a].Text.ToLowerInvariant() + "'");
            }
            else if (call && u is "CONVERT" or "CAST") ConvertCall(t, i, n, u == "CAST");
        }
        // SELECT TOP n ... -> SELECT ... LIMIT n
        for (int i = 0; i < t.Count; i++)
        {
            if (t[i].Up != "SELECT") continue;
            int k = NextSig(t, i + 1);
            if (k < t.Count && t[k].Up is "DISTINCT" or "ALL") k = NextSig(t, k + 1);
            if (k >= t.Count || t[k].Up != "TOP") continue;
            int a = NextSig(t, k + 1), end = a;
            string limit;
            if (t[a].Text == "(") { end = Matching(t, a); limit = string.Concat(t.GetRange(a, end - a + 1).Select(z => z.Text)); }
            else limit = t[a].Text;
            int p = NextSig(t, end + 1);
            bool percent = p < t.Count && t[p].Up == "PERCENT";
            if (percent) end = p;
            p = NextSig(t, end + 1);
            if (p < t.Count && t[p].Up == "WITH" && Word(t.Skip(p).ToList(), 1) == "TIES") end = NextSig(t, p + 1);
            t.RemoveRange(k, end - k + 1);
            if (percent) continue;
            int depth = 0, at = t.Count;
            for (int j = k; j < t.Count; j++)
            {
                if (t[j].Text == "(") depth++;
                else if (t[j].Text == ")" && --depth < 0) { at = j; break; }
            }
            while (at > k && (t[at - 1].Kind == K.WS || t[at - 1].Text == ";")) at--;
            t.Insert(at, new Tok(K.Word, " LIMIT " + limit));
        }
        // ... OFFSET a ROWS [FETCH NEXT b ROWS ONLY] -> ... LIMIT b OFFSET a (the pages of FreeSql's Page)
        for (int i = 0; i < t.Count; i++)
        {
            if (t[i].Up != "OFFSET") continue;
            int a = NextSig(t, i + 1), end = NextSig(t, a + 1);
            if (end >= t.Count || t[end].Up is not ("ROWS" or "ROW")) continue;
            string limit = "-1";
            int f = NextSig(t, end + 1);
            if (f < t.Count && t[f].Up == "FETCH")
            {
                int b = NextSig(t, NextSig(t, f + 1) + 1);
                limit = t[b].Text;
                end = NextSig(t, NextSig(t, b + 1) + 1);
            }
            string offset = t[a].Text;
            t.RemoveRange(i, end - i + 1);
            t.Insert(i, new Tok(K.Word, "LIMIT " + limit + " OFFSET " + offset));
        }
        // '+' next to a string is concatenation
        for (int i = 0; i < t.Count; i++)
        {
            if (t[i].Text != "+") continue;
            int p = i - 1; while (p >= 0 && t[p].Kind == K.WS) p--;
            int n = NextSig(t, i + 1);
            if ((p >= 0 && IsStringy(t, p, false)) || (n < t.Count && IsStringy(t, n, true))) t[i] = new Tok(K.Punct, "||");
        }
        return string.Concat(t.Select(z => z.Text));
    }

    static bool IsStringy(List<Tok> t, int i, bool forward)
    {
        if (t[i].Kind == K.Str) return true;
        if (forward) return t[i].Kind == K.Word && StringFunctions.Contains(t[i].Text);
        if (t[i].Text != ")") return false;
        int depth = 0;
        for (int j = i; j >= 0; j--)
        {
            if (t[j].Text == ")") depth++;
            else if (t[j].Text == "(" && --depth == 0)
            {
                int w = j - 1; while (w >= 0 && t[w].Kind == K.WS) w--;
                return w >= 0 && t[w].Kind == K.Word && StringFunctions.Contains(t[w].Text);
            }
        }
        return false;
    }

    // CONVERT(type, expr [, style]) and CAST(expr AS type) -> dsconvert('type', expr [, style])
    static void ConvertCall(List<Tok> t, int i, int open, bool cast)
    {
        int close = Matching(t, open);
        var inner = t.GetRange(open + 1, close - open - 1);
        List<Tok> typeToks, rest;
        if (cast)
        {
            int asAt = inner.FindLastIndex(z => z.Up == "AS");
            if (asAt < 0) return;
            typeToks = inner.Skip(asAt + 1).ToList(); rest = inner.Take(asAt).ToList();
        }
        else
        {
            var parts = SplitTop(inner, ",");
            typeToks = parts[0];
            rest = new List<Tok>();
            for (int p = 1; p < parts.Count; p++) { if (p > 1) rest.Add(new Tok(K.Punct, ",")); rest.AddRange(parts[p]); }
        }
        string type = string.Concat(typeToks.Select(z => z.Kind == K.Ident ? z.Value : z.Text)).Trim().ToLowerInvariant().Replace(" ", "");
        bool text = CharTypes.Contains(type.Split('(')[0]);
        var repl = new List<Tok> { new Tok(K.Word, text ? "dsconvert_text" : "dsconvert"), new Tok(K.Punct, "("), new Tok(K.Str, "'" + type + "'"), new Tok(K.Punct, ",") };
        repl.AddRange(rest);
        repl.Add(new Tok(K.Punct, ")"));
        t.RemoveRange(i, close - i + 1);
        t.InsertRange(i, repl);
    }

    // ---------- T-SQL functions ----------
    void RegisterFunctions()
    {
        _db.CreateFunction("getdate", () => DateString(DateTime.Now), false);
        _db.CreateFunction("getutcdate", () => DateString(DateTime.UtcNow), false);
        _db.CreateFunction("sysdatetime", () => DateString(DateTime.Now), false);
        _db.CreateFunction("newid", () => Guid.NewGuid().ToString().ToUpperInvariant(), false);
        _db.CreateFunction("db_name", () => Database);
        _db.CreateFunction("len", (object s) => s is null or DBNull ? null : (object)(long)Text(s).TrimEnd(' ').Length);
        _db.CreateFunction("datalength", (object s) => s is null or DBNull ? null : (object)(long)(s is byte[] b ? b.Length : Text(s).Length * 2));
        _db.CreateFunction("dsleft", (object s, long n) => s is null or DBNull ? null : Text(s)[..(int)Math.Clamp(n, 0, Text(s).Length)]);
        _db.CreateFunction("dsright", (object s, long n) => s is null or DBNull ? null : Text(s)[(Text(s).Length - (int)Math.Clamp(n, 0, Text(s).Length))..]);
        _db.CreateFunction("substring", (object s, long start, long len) =>
        {
            if (s is null or DBNull) return null;
            var x = Text(s); long a = Math.Max(start, 1), e = Math.Min(start + len, x.Length + 1);
            return e <= a ? "" : x.Substring((int)a - 1, (int)(e - a));
        });
        _db.CreateFunction("charindex", (object f, object s) => s is null or DBNull || f is null or DBNull ? null : (object)(long)(Text(s).IndexOf(Text(f), StringComparison.OrdinalIgnoreCase) + 1));
        _db.CreateFunction("charindex", (object f, object s, long start) => s is null or DBNull || f is null or DBNull ? null
            : (object)(long)(Text(s).IndexOf(Text(f), (int)Math.Clamp(start - 1, 0, Text(s).Length), StringComparison.OrdinalIgnoreCase) + 1));
        _db.CreateFunction("space", (long n) => new string(' ', (int)Math.Max(0, n)));
        _db.CreateFunction("replicate", (object s, long n) => s is null or DBNull ? null : string.Concat(Enumerable.Repeat(Text(s), (int)Math.Max(0, n))));
        _db.CreateFunction("str", (object v) => Num(v) is double d ? Math.Round(d).ToString(Inv).PadLeft(10) : null);
        _db.CreateFunction("str", (object v, long len) => Num(v) is double d ? Math.Round(d).ToString(Inv).PadLeft((int)len) : null);
        _db.CreateFunction("str", (object v, long len, long dec) => Num(v) is double d ? d.ToString("F" + dec, Inv).PadLeft((int)len) : null);
        _db.CreateFunction("floor", (object v) => Num(v) is double d ? (object)Math.Floor(d) : null);
        _db.CreateFunction("ceiling", (object v) => Num(v) is double d ? (object)Math.Ceiling(d) : null);
        _db.CreateFunction("round", (object v, long p, long trunc) => Num(v) is double d ? (object)(trunc != 0 ? Math.Truncate(d * Math.Pow(10, p)) / Math.Pow(10, p) : Math.Round(d, (int)Math.Max(p, 0), MidpointRounding.AwayFromZero)) : null);
        _db.CreateFunction("year", (object v) => TdsSession.ToDate(v) is DateTime d ? (object)(long)d.Year : null);
        _db.CreateFunction("month", (object v) => TdsSession.ToDate(v) is DateTime d ? (object)(long)d.Month : null);
        _db.CreateFunction("day", (object v) => TdsSession.ToDate(v) is DateTime d ? (object)(long)d.Day : null);
        _db.CreateFunction("dateadd", (string part, double? n, object v) => n is double k && TdsSession.ToDate(v) is DateTime d ? DateString(AddPart(d, part, k)) : null);
        _db.CreateFunction("datediff", (string part, object a, object b) =>
            TdsSession.ToDate(a) is DateTime x && TdsSession.ToDate(b) is DateTime y ? (object)DiffPart(part, x, y) : null);
        _db.CreateFunction("datepart", (string part, object v) => TdsSession.ToDate(v) is DateTime d ? (object)DatePart(part, d) : null);
        _db.CreateFunction("datename", (string part, object v) => TdsSession.ToDate(v) is DateTime d
            ? (part is "month" or "mm" or "m" ? d.ToString("MMMM", Inv) : part is "weekday" or "dw" ? d.DayOfWeek.ToString() : DatePart(part, d).ToString(Inv)) : null);
        _db.CreateFunction("dsconvert", (string type, object v) => ConvertTo(type, v, -1));
        _db.CreateFunction("dsconvert", (string type, object v, long style) => ConvertTo(type, v, style));
        _db.CreateFunction("dsconvert_text", (string type, object v) => ConvertTo(type, v, -1));
        _db.CreateFunction("dsconvert_text", (string type, object v, long style) => ConvertTo(type, v, style));
        _db.CreateFunction("json_value", (object json, object path) => JsonValue(json, path));
        _db.CreateFunction("object_name", (long id) =>
        {
            using var c = new SqliteConnection($"Data Source={_file};Mode=ReadOnly");
            c.Open();
            using var q = c.CreateCommand();
            q.CommandText = "SELECT name FROM sqlite_master WHERE rowid = $id"; q.Parameters.AddWithValue("$id", id);
            return q.ExecuteScalar() as string;
        });
    }

    // JSON_VALUE(json, '$.key' or '$."key"' ...): a string, number, true or false as text; NULL for a missing key, an
    // object or an array
    static string JsonValue(object json, object path)
    {
        if (json is null or DBNull || path is null or DBNull || Text(json).Trim().Length == 0) return null;
        string p = Text(path).Trim();
        if (!p.StartsWith('$')) throw new SqlError(13607, "JSON path is not properly formatted.");
        System.Text.Json.JsonDocument doc;
        try { doc = System.Text.Json.JsonDocument.Parse(Text(json)); }
        catch (System.Text.Json.JsonException) { throw new SqlError(13609, "JSON text is not properly formatted."); }
        using (doc)
        {
            var e = doc.RootElement;
            for (int i = 1; i < p.Length;)
            {
                if (p[i++] != '.' || i == p.Length) throw new SqlError(13607, "JSON path is not properly formatted.");
                bool quoted = p[i] == '"';
                int end = quoted ? p.IndexOf('"', i + 1) : p.IndexOfAny(new[] { '.', '[' }, i);
                if (end < 0) end = quoted ? throw new SqlError(13607, "JSON path is not properly formatted.") : p.Length;
                string key = quoted ? p[(i + 1)..end] : p[i..end];
                i = quoted ? end + 1 : end;
                if (e.ValueKind != System.Text.Json.JsonValueKind.Object || !e.TryGetProperty(key, out e)) return null;
            }
            return e.ValueKind switch
            {
                System.Text.Json.JsonValueKind.String => e.GetString(),
                System.Text.Json.JsonValueKind.Number => e.GetRawText(),
                System.Text.Json.JsonValueKind.True => "true",
                System.Text.Json.JsonValueKind.False => "false",
                _ => null,
            };
        }
    }

    static string Text(object v) => v switch { string s => s, double d => d.ToString(Inv), byte[] b => Encoding.UTF8.GetString(b), _ => Convert.ToString(v, Inv) };

    static double? Num(object v)
    {
        if (v is null or DBNull) return null;
        if (v is long l) return l;
        if (v is double d) return d;
        return double.TryParse(Text(v).Trim(), NumberStyles.Float, Inv, out var x) ? x : 0;
    }

    static DateTime AddPart(DateTime d, string part, double n) => part switch
    {
        "year" or "yy" or "yyyy" => d.AddYears((int)n),
        "quarter" or "qq" or "q" => d.AddMonths(3 * (int)n),
        "month" or "mm" or "m" => d.AddMonths((int)n),
        "week" or "wk" or "ww" => d.AddDays(7 * (int)n),
        "hour" or "hh" => d.AddHours((int)n),
        "minute" or "mi" or "n" => d.AddMinutes((int)n),
        "second" or "ss" or "s" => d.AddSeconds((int)n),
        "millisecond" or "ms" => d.AddMilliseconds((int)n),
        _ => d.AddDays((int)n),
    };

    static long DiffPart(string part, DateTime a, DateTime b) => part switch
    {
        "year" or "yy" or "yyyy" => b.Year - a.Year,
        "quarter" or "qq" or "q" => (b.Year - a.Year) * 4 + (b.Month - 1) / 3 - (a.Month - 1) / 3,
        "month" or "mm" or "m" => (b.Year - a.Year) * 12 + b.Month - a.Month,
        "week" or "wk" or "ww" => ((b.Date - a.Date).Days + (int)a.DayOfWeek - (int)b.DayOfWeek) / 7,
        "hour" or "hh" => b.Ticks / TimeSpan.TicksPerHour - a.Ticks / TimeSpan.TicksPerHour,
        "minute" or "mi" or "n" => b.Ticks / TimeSpan.TicksPerMinute - a.Ticks / TimeSpan.TicksPerMinute,
        "second" or "ss" or "s" => b.Ticks / TimeSpan.TicksPerSecond - a.Ticks / TimeSpan.TicksPerSecond,
        "millisecond" or "ms" => (long)(b - a).TotalMilliseconds,
        _ => (b.Date - a.Date).Days,
    };

    static long DatePart(string part, DateTime d) => part switch
    {
        "year" or "yy" or "yyyy" => d.Year,
        "quarter" or "qq" or "q" => (d.Month - 1) / 3 + 1,
        "month" or "mm" or "m" => d.Month,
        "dayofyear" or "dy" or "y" => d.DayOfYear,
        "week" or "wk" or "ww" => CultureInfo.InvariantCulture.Calendar.GetWeekOfYear(d, CalendarWeekRule.FirstDay, DayOfWeek.Sunday),
        "weekday" or "dw" => (long)d.DayOfWeek + 1,
        "hour" or "hh" => d.Hour,
        "minute" or "mi" or "n" => d.Minute,
        "second" or "ss" or "s" => d.Second,
        "millisecond" or "ms" => d.Millisecond,
        _ => d.Day,
    };

    static readonly Dictionary<long, string> DateStyles = new()
    {
        [1] = "MM/dd/yy", [101] = "MM/dd/yyyy", [3] = "dd/MM/yy", [103] = "dd/MM/yyyy", [4] = "dd.MM.yy", [104] = "dd.MM.yyyy",
        [5] = "dd-MM-yy", [105] = "dd-MM-yyyy", [8] = "HH:mm:ss", [108] = "HH:mm:ss", [11] = "yy/MM/dd", [111] = "yyyy/MM/dd",
        [12] = "yyMMdd", [112] = "yyyyMMdd", [20] = "yyyy-MM-dd HH:mm:ss", [120] = "yyyy-MM-dd HH:mm:ss", [21] = "yyyy-MM-dd HH:mm:ss.fff",
        [121] = "yyyy-MM-dd HH:mm:ss.fff", [23] = "yyyy-MM-dd", [126] = "yyyy-MM-ddTHH:mm:ss.fff",
    };

    static object ConvertTo(string type, object v, long style)
    {
        if (v is null or DBNull) return null;
        string bare = type.Split('(')[0];
        switch (bare)
        {
            case "int": case "bigint": case "smallint": case "tinyint":
                return Num(v) is double d ? (object)(long)Math.Truncate(d) : null;
            case "bit": return Num(v) is double b ? (object)(b != 0 ? 1L : 0L) : Text(v).Equals("true", StringComparison.OrdinalIgnoreCase) ? 1L : 0L;
            case "float": case "real": return Num(v);
            case "decimal": case "numeric": case "money": case "smallmoney":
                {
                    if (Num(v) is not double dv) return null;
                    int scale = bare.EndsWith("money") ? 4 : 0;
                    var args = type.Contains('(') ? type[(type.IndexOf('(') + 1)..].TrimEnd(')').Split(',') : new string[0];
                    if (args.Length > 1) scale = int.Parse(args[1], Inv);
                    return Math.Round(dv, scale, MidpointRounding.AwayFromZero);
                }
            case "datetime": case "smalldatetime": case "datetime2": case "date":
                {
                    DateTime? dd = v is long days ? new DateTime(1900, 1, 1).AddDays(days) : null;
                    if (v is string s && style >= 0 && DateStyles.TryGetValue(style, out var sf)
                        && DateTime.TryParseExact(s.Trim(), new[] { sf, sf + " HH:mm:ss", sf + " HH:mm" }, Inv, DateTimeStyles.None, out var ps)) dd = ps;
                    dd ??= TdsSession.ToDate(v);
                    if (dd == null && v is string s2 && DateTime.TryParseExact(s2.Trim(), new[] { "yyyyMMdd", "dd/MM/yyyy", "dd/MM/yyyy HH:mm:ss", "yyyy/MM/dd HH:mm:ss" }, Inv, DateTimeStyles.None, out var p)) dd = p;
                    if (dd == null) throw new SqlError(241, "Conversion failed when converting date and/or time from character string.");
                    return DateString(bare == "date" ? dd.Value.Date : dd.Value);
                }
            case "uniqueidentifier": return Text(v).ToUpperInvariant();
            case "varbinary": case "binary": case "image": return v is byte[] ? v : Encoding.UTF8.GetBytes(Text(v));
        }
        // character types; a style formats a date
        string text = style >= 0 && DateStyles.TryGetValue(style, out var f) && TdsSession.ToDate(v) is DateTime dt ? dt.ToString(f, Inv) : Text(v);
        var len = type.Contains('(') ? type[(type.IndexOf('(') + 1)..].TrimEnd(')') : bare is "char" or "nchar" or "varchar" or "nvarchar" ? "30" : "max";
        if (int.TryParse(len, out int n) && text.Length > n) text = text[..n];
        return text;
    }
}

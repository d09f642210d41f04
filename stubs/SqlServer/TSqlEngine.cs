// NO SQL SERVER. The SQL side of the stand-in: one SQLite file per catalog; the T-SQL of a batch is split into
// statements, rewritten into SQLite's dialect (TOP, [dbo]., N'', ISNULL, GETDATE, CONVERT/CAST, SCOPE_IDENTITY,
// IDENTITY columns, IF/WHILE/DECLARE/SET, sys tables, JSON_VALUE) and run. A scalar function (CREATE FUNCTION) is kept
// as a view that holds its text; one of one RETURN is expanded in place where dbo.name(...) calls it, any other runs its
// body as a function of SQLite. A working subset, not a T-SQL implementation.
using System.Globalization;
using System.Text;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn;

public sealed class Column
{
    public string Name; public string DeclType;
    public string BaseTable, BaseColumn; public bool IsKey, IsIdentity; // in browse mode (SET NO_BROWSETABLE ON, a command builder's key-info query)
}

public sealed class StatementResult
{
    public List<Column> Columns;      // null: no result set
    public List<object[]> Rows;
    public int RowsAffected = -1;     // -1: no count
    public int CurCmd;
    public int DecimalScale;          // the largest scale that a CAST/CONVERT to decimal in the statement asks for
}

public sealed class SqlError : Exception
{
    public readonly int Number;
    public SqlError(int number, string message) : base(message) { Number = number; }
}

public sealed partial class TSqlEngine
{
    static readonly CultureInfo Inv = CultureInfo.InvariantCulture;
    SqliteConnection _db;
    string _file;
    bool _noCount, _inTransaction, _browse;
    Dictionary<string, object> _vars;
    public string Database { get; private set; }

    public TSqlEngine(string database) { Open(database); }

    void Open(string database)
    {
        var name = Path.GetFileNameWithoutExtension(database.Trim().Split('\\', '/').Last());
        foreach (var c in Path.GetInvalidFileNameChars()) name = name.Replace(c, '_');
        _file = Path.Combine(Program.DataFolder, name + ".db");
        _db?.Dispose();
        _db = new SqliteConnection($"Data Source={_file};Default Timeout=30;Pooling=False");
        _db.Open();
        Database = database;
        RegisterFunctions();
        Run("PRAGMA journal_mode=WAL; PRAGMA busy_timeout=30000;");
        Run(@"CREATE TEMP VIEW sysobjects AS SELECT name, rowid AS id, CASE type WHEN 'table' THEN 'U' WHEN 'view' THEN 'V' WHEN 'index' THEN 'K' ELSE 'TR' END AS xtype,
                CASE type WHEN 'table' THEN 'U' WHEN 'view' THEN 'V' WHEN 'index' THEN 'K' ELSE 'TR' END AS type, 0 AS uid FROM main.sqlite_master WHERE name NOT LIKE 'sqlite_%';
              CREATE TEMP VIEW syscolumns AS SELECT m.rowid AS id, p.name AS name, p.cid + 1 AS colid, 0 AS cdefault FROM main.sqlite_master m, pragma_table_info(m.name) p WHERE m.type IN ('table','view');
              CREATE TEMP VIEW sys_objects AS SELECT name, rowid AS object_id, CASE type WHEN 'table' THEN 'U' WHEN 'view' THEN 'V' ELSE 'K' END AS type, 1 AS schema_id FROM main.sqlite_master WHERE name NOT LIKE 'sqlite_%';
              CREATE TEMP VIEW sys_indexes AS SELECT i.name, t.rowid AS object_id FROM main.sqlite_master i JOIN main.sqlite_master t ON t.name = i.tbl_name AND t.type = 'table' WHERE i.type = 'index';
              CREATE TEMP VIEW sys_tables AS SELECT name, rowid AS object_id, 'U' AS type, 1 AS schema_id FROM main.sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite_%';
              CREATE TEMP VIEW sys_columns AS SELECT m.rowid AS object_id, p.name AS name, p.cid + 1 AS column_id, p.type AS type_name, 1 - p.""notnull"" AS is_nullable FROM main.sqlite_master m, pragma_table_info(m.name) p WHERE m.type IN ('table','view');
              CREATE TEMP VIEW information_schema_tables AS SELECT '" + name.Replace("'", "''") + @"' AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, name AS TABLE_NAME, CASE type WHEN 'view' THEN 'VIEW' ELSE 'BASE TABLE' END AS TABLE_TYPE FROM main.sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite_%';
              CREATE TEMP VIEW information_schema_columns AS SELECT 'dbo' AS TABLE_SCHEMA, m.name AS TABLE_NAME, p.name AS COLUMN_NAME, p.cid + 1 AS ORDINAL_POSITION, lower(p.type) AS DATA_TYPE, CASE p.""notnull"" WHEN 1 THEN 'NO' ELSE 'YES' END AS IS_NULLABLE FROM main.sqlite_master m, pragma_table_info(m.name) p WHERE m.type IN ('table','view');");
    }

    void Run(string sql) { using var cmd = _db.CreateCommand(); cmd.CommandText = sql; cmd.ExecuteNonQuery(); }

    public static string DateString(DateTime d) => d.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv);

    // ---------- transactions ----------
    public void Begin() { if (!_inTransaction) { Run("BEGIN IMMEDIATE"); _inTransaction = true; } }
    public void Commit() { if (_inTransaction) { _inTransaction = false; Run("COMMIT"); } }
    public void Rollback() { if (_inTransaction) { _inTransaction = false; Run("ROLLBACK"); } }
    public void Reset() { Rollback(); _noCount = false; }

    // ---------- batches ----------
    public List<StatementResult> Execute(string sql, Dictionary<string, object> args, out SqlError error)
    {
        var results = new List<StatementResult>();
        _vars = new Dictionary<string, object>(args, StringComparer.OrdinalIgnoreCase);
        error = null;
        try { RunStatements(Split(Tokenize(sql)), results); }
        catch (SqlError e) { error = e; }
        catch (ReturnSignal) { }
        catch (SqliteException e) { error = Translate(e); }
        catch (Exception e) when (e is FormatException || e is InvalidOperationException || e is ArgumentException || e is InvalidCastException)
        { error = new SqlError(50000, e.Message); }
        return results;
    }

    sealed class ReturnSignal : Exception { public object Value; }

    static SqlError Translate(SqliteException e)
    {
        string m = e.Message, x;
        if ((x = After(m, "no such table: ")) != null) return new SqlError(208, $"Invalid object name '{x}'.");
        if ((x = After(m, "no such column: ")) != null || (x = After(m, "has no column named ")) != null) return new SqlError(207, $"Invalid column name '{x}'.");
        if (m.Contains("Conversion failed")) return new SqlError(241, "Conversion failed when converting date and/or time from character string.");
        if ((x = After(m, "NOT NULL constraint failed: ")) != null) return new SqlError(515, $"Cannot insert the value NULL into column '{x}'; column does not allow nulls. INSERT fails.");
        if ((x = After(m, "UNIQUE constraint failed: ")) != null) return new SqlError(2627, $"Violation of PRIMARY KEY constraint. Cannot insert duplicate key ({x}).");
        if (m.Contains("already exists")) return new SqlError(2714, $"There is already an object with that name in the database. ({m})");
        if (m.Contains("duplicate column name")) return new SqlError(2705, $"Column names in each table must be unique. ({m})");
        if (m.Contains("syntax error")) return new SqlError(102, $"Incorrect syntax. ({m})");
        return new SqlError(50000, m);
    }

    static string After(string m, string key)
    {
        int i = m.IndexOf(key, StringComparison.Ordinal);
        return i < 0 ? null : m[(i + key.Length)..].Split('\'', '\r', '\n')[0].Trim().TrimEnd('.');
    }

    void RunStatements(List<List<Tok>> statements, List<StatementResult> results)
    {
        foreach (var st in statements) RunStatement(st, results);
    }

    static readonly HashSet<string> StatementStarts = new(StringComparer.OrdinalIgnoreCase)
    { "SELECT", "INSERT", "UPDATE", "DELETE", "CREATE", "ALTER", "DROP", "BEGIN", "SET", "EXEC", "EXECUTE", "PRINT", "RETURN",
      "TRUNCATE", "DECLARE", "RAISERROR", "IF", "COMMIT", "ROLLBACK", "USE", "WITH" };

    void RunStatement(List<Tok> st, List<StatementResult> results)
    {
        st = Trim(st);
        if (st.Count == 0) return;
        // a statement that names another catalog ([shop]..T, shop.dbo.T) runs in that catalog
        for (int i = 0; i + 2 < st.Count && !_inTransaction; i++)
            if (st[i].Kind is K.Word or K.Ident && st[i + 1].Text == "." && (st[i + 2].Text == "." || st[i + 2].Up == "DBO")
                && st[i].Up != "DBO" && !string.Equals(st[i].Value, Database, StringComparison.OrdinalIgnoreCase))
            {
                string home = Database;
                Open(st[i].Value);
                try { RunStatement(st, results); } finally { Open(home); }
                return;
            }
        string w0 = st[0].Up, w1 = Word(st, 1);
        switch (w0)
        {
            case "GO": case "PRINT": return;
            case "RETURN": throw new ReturnSignal { Value = st.Count > 1 ? Scalar(st.Skip(1).ToList()) : null };
            case "RAISERROR": case "THROW":
                throw new SqlError(50000, st.FirstOrDefault(t => t.Kind == K.Str)?.Value ?? "RAISERROR");
            case "SET":
                if (st.Count > 1 && Sig(st, 1).Kind == K.Var) { var (name, expr) = Assignment(st.Skip(1).ToList()); _vars[name] = Scalar(expr); }
                else if (w1 == "NOCOUNT") _noCount = Word(st, 2) == "ON";
                else if (w1 == "NO_BROWSETABLE") _browse = Word(st, 2) == "ON";
                return;
            case "DECLARE": Declare(st.Skip(1).ToList()); return;
            case "IF": If(st.Skip(1).ToList(), results); return;
            case "WHILE": while (If(st.Skip(1).ToList(), results)) { } return;
            case "BEGIN":
                if (w1 == "TRAN" || w1 == "TRANSACTION") { Begin(); return; }
                if (w1 == "TRY" || w1 == "CATCH") throw new SqlError(50000, "TRY/CATCH is not supported by the stand-in.");
                RunStatements(Split(st.Skip(1).Take(LastWord(st, "END") - 1).ToList()), results);
                return;
            case "COMMIT": Commit(); return;
            case "ROLLBACK": Rollback(); return;
            case "USE": Open(Sig(st, 1).Value); DatabaseChanged = true; return;
            case "EXEC": case "EXECUTE":
                if (w1 == "SP_RENAME") // sp_rename 'table', 'new' or 'table.column', 'new', 'COLUMN'
                {
                    var names = st.Where(x => x.Kind == K.Str).Select(x => x.Value).ToList();
                    var old = names[0].Split('.').Select(Unquote).ToList();
                    Exec(old.Count > 1 ? $"ALTER TABLE \"{old[^2]}\" RENAME COLUMN \"{old[^1]}\" TO \"{names[1]}\"" : $"ALTER TABLE \"{old[0]}\" RENAME TO \"{names[1]}\"", results, 0);
                    return;
                }
                if (SpaceProcedure(st, w1, results)) return;
                throw new SqlError(2812, $"Could not find stored procedure '{Sig(st, 1).Value}'.");
            case "TRUNCATE": Exec(Rewrite(Concat(new[] { new Tok(K.Word, "DELETE"), new Tok(K.WS, " "), new Tok(K.Word, "FROM") }, st.Skip(3))), results, 0xC4); return;
            case "CREATE":
                if (w1 == "DATABASE") { new TSqlEngine(Sig(st, 2).Value)._db.Dispose(); return; }
                if (w1 == "TABLE") { CreateTable(st, results); return; }
                if (w1 == "STATISTICS") return;
                if (w1 == "FUNCTION") { ParseFunction(st); Exec($"CREATE VIEW \"{FunctionName(st)}\" AS SELECT '{string.Concat(st.Select(x => x.Text)).Replace("'", "''")}' AS definition", results, 0); return; }
                if (w1 == "PROCEDURE" || w1 == "PROC" || w1 == "TRIGGER")
                    throw new SqlError(50000, "CREATE " + w1 + " is not supported by the stand-in.");
                Exec(Rewrite(StripIndexOptions(st)), results, 0);
                return;
            case "ALTER":
                if (w1 == "TABLE") AlterTable(st, results);
                return;
            case "SELECT":
                int at = NextSig(st, 1);
                if (at < st.Count && st[at].Kind == K.Var && NextSig(st, at + 1) < st.Count && st[NextSig(st, at + 1)].Text == "=") { SelectAssign(st); return; }
                int into = IndexOfTopWord(st, "INTO", 1);
                if (into > 0) // SELECT ... INTO t FROM ... makes the table
                {
                    int name = NextSig(st, into + 1);
                    var select = st.Take(into).Concat(st.Skip(name + 1)).ToList();
                    Exec($"CREATE TABLE \"{st[name].Value}\" AS " + Rewrite(select), results, 0);
                    return;
                }
                Exec(Rewrite(st), results, 0xC1);
                return;
            case "INSERT": if (!InsertExec(st, results)) Exec(Rewrite(st), results, 0xC3); return;
            case "UPDATE":
                int fromAt = IndexOfTopWord(st, "FROM", 1), whereAt = IndexOfTopWord(st, "WHERE", 1);
                if (fromAt > 0 && (whereAt < 0 || whereAt > fromAt))
                {
                    var source = st.Skip(fromAt + 1).Take((whereAt < 0 ? st.Count : whereAt) - fromAt - 1).Where(x => x.Kind != K.WS).ToList();
                    if (source.Count == 1 && source[0].Value.Equals(Sig(st, 1).Value, StringComparison.OrdinalIgnoreCase))
                        st = st.Take(fromAt).Concat(whereAt < 0 ? new Tok[0] : st.Skip(whereAt)).ToList(); // T-SQL's UPDATE t ... FROM t
                    else if (source.Count > 2 && source[0].Up == Sig(st, 1).Up && source[1].Kind == K.Word && source[1].Up == "INNER")
                    {   // T-SQL's UPDATE t ... FROM t INNER JOIN a ON c ... WHERE w: SQLite's FROM a, ... WHERE (c) AND ... AND (w), as its target stands in no FROM
                        var tables = new List<List<Tok>>(); var ons = new List<List<Tok>>(); List<Tok> part = null; int depth = 0;
                        for (int i = NextSig(st, NextSig(st, fromAt + 1) + 1); i < (whereAt < 0 ? st.Count : whereAt); i++)
                        {
                            if (st[i].Text == "(") depth++; else if (st[i].Text == ")") depth--;
                            if (depth == 0 && st[i].Kind == K.Word && st[i].Up == "INNER") continue;
                            if (depth == 0 && st[i].Kind == K.Word && st[i].Up == "JOIN") tables.Add(part = new List<Tok>());
                            else if (depth == 0 && st[i].Kind == K.Word && st[i].Up == "ON") ons.Add(part = new List<Tok>());
                            else part?.Add(st[i]);
                        }
                        var joined = st.Take(fromAt + 1).ToList();
                        for (int i = 0; i < tables.Count; i++) { if (i > 0) joined.Add(new Tok(K.Punct, ",")); joined.AddRange(tables[i]); }
                        joined.Add(new Tok(K.WS, " ")); joined.Add(new Tok(K.Word, "WHERE"));
                        foreach (var c in whereAt < 0 ? ons : ons.Append(st.Skip(whereAt + 1).ToList()))
                        {
                            if (joined.Last().Text == ")") joined.AddRange(new[] { new Tok(K.WS, " "), new Tok(K.Word, "AND"), new Tok(K.WS, " ") });
                            joined.Add(new Tok(K.Punct, "(")); joined.AddRange(c); joined.Add(new Tok(K.Punct, ")"));
                        }
                        st = joined;
                    }
                }
                Exec(Rewrite(st), results, 0xC5);
                return;
            case "DELETE":
                int alias = NextSig(st, 1), delFrom = NextSig(st, alias + 1), again = NextSig(st, NextSig(st, delFrom + 1) + 1);
                if (again < st.Count && st[delFrom].Up == "FROM" && st[again].Up == st[alias].Up) // T-SQL's DELETE a FROM t a
                { st.Insert(again, new Tok(K.Word, "AS ")); st.RemoveAt(alias); }
                Exec(Rewrite(st), results, 0xC4); return;
            default: Exec(Rewrite(st), results, 0); return;
        }
    }

    public bool DatabaseChanged;

    static IEnumerable<Tok> Concat(IEnumerable<Tok> a, IEnumerable<Tok> b) => a.Concat(b);

    void Exec(string sql, List<StatementResult> results, int curCmd)
    {
        using var cmd = Command(sql);
        using var reader = cmd.ExecuteReader();
        var r = new StatementResult { CurCmd = curCmd, DecimalScale = System.Text.RegularExpressions.Regex.Matches(sql, @"dsconvert\('(?:decimal|numeric)\(\d+,(\d+)\)'").Select(m => int.Parse(m.Groups[1].Value)).DefaultIfEmpty(0).Max() };
        if (reader.FieldCount > 0)
        {
            r.Columns = new List<Column>(); r.Rows = new List<object[]>();
            System.Data.DataTable schema = null;
            for (int i = 0; i < reader.FieldCount; i++)
            {
                string decl = null;
                try { decl = reader.GetDataTypeName(i); } catch (Exception) { }
                // A table's real column is named as the storage class (REAL): its base table tells it from an expression.
                try { if (decl == "REAL" && (schema ??= reader.GetSchemaTable()).Rows[i]["BaseTableName"] is string t && t != "") decl = "real"; } catch (Exception) { }
                if (decl is "INTEGER" or "REAL" or "TEXT" or "BLOB" or "") decl = null;
                string name = reader.GetName(i);
                if (name.Contains('(') || name.StartsWith('\'') || char.IsDigit(name[0])) name = ""; // an expression with no alias has no name
                // CAST(x AS bit) AS name is a bit column, as SQL Server types it (a grid shows it as a check box).
                if (decl == null && name != "" && System.Text.RegularExpressions.Regex.IsMatch(sql, @"dsconvert\('bit',[^()]*\)\s+AS\s+[\[""]?" + System.Text.RegularExpressions.Regex.Escape(name) + @"(?![\w])", System.Text.RegularExpressions.RegexOptions.IgnoreCase)) decl = "bit";
                var column = new Column { Name = name, DeclType = decl };
                if (_browse && (schema ??= reader.GetSchemaTable()).Rows[i]["BaseTableName"] is string table && table != "")
                {
                    var info = schema.Rows[i];
                    (column.BaseTable, column.BaseColumn, column.IsKey, column.IsIdentity) = (table, info["BaseColumnName"] as string ?? name, info["IsKey"] is true, info["IsAutoIncrement"] is true);
                }
                r.Columns.Add(column);
            }
            while (reader.Read())
            {
                var row = new object[reader.FieldCount];
                reader.GetValues(row);
                r.Rows.Add(row);
            }
        }
        else
        {
            while (reader.Read()) { }
            if (curCmd is 0xC3 or 0xC4 or 0xC5 && !_noCount) r.RowsAffected = reader.RecordsAffected;
        }
        results.Add(r);
    }

    SqliteCommand Command(string sql)
    {
        var cmd = _db.CreateCommand();
        cmd.CommandText = sql;
        foreach (var t in Tokenize(sql))
            if (t.Kind == K.Var && !t.Text.StartsWith("@@") && !cmd.Parameters.Contains(t.Text))
            {
                if (!_vars.TryGetValue(t.Text, out var v)) throw new SqlError(137, $"Must declare the scalar variable \"{t.Text}\".");
                cmd.Parameters.AddWithValue(t.Text, v ?? DBNull.Value);
            }
        return cmd;
    }

    object Scalar(List<Tok> expr)
    {
        var sel = new List<Tok> { new Tok(K.Word, "SELECT"), new Tok(K.WS, " ") };
        sel.AddRange(expr);
        using var cmd = Command(Rewrite(sel));
        var v = cmd.ExecuteScalar();
        return v is DBNull ? null : v;
    }

    // DECLARE @a int = 1, @b nvarchar(20)
    void Declare(List<Tok> rest)
    {
        foreach (var part in SplitTop(rest, ","))
        {
            var p = Trim(part);
            if (p.Count == 0 || p[0].Kind != K.Var) continue;
            if (Word(p, 1) == "TABLE") throw new SqlError(50000, "Table variables are not supported by the stand-in.");
            int eq = p.FindIndex(t => t.Text == "=");
            _vars[p[0].Text] = eq < 0 ? null : Scalar(p.Skip(eq + 1).ToList());
        }
    }

    static (string, List<Tok>) Assignment(List<Tok> p)
    {
        p = Trim(p);
        int eq = p.FindIndex(t => t.Text == "=");
        return (p[0].Text, p.Skip(eq + 1).ToList());
    }

    // SELECT @a = expr, @b = expr FROM ...: the variables take the last row's values
    void SelectAssign(List<Tok> st)
    {
        int from = IndexOfTopWord(st, "FROM", 1);
        var list = st.Skip(1).Take((from < 0 ? st.Count : from) - 1).ToList();
        var names = new List<string>();
        var sel = new List<Tok> { new Tok(K.Word, "SELECT"), new Tok(K.WS, " ") };
        foreach (var part in SplitTop(list, ","))
        {
            var (name, expr) = Assignment(part);
            names.Add(name);
            if (sel.Count > 2) sel.Add(new Tok(K.Punct, ","));
            sel.AddRange(expr);
        }
        if (from >= 0) { sel.Add(new Tok(K.WS, " ")); sel.AddRange(st.Skip(from)); }
        using var cmd = Command(Rewrite(sel));
        using var r = cmd.ExecuteReader();
        while (r.Read())
            for (int i = 0; i < names.Count; i++) _vars[names[i]] = r.IsDBNull(i) ? null : r.GetValue(i);
    }

    // IF cond statement [ELSE statement]; whether cond held
    bool If(List<Tok> rest, List<StatementResult> results)
    {
        int depth = 0, start = -1;
        for (int i = 0; i < rest.Count && start < 0; i++)
        {
            if (rest[i].Text == "(") depth++;
            else if (rest[i].Text == ")") depth--;
            else if (depth == 0 && rest[i].Kind == K.Word && StatementStarts.Contains(rest[i].Text) && i > 0) start = i;
        }
        if (start < 0) throw new SqlError(102, "Incorrect syntax near IF.");
        var cond = new List<Tok> { new Tok(K.Word, "CASE WHEN ") };
        cond.AddRange(rest.Take(start));
        cond.Add(new Tok(K.Word, " THEN 1 ELSE 0 END"));
        var body = rest.Skip(start).ToList();
        int els = IndexOfTopWord(body, "ELSE", 0);
        bool yes = Convert.ToInt64(Scalar(cond) ?? 0L) == 1;
        if (yes) RunStatements(Split(els < 0 ? body : body.Take(els).ToList()), results);
        else if (els >= 0) RunStatements(Split(body.Skip(els + 1).ToList()), results);
        return yes;
    }

    // ---------- DDL ----------
    static readonly HashSet<string> CharTypes = new(StringComparer.OrdinalIgnoreCase) { "char", "varchar", "nchar", "nvarchar", "text", "ntext", "sysname", "xml" };

    void CreateTable(List<Tok> st, List<StatementResult> results)
    {
        int open = st.FindIndex(t => t.Text == "(");
        int close = Matching(st, open);
        string table = Unquote(st.Take(open).Where(t => t.Kind is K.Word or K.Ident).Last().Text);
        var defs = SplitTop(st.Skip(open + 1).Take(close - open - 1).ToList(), ",").Select(Trim).Where(d => d.Count > 0).ToList();
        string identity = null; long seed = 1;
        var cols = new List<string>();
        foreach (var d in defs)
        {
            int id = d.FindIndex(t => t.Up == "IDENTITY");
            if (id >= 0 && !IsConstraint(d))
            {
                identity = Unquote(d[0].Text);
                if (NextSig(d, id + 1) < d.Count && d[NextSig(d, id + 1)].Text == "(")
                    seed = long.Parse(d[NextSig(d, NextSig(d, id + 1) + 1)].Text, Inv);
            }
        }
        foreach (var d in defs)
        {
            if (IsConstraint(d))
            {
                var keyCols = d.SkipWhile(t => t.Text != "(").Where(t => t.Kind is K.Word or K.Ident).Select(t => Unquote(t.Text)).Where(n => n.ToUpperInvariant() is not ("ASC" or "DESC")).ToList();
                bool pk = d.Any(t => t.Up == "PRIMARY");
                if (pk && identity != null && keyCols.Count == 1 && keyCols[0].Equals(identity, StringComparison.OrdinalIgnoreCase)) continue;
                var c = StripIndexOptions(d);
                if (pk && identity != null) c = c.Select(t => t.Up == "PRIMARY" ? new Tok(K.Word, "UNIQUE") : t.Up == "KEY" ? new Tok(K.WS, "") : t).ToList();
                cols.Add(Rewrite(c));
            }
            else cols.Add(ColumnDef(d, identity));
        }
        Exec($"CREATE TABLE \"{table}\" (\n  {string.Join(",\n  ", cols)}\n)", results, 0);
        if (identity != null && seed != 1)
            Run($"INSERT INTO sqlite_sequence (name, seq) VALUES ('{table.Replace("'", "''")}', {seed - 1})");
    }

    static bool IsConstraint(List<Tok> d) => d[0].Up is "CONSTRAINT" or "PRIMARY" or "UNIQUE" or "FOREIGN" or "CHECK" or "INDEX";

    // one column: name type [(n)] [options]; an IDENTITY column becomes SQLite's auto-increment key
    string ColumnDef(List<Tok> d, string identity, bool forAlter = false)
    {
        string name = Unquote(d[0].Text);
        int i = NextSig(d, 1);
        if (i < d.Count && d[i].Up == "AS") return $"\"{name}\" " + Rewrite(d.Skip(i).ToList()); // computed column
        string type = i < d.Count ? Unquote(d[i].Text) : "";
        i = NextSig(d, i + 1);
        if (i < d.Count && d[i].Text == "(")
        {
            int c = Matching(d, i);
            var args = string.Concat(d.Skip(i + 1).Take(c - i - 1).Select(t => t.Text)).Trim();
            if (!args.Equals("max", StringComparison.OrdinalIgnoreCase)) type += "(" + args + ")";
            i = c + 1;
        }
        var rest = new List<Tok>();
        for (; i < d.Count; i++)
        {
            string u = d[i].Up;
            if (u == "IDENTITY") { int n = NextSig(d, i + 1); if (n < d.Count && d[n].Text == "(") i = Matching(d, n); continue; }
            if (u == "COLLATE") { i = NextSig(d, i + 1); continue; }
            if (u is "CLUSTERED" or "NONCLUSTERED" or "ROWGUIDCOL" or "SPARSE") continue;
            if (u == "FOR" && Word(d, i + 1) == "REPLICATION") { rest.RemoveAt(rest.FindLastIndex(t => t.Up == "NOT")); i = NextSig(d, i + 1); continue; }
            if (name.Equals(identity, StringComparison.OrdinalIgnoreCase) && (u == "PRIMARY" || u == "KEY")) continue;
            rest.Add(d[i]);
        }
        string bare = type.Split('(')[0];
        string options = Rewrite(rest).Trim();
        if (forAlter)
        {
            bool hasDefault = options.Contains("DEFAULT", StringComparison.OrdinalIgnoreCase);
            if (hasDefault && options.Contains('(') && System.Text.RegularExpressions.Regex.IsMatch(options, @"DEFAULT\s*\(*\s*[A-Za-z_]+\s*\(", System.Text.RegularExpressions.RegexOptions.IgnoreCase))
                options = System.Text.RegularExpressions.Regex.Replace(options, @"(CONSTRAINT\s+\S+\s+)?DEFAULT\s*\(+[^)]*\)+", "", System.Text.RegularExpressions.RegexOptions.IgnoreCase);
            if (!options.Contains("DEFAULT", StringComparison.OrdinalIgnoreCase))
                options = System.Text.RegularExpressions.Regex.Replace(options, @"NOT\s+NULL", "", System.Text.RegularExpressions.RegexOptions.IgnoreCase);
        }
        if (name.Equals(identity, StringComparison.OrdinalIgnoreCase))
            return $"\"{name}\" INTEGER PRIMARY KEY AUTOINCREMENT {options}".TrimEnd();
        string collate = CharTypes.Contains(bare) ? " COLLATE NOCASE" : "";
        // money and decimal keep a whole amount as REAL (not INTEGER, which SQLite's NUMERIC affinity makes of it), so that
        // 9.00 / 2 is 4.5 as in T-SQL
        if (bare.ToLowerInvariant() is "money" or "smallmoney" or "decimal" or "numeric") type = bare + " real" + type[bare.Length..];
        return $"\"{name}\" {type}{collate} {options}".TrimEnd();
    }

    void AlterTable(List<Tok> st, List<StatementResult> results)
    {
        int t = NextSig(st, NextSig(st, 1) + 1);
        string table = Unquote(st[t].Text);
        int verb = NextSig(st, t + 1);
        string v = verb < st.Count ? st[verb].Up : "";
        if (v == "WITH") { verb = NextSig(st, verb + 1); v = "CHECK"; }
        if (v == "ADD")
        {
            foreach (var part in SplitTop(st.Skip(verb + 1).ToList(), ","))
            {
                var d = Trim(part);
                if (d.Count == 0 || IsConstraint(d) || d[0].Up == "DEFAULT") continue;
                if (d[0].Up == "COLUMN") d = Trim(d.Skip(1).ToList());
                Exec($"ALTER TABLE \"{table}\" ADD COLUMN {ColumnDef(d, null, true)}", results, 0);
            }
        }
        else if (v == "DROP" && Word(st, verb + 1) == "COLUMN")
            foreach (var part in SplitTop(st.Skip(NextSig(st, verb + 1) + 1).ToList(), ","))
                Exec($"ALTER TABLE \"{table}\" DROP COLUMN \"{Unquote(Trim(part)[0].Text)}\"", results, 0);
        // ALTER COLUMN, DROP CONSTRAINT, CHECK/NOCHECK CONSTRAINT: SQLite keeps no such types or constraints to change
    }

    // CREATE FUNCTION dbo.name (@a type, ...) RETURNS type AS BEGIN RETURN expression END: its parameters, type and expression;
    // of any other body, the body from BEGIN to END
    static (List<string> Params, List<Tok> Returns, List<Tok> Body) ParseFunction(List<Tok> st)
    {
        int open = st.FindIndex(t => t.Text == "("), close = Matching(st, open);
        var ps = SplitTop(st.GetRange(open + 1, close - open - 1), ",").Select(p => Sig(p, 0)).Where(p => p.Kind == K.Var).Select(p => p.Text).ToList();
        int returns = st.FindIndex(close, t => t.Up == "RETURNS"), asAt = returns < 0 ? -1 : st.FindIndex(returns, t => t.Up == "AS");
        int begin = asAt < 0 ? -1 : NextSig(st, asAt + 1), ret = NextSig(st, begin + 1), end = LastWord(st, "END");
        if (begin >= st.Count || st[begin].Up != "BEGIN" || ret >= st.Count || end < ret)
            throw new SqlError(50000, "CREATE FUNCTION: only a scalar function is supported by the stand-in.");
        return (ps, st.GetRange(returns + 1, asAt - returns - 1), st[ret].Up == "RETURN" ? Trim(st.GetRange(ret + 1, end - ret - 1)) : st.GetRange(begin, end - begin + 1));
    }

    static string FunctionName(List<Tok> st) => st.Take(st.FindIndex(t => t.Text == "(")).Last(t => t.Kind is K.Word or K.Ident).Value;

    // the function a view made by CREATE FUNCTION holds, or null
    (List<string> Params, List<Tok> Returns, List<Tok> Body)? UserFunction(string name)
    {
        using var q = _db.CreateCommand();
        q.CommandText = "SELECT sql FROM main.sqlite_master WHERE type = 'view' AND name = $name COLLATE NOCASE";
        q.Parameters.AddWithValue("$name", name);
        var sql = q.ExecuteScalar() as string;
        if (sql == null || !sql.EndsWith(" AS definition", StringComparison.Ordinal)) return null;
        return ParseFunction(Trim(Tokenize(Tokenize(sql).First(t => t.Kind == K.Str).Value)));
    }

    // a function of SQLite by the name of a user function with a body of statements: the body runs with the arguments as its
    // parameters and gives the value of its RETURN
    void Define(string name, (List<string> Params, List<Tok> Returns, List<Tok> Body) f) => _db.CreateFunction(name, (object[] args) =>
    {
        var outer = _vars;
        _vars = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
        for (int p = 0; p < f.Params.Count && p < args.Length; p++) _vars[f.Params[p]] = args[p] is DBNull ? null : args[p];
        try { RunStatement(f.Body, new List<StatementResult>()); return null; }
        catch (ReturnSignal r) { return r.Value; }
        finally { _vars = outer; }
    });

    // a call of a user function: CAST((expression with the arguments in place of the parameters) AS type)
    static List<Tok> Expand((List<string> Params, List<Tok> Returns, List<Tok> Body) f, List<Tok> args)
    {
        var a = Trim(args).Count == 0 ? new List<List<Tok>>() : SplitTop(args, ",");
        if (a.Count != f.Params.Count) throw new SqlError(313, "An insufficient number of arguments were supplied for the procedure or function.");
        var r = new List<Tok> { new Tok(K.Word, "CAST"), new Tok(K.Punct, "("), new Tok(K.Punct, "(") };
        foreach (var x in f.Body)
        {
            int p = x.Kind == K.Var ? f.Params.FindIndex(n => n.Equals(x.Text, StringComparison.OrdinalIgnoreCase)) : -1;
            if (p < 0) { r.Add(x); continue; }
            r.Add(new Tok(K.Punct, "(")); r.AddRange(a[p]); r.Add(new Tok(K.Punct, ")"));
        }
        r.AddRange(new[] { new Tok(K.Punct, ")"), new Tok(K.WS, " "), new Tok(K.Word, "AS"), new Tok(K.WS, " ") }); r.AddRange(f.Returns); r.Add(new Tok(K.Punct, ")"));
        return r;
    }

    // CLUSTERED, WITH (options), ON [PRIMARY] of indexes and keys
    static List<Tok> StripIndexOptions(List<Tok> st)
    {
        var r = new List<Tok>();
        for (int i = 0; i < st.Count; i++)
        {
            string u = st[i].Up;
            if (u is "CLUSTERED" or "NONCLUSTERED") continue;
            if (u == "INCLUDE" && NextSig(st, i + 1) < st.Count && st[NextSig(st, i + 1)].Text == "(") { i = Matching(st, NextSig(st, i + 1)); continue; }
            if (u == "WITH" && NextSig(st, i + 1) < st.Count && st[NextSig(st, i + 1)].Text == "(") { i = Matching(st, NextSig(st, i + 1)); continue; }
            if ((u == "ON" || u == "TEXTIMAGE_ON") && NextSig(st, i + 1) < st.Count && st[NextSig(st, i + 1)].Up is "[PRIMARY]" or "PRIMARY") { i = NextSig(st, i + 1); continue; }
            r.Add(st[i]);
        }
        return r;
    }
}

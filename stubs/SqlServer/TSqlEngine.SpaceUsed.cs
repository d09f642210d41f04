// NO SQL SERVER. sp_spaceused 'table' (its rows and sizes: the SQLite pages of the table and of its indexes, or the
// length of its values where SQLite has no dbstat, in KB as SQL Server writes them), sp_MSforeachtable
// @command1 = N'… ? …' (the command once for each table, ? naming it) and INSERT INTO t (…) EXEC … (the procedure's
// rows kept in t), as the data screen (FormSpaceInfo) calls them.
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn;

public sealed partial class TSqlEngine
{
    // true when the procedure is one of these two
    bool SpaceProcedure(List<Tok> st, string proc, List<StatementResult> results)
    {
        string arg = st.FirstOrDefault(x => x.Kind == K.Str)?.Value;
        if (proc == "SP_MSFOREACHTABLE")
        {
            var tables = new List<string>();
            using (var cmd = Command("SELECT name FROM main.sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite_%'"))
            using (var reader = cmd.ExecuteReader())
                while (reader.Read()) tables.Add(reader.GetString(0));
            foreach (var table in tables) RunStatements(Split(Tokenize(arg.Replace("?", "[" + table + "]"))), results);
            return true;
        }
        if (proc != "SP_SPACEUSED") return false;
        string name = Unquote(arg);
        long rows = Convert.ToInt64(Value($"SELECT COUNT(*) FROM \"{name}\""));
        long data = Pages($"name = '{name.Replace("'", "''")}'") ?? RowBytes(name), index = Pages($"name IN (SELECT name FROM main.sqlite_master WHERE type = 'index' AND tbl_name = '{name.Replace("'", "''")}')") ?? 0;
        results.Add(new StatementResult
        {
            CurCmd = 0xC1,
            Columns = new[] { "name", "rows", "reserved", "data", "index_size", "unused" }.Select(c => new Column { Name = c }).ToList(),
            Rows = new List<object[]> { new object[] { name, rows.ToString(Inv), $"{data + index} KB", $"{data} KB", $"{index} KB", "0 KB" } }
        });
        return true;
    }

    // KB of the pages that dbstat gives for the objects of the condition; null where SQLite is built without dbstat
    long? Pages(string where)
    {
        try { return (Convert.ToInt64(Value($"SELECT IFNULL(SUM(pgsize), 0) FROM dbstat WHERE {where}")) + 1023) / 1024; }
        catch (SqliteException) { return null; }
    }

    // KB of the table's stored values, without dbstat
    long RowBytes(string name)
    {
        var columns = new List<string>();
        using (var cmd = Command($"SELECT name FROM pragma_table_info('{name.Replace("'", "''")}')"))
        using (var reader = cmd.ExecuteReader())
            while (reader.Read()) columns.Add(reader.GetString(0));
        if (columns.Count == 0) return 0;
        string sum = string.Join(" + ", columns.Select(c => $"IFNULL(LENGTH(CAST(\"{c.Replace("\"", "\"\"")}\" AS BLOB)), 0)"));
        return (Convert.ToInt64(Value($"SELECT IFNULL(SUM({sum}), 0) FROM \"{name}\"")) + 1023) / 1024;
    }

    object Value(string sql) { using var cmd = Command(sql); return cmd.ExecuteScalar(); }

    // INSERT INTO t (…) EXEC …: false when the INSERT has no EXEC
    bool InsertExec(List<Tok> st, List<StatementResult> results)
    {
        int at = IndexOfTopWord(st, "EXEC", 1);
        if (at < 0) return false;
        var rows = new List<StatementResult>();
        RunStatement(st.Skip(at).ToList(), rows);
        string head = Rewrite(st.Take(at));
        int n = 0;
        foreach (var row in rows.Where(r => r.Rows != null).SelectMany(r => r.Rows))
        {
            for (int i = 0; i < row.Length; i++) _vars["@spaceused" + i] = row[i];
            Exec(head + " VALUES (" + string.Join(", ", row.Select((_, i) => "@spaceused" + i)) + ")", new List<StatementResult>(), 0xC3);
            n++;
        }
        results.Add(new StatementResult { CurCmd = 0xC3, RowsAffected = _noCount ? -1 : n });
        return true;
    }
}

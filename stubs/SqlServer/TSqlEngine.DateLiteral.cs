// NO SQL SERVER. A date written as text in the US form (M/d/yyyy [H:mm:ss]) after BETWEEN, AND or a comparison, as
// SQL Server (us_english, DATEFORMAT mdy) reads it against a datetime column: turned into the stored form
// (yyyy-MM-dd HH:mm:ss.fff) so that SQLite compares it as SQL Server would (FormAdvReport's date range).
using System.Globalization;

namespace SqlServerStandIn;

public sealed partial class TSqlEngine
{
    static readonly string[] UsDateForms = { "M/d/yyyy H:mm:ss", "M/d/yyyy h:mm:ss tt", "M/d/yyyy" };

    static Tok DateLiteral(List<Tok> t, int i)
    {
        int p = i - 1;
        while (p >= 0 && t[p].Kind == K.WS) p--;
        if (p < 0 || !(t[p].Up is "BETWEEN" or "AND" or "=" or "<" or ">")) return t[i];
        return DateTime.TryParseExact(t[i].Value.Trim(), UsDateForms, Inv, DateTimeStyles.None, out var d) ? new Tok(K.Str, "'" + DateString(d) + "'") : t[i];
    }
}

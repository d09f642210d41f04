// NO SQL SERVER. The TDS side of the stand-in: pre-login (no encryption), login, SQL batches, RPC (sp_executesql with
// parameters), transaction manager requests and attention; answers with result sets, row counts and errors as tokens.
using System.Text;

namespace SqlServerStandIn;

public sealed class TdsSession
{
    const int OutPacket = 4096;
    static readonly byte[] Collation = { 0x04, 0x08, 0xD0, 0x00, 0x00 }; // Chinese_PRC_CI_AS: varchar in code page 936
    static TdsSession() => Encoding.RegisterProvider(CodePagesEncodingProvider.Instance);

    // the code page of a collation's locale, for varchar and text values
    static Encoding Ansi(byte[] collation)
    {
        int lcid = collation[0] | collation[1] << 8 | (collation[2] & 0x0F) << 16;
        return Encoding.GetEncoding(lcid is 0x0804 or 0x1004 ? 936 : lcid is 0x0404 or 0x0C04 or 0x1404 ? 950 : 1252);
    }

    readonly Stream _net;
    readonly MemoryStream _out = new MemoryStream();
    TSqlEngine _engine;
    long _transactionId;

    public TdsSession(Stream net) { _net = net; }

    public void Run()
    {
        while (true)
        {
            var (type, status, data) = ReadMessage();
            if ((status & 0x08) != 0 && _engine != null) _engine.Reset(); // a pooled connection is handed out again
            switch (type)
            {
                case 0x12: PreLogin(); break;
                case 0x10: Login(data); break;
                case 0x01: Batch(data); break;
                case 0x03: Rpc(data); break;
                case 0x0E: TransactionRequest(data); break;
                case 0x06: Done(0xFD, 0x0020, 0, 0); Flush(); break;
                default: throw new IOException("unknown TDS packet type " + type);
            }
        }
    }

    // ---------- packets ----------
    (byte, byte, byte[]) ReadMessage()
    {
        var msg = new MemoryStream();
        var head = new byte[8];
        byte type = 0, status0 = 0;
        bool first = true;
        while (true)
        {
            ReadExact(head, 8);
            int len = head[2] << 8 | head[3];
            var body = new byte[len - 8];
            ReadExact(body, body.Length);
            msg.Write(body);
            if (first) { type = head[0]; status0 = head[1]; first = false; }
            if ((head[1] & 0x01) != 0) return (type, status0, msg.ToArray());
        }
    }

    void ReadExact(byte[] b, int n)
    {
        int got = 0;
        while (got < n)
        {
            int r = _net.Read(b, got, n - got);
            if (r <= 0) throw new EndOfStreamException();
            got += r;
        }
    }

    void Flush()
    {
        var all = _out.ToArray();
        _out.SetLength(0);
        int pos = 0; byte id = 1;
        do
        {
            int n = Math.Min(OutPacket - 8, all.Length - pos);
            bool last = pos + n >= all.Length;
            var p = new byte[n + 8];
            p[0] = 0x04; p[1] = (byte)(last ? 1 : 0); p[2] = (byte)((n + 8) >> 8); p[3] = (byte)(n + 8); p[6] = id++;
            Array.Copy(all, pos, p, 8, n);
            _net.Write(p, 0, p.Length);
            pos += n;
        } while (pos < all.Length);
        _net.Flush();
    }

    // ---------- writing ----------
    void B(int v) => _out.WriteByte((byte)v);
    void U16(int v) { B(v); B(v >> 8); }
    void I32(int v) { U16(v); U16(v >> 16); }
    void I64(long v) { I32((int)v); I32((int)(v >> 32)); }
    void Bytes(byte[] b) => _out.Write(b, 0, b.Length);
    void BVarChar(string s) { B(s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }
    void USVarChar(string s) { U16(s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }

    void Done(int token, int status, int curCmd, long count) { B(token); U16(status); U16(curCmd); I64(count); }

    void EnvChange(int type, byte[] newValue, byte[] oldValue)
    {
        B(0xE3); U16(1 + 1 + newValue.Length + 1 + oldValue.Length); B(type);
        B(newValue.Length); Bytes(newValue); B(oldValue.Length); Bytes(oldValue);
    }

    void EnvString(int type, string newValue, string oldValue)
    {
        var n = Encoding.Unicode.GetBytes(newValue); var o = Encoding.Unicode.GetBytes(oldValue);
        B(0xE3); U16(1 + 1 + n.Length + 1 + o.Length); B(type);
        B(newValue.Length); Bytes(n); B(oldValue.Length); Bytes(o);
    }

    void Error(int number, string message, int cls = 16)
    {
        var msg = Encoding.Unicode.GetBytes(message);
        var server = Encoding.Unicode.GetBytes("standin");
        B(0xAA); U16(4 + 1 + 1 + 2 + msg.Length + 1 + server.Length + 1 + 4);
        I32(number); B(1); B(cls); U16(message.Length); Bytes(msg); B(7); Bytes(server); B(0); I32(1);
    }

    // ---------- pre-login and login ----------
    void PreLogin()
    {
        // options: VERSION, ENCRYPTION (not supported), INSTOPT (ok), THREADID (empty), MARS (off)
        byte[] opts = { 0, 1, 2, 3, 4 };
        byte[][] vals = { new byte[] { 12, 0, 7, 208, 0, 0 }, new byte[] { 2 }, new byte[] { 0 }, new byte[0], new byte[] { 0 } };
        int offset = opts.Length * 5 + 1;
        for (int i = 0; i < opts.Length; i++)
        {
            B(opts[i]); B(offset >> 8); B(offset); B(vals[i].Length >> 8); B(vals[i].Length);
            offset += vals[i].Length;
        }
        B(0xFF);
        foreach (var v in vals) Bytes(v);
        Flush();
    }

    void Login(byte[] d)
    {
        string Field(int at) { int off = d[at] | d[at + 1] << 8, len = d[at + 2] | d[at + 3] << 8; return Encoding.Unicode.GetString(d, off, len * 2); }
        int packetSize = BitConverter.ToInt32(d, 8);
        string database = Field(68);
        if (database.Length == 0) database = Field(82); // AttachDbFilename: the file's name is the catalog
        if (database.Length == 0) database = "master";
        try { _engine = new TSqlEngine(database); }
        catch (Exception e) { Error(4060, $"Cannot open database \"{database}\" requested by the login. {e.Message}", 11); Done(0xFD, 0x02, 0, 0); Flush(); return; }
        EnvString(1, database, "master");
        EnvChange(7, Collation, new byte[0]);
        EnvString(2, "us_english", "");
        EnvString(4, packetSize.ToString(), "4096");
        // LOGINACK: interface SQL, TDS 7.4, program name and version
        var name = Encoding.Unicode.GetBytes("SQLite stand-in");
        B(0xAD); U16(1 + 4 + 1 + name.Length + 4);
        B(1); B(0x74); B(0x00); B(0x00); B(0x04);
        B(name.Length / 2); Bytes(name);
        B(12); B(0); B(7); B(208);
        Done(0xFD, 0, 0, 0);
        Flush();
    }

    // ---------- requests ----------
    static int SkipHeaders(byte[] d) => BitConverter.ToInt32(d, 0);

    void Batch(byte[] d)
    {
        int pos = SkipHeaders(d);
        string sql = Encoding.Unicode.GetString(d, pos, d.Length - pos);
        Execute(sql, new Dictionary<string, object>(), false);
        Flush();
    }

    void Rpc(byte[] d)
    {
        int pos = SkipHeaders(d);
        var reader = new ParamReader(d, pos);
        while (reader.Pos < d.Length)
        {
            string proc; int nameLen = reader.U16();
            if (nameLen == 0xFFFF) { int id = reader.U16(); proc = id == 10 ? "sp_executesql" : "#" + id; }
            else proc = reader.Chars(nameLen);
            reader.U16(); // option flags
            var ps = new List<(string, object)>();
            while (reader.Pos < d.Length && d[reader.Pos] != 0xFF && d[reader.Pos] != 0x80 && d[reader.Pos] != 0xFE)
            {
                string pname = reader.Chars(reader.Byte());
                reader.Byte(); // status
                ps.Add((pname, reader.TypedValue()));
            }
            if (proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) && ps.Count > 0)
            {
                var args = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
                foreach (var (n, v) in ps.Skip(2)) args[n] = v;
                if (Execute(ps[0].Item2 as string ?? "", args, true)) { B(0x79); I32(0); Done(0xFE, 0x00, 0xE0, 0); }
            }
            else { Error(2812, $"Could not find stored procedure '{proc}'."); Done(0xFE, 0x02, 0xE0, 0); }
            if (reader.Pos < d.Length) reader.Byte(); // batch separator: more RPCs follow in the same request
        }
        Flush();
    }

    void TransactionRequest(byte[] d)
    {
        int pos = SkipHeaders(d);
        int request = d[pos] | d[pos + 1] << 8;
        var old = BitConverter.GetBytes(_transactionId);
        switch (request)
        {
            case 5: // begin
                _engine.Begin();
                _transactionId = DateTime.UtcNow.Ticks;
                EnvChange(8, BitConverter.GetBytes(_transactionId), new byte[0]);
                break;
            case 7: // commit
                _engine.Commit();
                EnvChange(9, new byte[0], old); _transactionId = 0;
                break;
            case 8: // rollback
                _engine.Rollback();
                EnvChange(10, new byte[0], old); _transactionId = 0;
                break;
            case 9: break; // save point: nothing to do
            default: Error(8509, "Distributed transactions are not supported by the stand-in."); Done(0xFD, 2, 0, 0); Flush(); return;
        }
        Done(0xFD, 0, 0, 0);
        Flush();
    }

    // Runs a batch; writes its results. In an RPC the statements end with DONEINPROC and the caller adds DONEPROC.
    bool Execute(string sql, Dictionary<string, object> args, bool inProc)
    {
        int doneToken = inProc ? 0xFF : 0xFD;
        var results = _engine.Execute(sql, args, out var error);
        if (_engine.DatabaseChanged) { _engine.DatabaseChanged = false; EnvString(1, _engine.Database, "master"); }
        for (int i = 0; i < results.Count; i++)
        {
            var r = results[i];
            bool last = i == results.Count - 1 && error == null && !inProc;
            if (r.Columns != null)
            {
                WriteResultSet(r);
                Done(doneToken, (last ? 0 : 1) | 0x10, 0xC1, r.Rows.Count);
            }
            else Done(doneToken, (last ? 0 : 1) | (r.RowsAffected >= 0 ? 0x10 : 0), r.CurCmd, Math.Max(0, r.RowsAffected));
        }
        if (error != null)
        {
            Error(error.Number, error.Message);
            Done(inProc ? 0xFE : 0xFD, 0x02, 0, 0);
            return false;
        }
        if (results.Count == 0 && !inProc) Done(0xFD, 0, 0, 0);
        return true;
    }

    // ---------- result sets ----------
    enum Kind { TinyInt, SmallInt, Int, BigInt, Bit, Float, Real, Decimal, Money, DateTime, Guid, Text, Binary }

    void WriteResultSet(StatementResult r)
    {
        int n = r.Columns.Count;
        var kinds = new Kind[n]; var scales = new int[n];
        for (int c = 0; c < n; c++) (kinds[c], scales[c]) = KindOf(r.Columns[c].DeclType, r.Rows, c, r.DecimalScale);
        B(0x81); U16(n);
        for (int c = 0; c < n; c++)
        {
            I32(0); U16(r.Columns[c].IsIdentity ? 0x19 : 0x09); // user type; flags: nullable, updatable (identity)
            switch (kinds[c])
            {
                case Kind.TinyInt: B(0x26); B(1); break;
                case Kind.SmallInt: B(0x26); B(2); break;
                case Kind.Int: B(0x26); B(4); break;
                case Kind.BigInt: B(0x26); B(8); break;
                case Kind.Bit: B(0x68); B(1); break;
                case Kind.Float: B(0x6D); B(8); break;
                case Kind.Real: B(0x6D); B(4); break; // real is a 4-byte float, read as Single
                case Kind.Decimal: B(0x6A); B(17); B(38); B(scales[c]); break;
                case Kind.Money: B(0x6E); B(8); break;
                case Kind.DateTime: B(0x6F); B(8); break;
                case Kind.Guid: B(0x24); B(16); break;
                case Kind.Text: B(0xE7); U16(0xFFFF); Bytes(Collation); break;
                case Kind.Binary: B(0xA5); U16(0xFFFF); break;
            }
            BVarChar(r.Columns[c].Name);
        }
        if (r.Columns.Any(x => x.BaseTable != null)) WriteBrowseInfo(r.Columns);
        foreach (var row in r.Rows)
        {
            B(0xD1);
            for (int c = 0; c < n; c++) WriteValue(kinds[c], scales[c], row[c]);
        }
    }

    // browse mode: the base tables (TABNAME) and each column's table, key and base name (COLINFO), which a command
    // builder's key-info query reads to write its UPDATE, INSERT and DELETE
    void WriteBrowseInfo(List<Column> columns)
    {
        var tables = columns.Where(x => x.BaseTable != null).Select(x => x.BaseTable).Distinct().ToList();
        B(0xA4); U16(tables.Sum(t => 3 + 2 * t.Length));
        foreach (var t in tables) { B(1); U16(t.Length); Bytes(Encoding.Unicode.GetBytes(t)); }
        B(0xA5); U16(columns.Sum(x => 3 + (x.BaseTable != null && x.BaseColumn != x.Name ? 1 + 2 * x.BaseColumn.Length : 0)));
        for (int c = 0; c < columns.Count; c++)
        {
            var x = columns[c];
            bool renamed = x.BaseTable != null && x.BaseColumn != x.Name;
            B(c + 1); B(tables.IndexOf(x.BaseTable) + 1);
            B(x.BaseTable == null ? 0x04 : (x.IsKey ? 0x08 : 0) | (renamed ? 0x20 : 0)); // expression; key, other name
            if (renamed) BVarChar(x.BaseColumn);
        }
    }

    static readonly System.Text.RegularExpressions.Regex DateText = new(@"^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d\.\d{3}$"); // as dates are stored

    static (Kind, int) KindOf(string decl, List<object[]> rows, int c, int decimalScale)
    {
        string t = (decl ?? "").ToLowerInvariant();
        int p = t.IndexOf('('); if (p >= 0) t = t[..p];
        switch (t.Trim().Split(' ')[0]) // money real: money
        {
            case "tinyint": return (Kind.TinyInt, 0);
            case "smallint": return (Kind.SmallInt, 0);
            case "int": case "integer": return (Kind.Int, 0);
            case "bigint": return (Kind.BigInt, 0);
            case "bit": return (Kind.Bit, 0);
            case "float": case "double": return (Kind.Float, 0);
            case "real": return (Kind.Real, 0);
            case "decimal": case "numeric": return (Kind.Decimal, ScaleOf(rows, c));
            case "money": case "smallmoney": return (Kind.Money, 0);
            case "datetime": case "smalldatetime": case "datetime2": case "date": return (Kind.DateTime, 0);
            case "uniqueidentifier": return (Kind.Guid, 0);
            case "image": case "varbinary": case "binary": case "blob": case "timestamp": case "rowversion": return (Kind.Binary, 0);
            case "": break;
            default: return (Kind.Text, 0);
        }
        // an expression: its type follows its values
        bool any = false, allInt = true, allDate = true, isReal = false, isText = false, isBlob = false; bool big = false;
        foreach (var row in rows)
        {
            var v = row[c];
            if (v is DBNull || v == null) continue;
            any = true;
            if (v is long l) { allDate = false; if (l > int.MaxValue || l < int.MinValue) big = true; }
            else if (v is double) { allDate = false; allInt = false; isReal = true; }
            else if (v is string s) { allInt = false; isText = true; if (!DateText.IsMatch(s)) allDate = false; }
            else if (v is byte[]) { allInt = false; allDate = false; isBlob = true; }
        }
        if (!any) return (Kind.Text, 0);
        if (isBlob) return (Kind.Binary, 0);
        if (isText) return (allDate ? Kind.DateTime : Kind.Text, 0);
        if (isReal) return (Kind.Decimal, Math.Max(ScaleOf(rows, c), decimalScale)); // CAST(x AS decimal(18,2)) of 4.5 is 4.50
        return (big ? Kind.BigInt : Kind.Int, 0);
    }

    static int ScaleOf(List<object[]> rows, int c)
    {
        int scale = 0;
        foreach (var row in rows)
            if (ToDecimal(row[c]) is decimal d) scale = Math.Min(10, Math.Max(scale, (decimal.GetBits(d)[3] >> 16) & 0xFF));
        return scale;
    }

    static decimal? ToDecimal(object v)
    {
        try { return v is DBNull || v == null ? null : v is double dbl ? (decimal)dbl : Convert.ToDecimal(v, System.Globalization.CultureInfo.InvariantCulture); }
        catch { return null; }
    }

    void WriteValue(Kind k, int scale, object v)
    {
        var inv = System.Globalization.CultureInfo.InvariantCulture;
        bool isNull = v is DBNull || v == null;
        try
        {
            switch (k)
            {
                case Kind.TinyInt: if (isNull) B(0); else { B(1); B(Convert.ToByte(v, inv)); } return;
                case Kind.SmallInt: if (isNull) B(0); else { var x = Convert.ToInt16(v, inv); B(2); U16(x); } return;
                case Kind.Int: if (isNull) B(0); else { var x = Convert.ToInt32(v, inv); B(4); I32(x); } return;
                case Kind.BigInt: if (isNull) B(0); else { var x = Convert.ToInt64(v, inv); B(8); I64(x); } return;
                case Kind.Bit:
                    if (isNull) B(0);
                    else { bool x = v is string s ? s.Equals("true", StringComparison.OrdinalIgnoreCase) || s == "1" : Convert.ToDouble(v, inv) != 0; B(1); B(x ? 1 : 0); }
                    return;
                case Kind.Float: if (isNull) B(0); else { var x = Convert.ToDouble(v, inv); B(8); I64(BitConverter.DoubleToInt64Bits(x)); } return;
                case Kind.Real: if (isNull) B(0); else { var x = Convert.ToSingle(v, inv); B(4); I32(BitConverter.SingleToInt32Bits(x)); } return;
                case Kind.Money:
                    if (ToDecimal(v) is decimal m) { long x = (long)Math.Round(m * 10000m); B(8); I32((int)(x >> 32)); I32((int)x); } else B(0);
                    return;
                case Kind.Decimal:
                    if (ToDecimal(v) is decimal dec)
                    {
                        dec = Math.Round(dec, scale);
                        var unscaled = new System.Numerics.BigInteger(Math.Abs(dec) * (decimal)Math.Pow(10, scale));
                        B(17); B(dec < 0 ? 0 : 1);
                        var mag = unscaled.ToByteArray(isUnsigned: true);
                        for (int i = 0; i < 16; i++) B(i < mag.Length ? mag[i] : 0);
                    }
                    else B(0);
                    return;
                case Kind.DateTime:
                    if (!isNull && ToDate(v) is DateTime dt)
                    {
                        int days = (dt.Date - new DateTime(1900, 1, 1)).Days;
                        int ticks = (int)Math.Round(dt.TimeOfDay.TotalMilliseconds * 0.3);
                        B(8); I32(days); I32(ticks);
                    }
                    else B(0);
                    return;
                case Kind.Guid:
                    if (!isNull && Guid.TryParse(v.ToString(), out var g)) { B(16); Bytes(g.ToByteArray()); } else B(0);
                    return;
                case Kind.Text:
                    if (isNull) { I64(-1); return; }
                    var sb = Encoding.Unicode.GetBytes(v is double dbl ? dbl.ToString(inv) : v is byte[] raw ? Encoding.UTF8.GetString(raw) : Convert.ToString(v, inv));
                    I64(sb.Length); if (sb.Length > 0) { I32(sb.Length); Bytes(sb); } I32(0);
                    return;
                case Kind.Binary:
                    if (isNull) { I64(-1); return; }
                    var bb = v as byte[] ?? Encoding.UTF8.GetBytes(Convert.ToString(v, inv));
                    I64(bb.Length); if (bb.Length > 0) { I32(bb.Length); Bytes(bb); } I32(0);
                    return;
            }
        }
        catch (Exception e) when (e is FormatException || e is InvalidCastException || e is OverflowException)
        {
            WriteValue(k, scale, DBNull.Value);
        }
    }

    public static DateTime? ToDate(object v)
    {
        if (v is string s && DateTime.TryParse(s, System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, out var d)) return d;
        if (v is double j) return DateTime.FromOADate(j - 2415018.5);  // a julian day number
        return null;
    }

    // ---------- RPC parameter values ----------
    sealed class ParamReader
    {
        readonly byte[] _d; public int Pos;
        public ParamReader(byte[] d, int pos) { _d = d; Pos = pos; }
        public int Byte() => _d[Pos++];
        public int U16() { int v = _d[Pos] | _d[Pos + 1] << 8; Pos += 2; return v; }
        public int I32() { int v = BitConverter.ToInt32(_d, Pos); Pos += 4; return v; }
        public byte[] Take(int n) { var b = _d.AsSpan(Pos, n).ToArray(); Pos += n; return b; }
        public string Chars(int n) => Encoding.Unicode.GetString(Take(n * 2));

        byte[] Plp()
        {
            ulong total = BitConverter.ToUInt64(_d, Pos); Pos += 8;
            if (total == ulong.MaxValue) return null;
            var ms = new MemoryStream();
            for (int chunk = I32(); chunk != 0; chunk = I32()) ms.Write(Take(chunk));
            return ms.ToArray();
        }

        public object TypedValue()
        {
            int type = Byte();
            switch (type)
            {
                case 0x26: { Byte(); int n = Byte(); if (n == 0) return DBNull.Value; var b = Take(n);
                        return n switch { 1 => (long)b[0], 2 => (long)BitConverter.ToInt16(b), 4 => (long)BitConverter.ToInt32(b), _ => BitConverter.ToInt64(b) }; }
                case 0x68: { Byte(); int n = Byte(); return n == 0 ? DBNull.Value : (long)Take(1)[0]; }
                // A real (4 bytes) is read back at its own 7 digits, as SQL Server compares it with the real it stored.
                case 0x6D: { Byte(); int n = Byte(); if (n == 0) return DBNull.Value; var b = Take(n); return n == 4 ? (double)(decimal)BitConverter.ToSingle(b) : BitConverter.ToDouble(b); }
                case 0x6E: { Byte(); int n = Byte(); if (n == 0) return DBNull.Value; var b = Take(n);
                        long raw = n == 4 ? BitConverter.ToInt32(b) : (long)BitConverter.ToInt32(b, 0) << 32 | BitConverter.ToUInt32(b, 4); return (double)(raw / 10000m); }
                case 0x6A: case 0x6C:
                    {
                        Byte(); Byte(); int scale = Byte(); int n = Byte(); if (n == 0) return DBNull.Value;
                        var b = Take(n); var mag = new System.Numerics.BigInteger(b.AsSpan(1), isUnsigned: true);
                        var val = (decimal)mag / (decimal)Math.Pow(10, scale);
                        return (double)(b[0] == 0 ? -val : val);
                    }
                case 0x6F:
                    {
                        Byte(); int n = Byte(); if (n == 0) return DBNull.Value; var b = Take(n);
                        DateTime dt = n == 4 ? new DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                                             : new DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToInt32(b, 4) / 0.3));
                        return TSqlEngine.DateString(dt);
                    }
                case 0x28: case 0x29: case 0x2A: case 0x2B:
                    {
                        int scale = type == 0x28 ? 0 : Byte(); int n = Byte(); if (n == 0) return DBNull.Value; var b = Take(n);
                        int timeLen = type == 0x28 ? 0 : scale <= 2 ? 3 : scale <= 4 ? 4 : 5;
                        long t = 0; for (int i = timeLen - 1; i >= 0; i--) t = t << 8 | b[i];
                        var time = TimeSpan.FromTicks(t * (long)Math.Pow(10, 7 - scale));
                        if (type == 0x29) return time.ToString();
                        int days = b[timeLen] | b[timeLen + 1] << 8 | b[timeLen + 2] << 16;
                        return TSqlEngine.DateString(new DateTime(1, 1, 1).AddDays(days).Add(time));
                    }
                case 0x24: { Byte(); int n = Byte(); return n == 0 ? DBNull.Value : new Guid(Take(16)).ToString().ToUpperInvariant(); }
                case 0xE7: case 0xEF: case 0xA7: case 0xAF:
                    {
                        int max = U16(); var collation = Take(5);
                        bool unicode = type == 0xE7 || type == 0xEF;
                        byte[] b;
                        if (max == 0xFFFF) b = Plp();
                        else { int n = U16(); b = n == 0xFFFF ? null : Take(n); }
                        return b == null ? DBNull.Value : unicode ? Encoding.Unicode.GetString(b) : Ansi(collation).GetString(b);
                    }
                case 0xA5: case 0xAD:
                    {
                        int max = U16(); byte[] b;
                        if (max == 0xFFFF) b = Plp();
                        else { int n = U16(); b = n == 0xFFFF ? null : Take(n); }
                        return b == null ? DBNull.Value : b;
                    }
                case 0x63: case 0x23: case 0x22:
                    {
                        I32(); var collation = type != 0x22 ? Take(5) : null;
                        int n = I32(); if (n == -1) return DBNull.Value; var b = Take(n);
                        return type == 0x22 ? b : type == 0x63 ? Encoding.Unicode.GetString(b) : Ansi(collation).GetString(b);
                    }
                case 0xF1:
                    {
                        if (Byte() != 0) { Take(Byte() * 2); Take(Byte() * 2); Take(U16() * 2); }
                        var b = Plp(); return b == null ? DBNull.Value : Encoding.Unicode.GetString(b);
                    }
                default: throw new IOException($"parameter type 0x{type:X2} is not supported by the stand-in");
            }
        }
    }
}

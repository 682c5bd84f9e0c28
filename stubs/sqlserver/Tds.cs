// TDS 7.4 for the SQL Server stand-in: the server's tokens (login, result sets, row counts, errors,
// transactions), the SQL Server type chosen for each result column, and the values of RPC parameters.
using System.Numerics;
using System.Text;

namespace SqlServerStandIn;

enum ST { Int, BigInt, SmallInt, TinyInt, Bit, Float, Decimal, Money, DateTime, NVarChar, NVarCharMax, VarBinary }

/// <summary>Builds one response message of tokens; as IResults it answers an engine's statements.</summary>
sealed class TdsWriter : IResults
{
    public const ushort DoneMore = 0x1, DoneError = 0x2, DoneCount = 0x10, DoneAttn = 0x20;
    static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 };   // Latin1_General, case-insensitive
    readonly MemoryStream ms = new();
    readonly bool rpc;

    public TdsWriter(bool rpc = false) { this.rpc = rpc; }
    public byte[] ToArray() => ms.ToArray();

    void B(int v) => ms.WriteByte((byte)v);
    void U16(int v) { B(v); B(v >> 8); }
    void I32(int v) { U16(v); U16(v >> 16); }
    void I64(long v) { I32((int)v); I32((int)(v >> 32)); }
    void Raw(byte[] b) => ms.Write(b, 0, b.Length);
    void Utf16(string s) => Raw(Encoding.Unicode.GetBytes(s));
    void BVarChar(string s) { B(s.Length); Utf16(s); }
    void UsVarChar(string s) { U16(s.Length); Utf16(s); }

    public void EnvChange(byte type, string newValue, string oldValue)
    {
        B(0xE3); U16(3 + 2 * (newValue.Length + oldValue.Length)); B(type); BVarChar(newValue); BVarChar(oldValue);
    }

    void EnvChange(byte type, byte[] newValue, byte[] oldValue)
    {
        B(0xE3); U16(3 + newValue.Length + oldValue.Length); B(type);
        B(newValue.Length); Raw(newValue); B(oldValue.Length); Raw(oldValue);
    }

    public void LoginAck(string database, int packetSize)
    {
        EnvChange(1, database, "master");
        EnvChange(7, Collation, Array.Empty<byte>());
        EnvChange(2, "us_english", "");
        EnvChange(4, packetSize.ToString(), "4096");
        const string prog = "SQL Server stand-in";
        B(0xAD); U16(1 + 4 + 1 + 2 * prog.Length + 4); B(1);
        B(0x74); B(0x00); B(0x00); B(0x04);   // TDS 7.4, high byte first
        BVarChar(prog);
        B(15); B(0); B(0x07); B(0xD0);
    }

    public void Error(int number, string message, byte severity = 16)
    {
        const string server = "127.0.0.1";
        B(0xAA); U16(4 + 1 + 1 + 2 + 2 * message.Length + 1 + 2 * server.Length + 1 + 4);
        I32(number); B(1); B(severity); UsVarChar(message); BVarChar(server); BVarChar(""); I32(1);
    }

    public void Done(ushort status, ushort curCmd, long count, byte token = 0xFD)
    {
        B(token); U16(status); U16(curCmd); I64(count);
    }

    /// <summary>The end of an RPC: return status 0 and DONEPROC.</summary>
    public void DoneProc(ushort status) { B(0x79); I32(0); Done(status, 0xE0, 0, 0xFE); }

    void StatementDone(ushort curCmd, long count) =>
        Done((ushort)(DoneMore | (count >= 0 ? DoneCount : 0)), curCmd, Math.Max(count, 0), rpc ? (byte)0xFF : (byte)0xFD);

    public void Done(byte curCmd, long count) => StatementDone(curCmd, count);

    public void Transaction(bool begun, long descriptor)
    {
        var d = BitConverter.GetBytes(descriptor);
        if (begun) EnvChange(8, d, Array.Empty<byte>());
        else EnvChange(9, Array.Empty<byte>(), d);
    }

    public void Rows(ResultSet rs)
    {
        var types = Columns.Decide(rs);
        B(0x81); U16(types.Length);
        for (int i = 0; i < types.Length; i++)
        {
            I32(0); U16(0x0009);   // user type; nullable, updatable unknown
            var (t, scale) = types[i];
            switch (t)
            {
                case ST.Int: B(0x26); B(4); break;
                case ST.BigInt: B(0x26); B(8); break;
                case ST.SmallInt: B(0x26); B(2); break;
                case ST.TinyInt: B(0x26); B(1); break;
                case ST.Bit: B(0x68); B(1); break;
                case ST.Float: B(0x6D); B(8); break;
                // Decimal columns always announce length 17 and precision 38, with only the
                // declared or zero scale, whereas SQL Server reports each column's own precision
                // and the length that matches it.
                case ST.Decimal: B(0x6A); B(17); B(38); B(scale); break;
                case ST.Money: B(0x6E); B(8); break;
                case ST.DateTime: B(0x6F); B(8); break;
                // Text columns are announced as nvarchar of 8000 bytes whatever length was
                // declared, whereas SQL Server sends the column's declared maximum length.
                case ST.NVarChar: B(0xE7); U16(8000); Raw(Collation); break;
                case ST.NVarCharMax: B(0xE7); U16(0xFFFF); Raw(Collation); break;
                case ST.VarBinary: B(0xA5); U16(0xFFFF); break;
            }
            BVarChar(rs.Columns[i].Name);
        }
        foreach (var row in rs.Rows)
        {
            B(0xD1);
            for (int i = 0; i < types.Length; i++) Value(types[i].Type, types[i].Scale, row[i]);
        }
        StatementDone(Engine.CmdSelect, rs.Rows.Count);
    }

    void Value(ST t, byte scale, object v)
    {
        bool isNull = v == null;
        switch (t)
        {
            case ST.Int: if (isNull) B(0); else { B(4); I32((int)(long)v); } break;
            case ST.BigInt: if (isNull) B(0); else { B(8); I64((long)v); } break;
            case ST.SmallInt: if (isNull) B(0); else { B(2); U16((int)(long)v); } break;
            case ST.TinyInt: if (isNull) B(0); else { B(1); B((int)(long)v); } break;
            case ST.Bit: if (isNull) B(0); else { B(1); B((bool)v ? 1 : 0); } break;
            case ST.Float: if (isNull) B(0); else { B(8); I64(BitConverter.DoubleToInt64Bits((double)v)); } break;
            case ST.Money:
                if (isNull) B(0);
                else { long m = (long)decimal.Round((decimal)v * 10000m); B(8); I32((int)(m >> 32)); I32((int)m); }
                break;
            case ST.Decimal:
                if (isNull) { B(0); break; }
                var d = (decimal)v;
                var unscaled = new BigInteger(decimal.Round(Math.Abs(d) * Pow10(scale)));
                var bytes = new byte[16];
                unscaled.TryWriteBytes(bytes, out _, isUnsigned: true);
                B(17); B(d < 0 ? 0 : 1); Raw(bytes);
                break;
            case ST.DateTime:
                if (isNull) { B(0); break; }
                var dt = (DateTime)v;
                B(8); I32((dt.Date - Dates.Base).Days); I32((int)Math.Round(dt.TimeOfDay.TotalMilliseconds * 0.3));
                break;
            case ST.NVarChar:
                if (isNull) U16(0xFFFF); else { var s = (string)v; U16(2 * s.Length); Utf16(s); }
                break;
            case ST.NVarCharMax: Plp(isNull ? null : Encoding.Unicode.GetBytes((string)v)); break;
            case ST.VarBinary: Plp((byte[])v); break;
        }
    }

    static decimal Pow10(int n) { decimal p = 1; while (n-- > 0) p *= 10; return p; }

    void Plp(byte[] b)
    {
        if (b == null) { I64(-1); return; }
        I64(b.Length);
        if (b.Length > 0) { I32(b.Length); Raw(b); }
        I32(0);
    }
}

/// <summary>The SQL Server type of each result column: from its declared type where its values fit, else from its values.</summary>
static class Columns
{
    public static (ST Type, byte Scale)[] Decide(ResultSet rs)
    {
        var r = new (ST, byte)[rs.Columns.Count];
        for (int c = 0; c < r.Length; c++)
        {
            var fromDecl = FromDecl(rs.Columns[c].Decl);
            if (fromDecl is (ST, byte) d && TryAll(rs, c, d.Item1)) { r[c] = d; continue; }
            var t = Infer(rs, c);
            TryAll(rs, c, t);
            r[c] = (t, 0);
        }
        for (int c = 0; c < r.Length; c++)
            if (r[c].Item1 == ST.NVarChar && rs.Rows.Any(row => row[c] is string s && s.Length > 4000)) r[c] = (ST.NVarCharMax, 0);
        return r;
    }

    static (ST, byte)? FromDecl(string decl)
    {
        if (decl == null) return null;
        string d = decl.ToLowerInvariant();
        var scale = System.Text.RegularExpressions.Regex.Match(d, @",\s*(\d+)\s*\)");
        if (d.Contains("bigint")) return (ST.BigInt, 0);
        if (d.Contains("smallint")) return (ST.SmallInt, 0);
        if (d.Contains("tinyint")) return (ST.TinyInt, 0);
        if (d.Contains("int")) return (ST.Int, 0);
        if (d.StartsWith("bit")) return (ST.Bit, 0);
        if (d.Contains("float") || d.Contains("real") || d.Contains("double")) return (ST.Float, 0);
        if (d.Contains("decimal") || d.Contains("numeric")) return (ST.Decimal, scale.Success ? byte.Parse(scale.Groups[1].Value) : (byte)0);
        if (d.Contains("money")) return (ST.Money, 0);
        if (d.Contains("date")) return (ST.DateTime, 0);
        if (d.Contains("char") || d.Contains("text") || d.Contains("clob") || d.Contains("uniqueidentifier") || d.Contains("sysname")) return (ST.NVarChar, 0);
        if (d.Contains("binary") || d.Contains("image") || d.Contains("blob")) return (ST.VarBinary, 0);
        return null;
    }

    static ST Infer(ResultSet rs, int c)
    {
        var vals = rs.Rows.Select(r => r[c]).Where(v => v != null).ToList();
        if (vals.Count == 0) return ST.NVarChar;
        if (vals.All(v => v is long)) return vals.All(v => (long)v is >= int.MinValue and <= int.MaxValue) ? ST.Int : ST.BigInt;
        if (vals.All(v => v is long or double)) return ST.Float;
        if (vals.All(v => v is byte[])) return ST.VarBinary;
        if (vals.All(v => v is string s && Dates.IsStored(s))) return ST.DateTime;
        return ST.NVarChar;
    }

    /// <summary>Converts column c of every row to the .NET value type t writes; false (and nothing changed) when one does not fit.</summary>
    static bool TryAll(ResultSet rs, int c, ST t)
    {
        var converted = new object[rs.Rows.Count];
        for (int i = 0; i < converted.Length; i++)
        {
            var v = rs.Rows[i][c];
            if (v == null) continue;
            try { converted[i] = Convert(v, t); }
            catch (Exception e) when (e is FormatException or OverflowException or InvalidCastException or SqlError) { return false; }
        }
        for (int i = 0; i < converted.Length; i++) rs.Rows[i][c] = converted[i];
        return true;
    }

    static readonly System.Globalization.CultureInfo Inv = System.Globalization.CultureInfo.InvariantCulture;

    static object Convert(object v, ST t)
    {
        if (v is string blank && blank.Trim() == "" && t is not (ST.NVarChar or ST.NVarCharMax))
            return t is ST.Int or ST.BigInt or ST.SmallInt or ST.TinyInt or ST.Bit ? Convert(0L, t) : t == ST.DateTime ? Dates.Base : null;
        switch (t)
        {
            case ST.Int: case ST.BigInt: case ST.SmallInt: case ST.TinyInt:
                long l = v switch { long x => x, double x when x == Math.Floor(x) => checked((long)x), string s => long.Parse(s.Trim(), Inv), _ => throw new InvalidCastException() };
                long min = t switch { ST.Int => int.MinValue, ST.SmallInt => short.MinValue, ST.TinyInt => 0, _ => long.MinValue };
                long max = t switch { ST.Int => int.MaxValue, ST.SmallInt => short.MaxValue, ST.TinyInt => 255, _ => long.MaxValue };
                if (l < min || l > max) throw new OverflowException();
                return l;
            case ST.Bit:
                return v switch
                {
                    long x => x != 0, double x => x != 0,
                    string s when bool.TryParse(s.Trim(), out var b) => b,
                    string s => double.Parse(s.Trim(), Inv) != 0,
                    _ => throw new InvalidCastException()
                };
            case ST.Float:
                return v switch { long x => (double)x, double x => x, string s => double.Parse(s.Trim(), Inv), _ => throw new InvalidCastException() };
            case ST.Decimal: case ST.Money:
                return v switch { long x => (decimal)x, double x => (decimal)x, string s => decimal.Parse(s.Trim(), System.Globalization.NumberStyles.Float, Inv), _ => throw new InvalidCastException() };
            case ST.DateTime:
                // Strings and numbers become datetimes under a fixed month-day-year order, whereas
                // SQL Server reads ambiguous date strings by the session's SET DATEFORMAT and
                // language.
                return v switch { string s => Dates.Parse(s, "mdy"), long or double => Dates.From(v, "mdy", null), _ => throw new InvalidCastException() };
            case ST.VarBinary:
                return v as byte[] ?? throw new InvalidCastException();
            default:
                return v switch { double x => Functions.FormatNumber(x), byte[] b => Encoding.Latin1.GetString(b), _ => System.Convert.ToString(v, Inv) };
        }
    }
}

/// <summary>Reads a client message: LOGIN7 fields and RPC parameter values.</summary>
sealed class TdsReader
{
    readonly byte[] b;
    public int Pos;

    public TdsReader(byte[] bytes, int pos = 0) { b = bytes; Pos = pos; }
    public bool More => Pos < b.Length;
    public byte Peek => b[Pos];

    public byte U8() => b[Pos++];
    public int U16() { int v = b[Pos] | b[Pos + 1] << 8; Pos += 2; return v; }
    public int I32() { int v = BitConverter.ToInt32(b, Pos); Pos += 4; return v; }
    public long I64() { long v = BitConverter.ToInt64(b, Pos); Pos += 8; return v; }
    public byte[] Bytes(int n) { var r = b.AsSpan(Pos, n).ToArray(); Pos += n; return r; }
    public string Utf16(int chars) => Encoding.Unicode.GetString(Bytes(2 * chars));
    public string BVarChar() => Utf16(U8());

    /// <summary>Skips ALL_HEADERS at the start of a batch, RPC or transaction request.</summary>
    public void SkipHeaders() { int total = BitConverter.ToInt32(b, Pos); Pos += total; }

    /// <summary>TYPE_INFO and value of a parameter, as long, double, string (text and datetimes) or byte[].</summary>
    public object Value()
    {
        byte type = U8();
        switch (type)
        {
            case 0x1F: return null;
            case 0x30: return (long)U8();
            case 0x32: return U8() != 0 ? 1L : 0L;
            case 0x34: return (long)(short)U16();
            case 0x38: return (long)I32();
            case 0x7F: return I64();
            case 0x3B: return (double)BitConverter.ToSingle(Bytes(4));
            case 0x3E: return BitConverter.ToDouble(Bytes(8));
            case 0x3C: return Money(8);
            case 0x7A: return Money(4);
            case 0x3D: return DateTime(8);
            case 0x3A: return DateTime(4);
            case 0x26: case 0x68: case 0x6D: case 0x6E: case 0x6F:
            {
                U8();
                int len = U8();
                if (len == 0) return null;
                if (type == 0x26) return len switch { 1 => (long)U8(), 2 => (long)(short)U16(), 4 => (long)I32(), _ => I64() };
                if (type == 0x68) return U8() != 0 ? 1L : 0L;
                if (type == 0x6D) return len == 4 ? (double)BitConverter.ToSingle(Bytes(4)) : BitConverter.ToDouble(Bytes(8));
                return type == 0x6E ? Money(len) : DateTime(len);
            }
            case 0x6A: case 0x6C:
            {
                U8(); U8(); int scale = U8();
                int len = U8();
                if (len == 0) return null;
                bool positive = U8() == 1;
                var n = new BigInteger(Bytes(len - 1), isUnsigned: true);
                // Decimal and numeric parameters come back as a double, so digits beyond what a
                // double holds are lost, whereas SQL Server keeps the exact value at its precision
                // and scale.
                double v = (double)n / Math.Pow(10, scale);
                return positive ? v : -v;
            }
            case 0x24: { U8(); int len = U8(); return len == 0 ? null : new Guid(Bytes(16)).ToString(); }
            case 0x28: { int len = U8(); return len == 0 ? null : Dates.Store(Date3()); }
            case 0x29: case 0x2A: case 0x2B:
            {
                int scale = U8(); int len = U8();
                if (len == 0) return null;
                int timeLen = scale <= 2 ? 3 : scale <= 4 ? 4 : 5;
                var tb = Bytes(timeLen);
                long t = 0;
                for (int i = timeLen - 1; i >= 0; i--) t = t * 256 + tb[i];
                var time = new TimeSpan((long)(t * Math.Pow(10, 7 - scale)));
                var date = type == 0x29 ? Dates.Base : Date3();
                // The datetimeoffset's offset in minutes is read and dropped, and the date and
                // time are kept as sent, which on the wire is UTC; SQL Server keeps the offset
                // with the value.
                if (type == 0x2B) U16();
                return Dates.Store(date + time);
            }
            case 0xE7: case 0xEF: case 0xA7: case 0xAF: case 0xA5: case 0xAD:
            {
                int max = U16();
                bool text = type is 0xE7 or 0xEF or 0xA7 or 0xAF;
                if (text) Bytes(5);
                byte[] data;
                if (max == 0xFFFF) data = Plp();
                else { int len = U16(); data = len == 0xFFFF ? null : Bytes(len); }
                if (data == null || !text) return data;
                return type is 0xE7 or 0xEF ? Encoding.Unicode.GetString(data) : Encoding.Latin1.GetString(data);
            }
            case 0x63: case 0x23: case 0x22:
            {
                I32();
                if (type != 0x22) Bytes(5);
                int len = I32();
                if (len == -1) return null;
                var data = Bytes(len);
                return type == 0x63 ? Encoding.Unicode.GetString(data) : type == 0x23 ? Encoding.Latin1.GetString(data) : data;
            }
            default:
                throw new SqlError(8009, $"The stand-in does not take parameters of TDS type 0x{type:X2}.");
        }
    }

    object Money(int len)
    {
        long v = len == 4 ? I32() : ((long)I32() << 32) | (uint)I32();
        // Money and smallmoney parameters become a double, so very large amounts can lose their
        // last digits, whereas SQL Server keeps them as exact four-place values.
        return v / 10000.0;
    }

    object DateTime(int len)
    {
        if (len == 4) { int days = U16(), minutes = U16(); return Dates.Store(Dates.Base.AddDays(days).AddMinutes(minutes)); }
        int d = I32(); uint ticks = (uint)I32();
        return Dates.Store(Dates.Base.AddDays(d).AddMilliseconds(Math.Round(ticks * 10 / 3.0)));
    }

    DateTime Date3() { var x = Bytes(3); return new DateTime(1, 1, 1).AddDays(x[0] | x[1] << 8 | x[2] << 16); }

    byte[] Plp()
    {
        long total = I64();
        if (total == -1) return null;
        var ms = new MemoryStream();
        for (int chunk = I32(); chunk != 0; chunk = I32()) ms.Write(Bytes(chunk));
        return ms.ToArray();
    }
}

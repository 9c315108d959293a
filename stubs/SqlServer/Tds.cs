// Part of the SQL Server stand-in: the TDS tokens it writes and the typed values it reads.
using System.Text;

namespace SqlServerStandIn;

/// <summary>The column types the stand-in answers with, after the schema's declared types.</summary>
public enum ColumnType { Int, BigInt, Money, Float, VarChar, NVarChar, Date, DateTime }

public sealed record Column(string Name, ColumnType Type, int Length = 0);

public static class Tokens
{
    public const ushort More = 0x0001, Error = 0x0002, Count = 0x0010;

    public static byte[] Done(ushort status, long rows, bool last, bool proc = false, bool inProc = false)
    {
        var b = new byte[13];
        b[0] = inProc ? (byte)0xFF : proc ? (byte)0xFE : (byte)0xFD;
        if (!last) status |= More;
        // The current-command field after the status is left zero, whereas SQL Server fills it
        // with the kind of statement that finished.
        BitConverter.GetBytes(status).CopyTo(b, 1);
        BitConverter.GetBytes(rows).CopyTo(b, 5);
        return b;
    }
}

public sealed class TokenWriter
{
    // SQL_Latin1_General_CP1_CI_AS: code page 1252, the one the varchar columns are sent in.
    static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 };
    internal static readonly Encoding Latin1 = Encoding.GetEncoding(1252);
    readonly MemoryStream m = new();

    public byte[] ToArray() => m.ToArray();
    public void Bytes(byte[] b) => m.Write(b);
    void Byte(int b) => m.WriteByte((byte)b);
    void UInt16(int v) => m.Write(BitConverter.GetBytes((ushort)v));
    void Int32(int v) => m.Write(BitConverter.GetBytes(v));

    void BVarChar(string s)
    {
        Byte(s.Length);
        m.Write(Encoding.Unicode.GetBytes(s));
    }

    void Token(byte token, Action<TokenWriter> body)
    {
        var inner = new TokenWriter();
        body(inner);
        byte[] b = inner.ToArray();
        Byte(token);
        UInt16(b.Length);
        m.Write(b);
    }

    public void EnvChange(byte type, string now, string before) => Token(0xE3, t =>
    {
        t.Byte(type); t.BVarChar(now); t.BVarChar(before);
    });

    public void CollationChange() => Token(0xE3, t =>
    {
        t.Byte(7); t.Byte(Collation.Length); t.Bytes(Collation); t.Byte(0);
    });

    public void LoginAck(uint version) => Token(0xAD, t =>
    {
        t.Byte(1);
        t.Byte((int)(version >> 24)); t.Byte((int)(version >> 16)); t.Byte((int)(version >> 8)); t.Byte((int)version);
        t.BVarChar("Microsoft SQL Server");
        t.Byte(11); t.Byte(0); t.Byte(0x0C); t.Byte(0x38);
    });

    public void Error(int number, string message) => Token(0xAA, t =>
    {
        t.Int32(number); t.Byte(1); t.Byte(16);
        t.UInt16(message.Length); t.Bytes(Encoding.Unicode.GetBytes(message));
        t.BVarChar("localhost"); t.BVarChar(""); t.Int32(1);
    });

    public void ReturnStatus(int value)
    {
        Byte(0x79); Int32(value);
    }

    public void ColumnMetadata(IReadOnlyList<Column> columns)
    {
        Byte(0x81);
        UInt16(columns.Count);
        foreach (var c in columns)
        {
            Int32(0);      // user type
            // Every column is described as nullable and updatable, whereas SQL Server reports each
            // column's real nullability and whether it can be updated.
            UInt16(0x0009); // nullable, updatable
            TypeInfo(c);
            BVarChar(c.Name);
        }
    }

    void TypeInfo(Column c)
    {
        switch (c.Type)
        {
            case ColumnType.Int: Byte(0x26); Byte(4); break;
            case ColumnType.BigInt: Byte(0x26); Byte(8); break;
            case ColumnType.Money: Byte(0x6E); Byte(8); break;
            case ColumnType.Float: Byte(0x6D); Byte(8); break;
            case ColumnType.VarChar: Byte(0xA7); UInt16(c.Length); Bytes(Collation); break;
            case ColumnType.NVarChar: Byte(0xE7); UInt16(c.Length * 2); Bytes(Collation); break;
            case ColumnType.Date: Byte(0x28); break;
            case ColumnType.DateTime: Byte(0x6F); Byte(8); break;
        }
    }

    public void Row(IReadOnlyList<Column> columns, object[] values)
    {
        Byte(0xD1);
        for (int i = 0; i < columns.Count; i++) Value(columns[i], values[i]);
    }

    void Value(Column c, object v)
    {
        bool isNull = v is null or DBNull;
        switch (c.Type)
        {
            case ColumnType.Int:
                if (isNull) Byte(0); else { Byte(4); Int32((int)Convert.ToInt64(v)); }
                break;
            case ColumnType.BigInt:
                if (isNull) Byte(0); else { Byte(8); Bytes(BitConverter.GetBytes(Convert.ToInt64(v))); }
                break;
            case ColumnType.Money:
                if (isNull) Byte(0);
                else
                {
                    long units = (long)Math.Round(Convert.ToDecimal(v) * 10000m);
                    Byte(8); Int32((int)(units >> 32)); Int32((int)units);
                }
                break;
            case ColumnType.Float:
                if (isNull) Byte(0); else { Byte(8); Bytes(BitConverter.GetBytes(Convert.ToDouble(v))); }
                break;
            case ColumnType.VarChar:
            case ColumnType.NVarChar:
                if (isNull) { UInt16(0xFFFF); break; }
                string s = Convert.ToString(v, System.Globalization.CultureInfo.InvariantCulture);
                byte[] b = c.Type == ColumnType.VarChar ? Latin1.GetBytes(s) : Encoding.Unicode.GetBytes(s);
                UInt16(b.Length); Bytes(b);
                break;
            case ColumnType.Date:
                if (isNull) Byte(0);
                else
                {
                    int days = (int)((DateTime)v - DateTime.MinValue).TotalDays;
                    Byte(3); Byte(days); Byte(days >> 8); Byte(days >> 16);
                }
                break;
            case ColumnType.DateTime:
                if (isNull) Byte(0);
                else
                {
                    var d = (DateTime)v;
                    Byte(8);
                    Int32((int)(d.Date - new DateTime(1900, 1, 1)).TotalDays);
                    Int32((int)Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3));
                }
                break;
        }
    }
}

/// <summary>Reads the RPC parameters that SqlClient sends, each with its TYPE_INFO.</summary>
public sealed class TdsReader
{
    readonly byte[] b;
    int p;

    public TdsReader(byte[] body, int start) { b = body; p = start; }
    public int Remaining => b.Length - p;
    public byte Peek() => b[p];
    public byte Byte() => b[p++];
    public int UInt16() { int v = BitConverter.ToUInt16(b, p); p += 2; return v; }
    int Int32() { int v = BitConverter.ToInt32(b, p); p += 4; return v; }
    byte[] Take(int n) { var r = b.AsSpan(p, n).ToArray(); p += n; return r; }
    public string Unicode(int chars) => Encoding.Unicode.GetString(Take(chars * 2));

    public object TypedValue()
    {
        byte type = Byte();
        switch (type)
        {
            case 0x26: case 0x68: case 0x6D: case 0x6E: case 0x6F: // INTN, BITN, FLTN, MONEYN, DATETIMN
            {
                Byte();
                int n = Byte();
                if (n == 0) return null;
                byte[] v = Take(n);
                return type switch
                {
                    0x26 => n switch { 1 => (long)v[0], 2 => BitConverter.ToInt16(v), 4 => BitConverter.ToInt32(v), _ => BitConverter.ToInt64(v) },
                    0x68 => v[0] != 0 ? 1L : 0L,
                    0x6D => n == 4 ? BitConverter.ToSingle(v) : BitConverter.ToDouble(v),
                    0x6E => n == 4 ? BitConverter.ToInt32(v) / 10000m
                                   : (((long)BitConverter.ToInt32(v, 0) << 32) | BitConverter.ToUInt32(v, 4)) / 10000m,
                    _ => n == 4
                        ? new DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(v, 0)).AddMinutes(BitConverter.ToUInt16(v, 2))
                        : new DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(v, 0)).AddMilliseconds(BitConverter.ToUInt32(v, 4) / 0.3),
                };
            }
            case 0x30: return (long)Byte();                              // INT1
            case 0x34: return (long)BitConverter.ToInt16(Take(2));      // INT2
            case 0x38: return (long)BitConverter.ToInt32(Take(4));      // INT4
            case 0x7F: return BitConverter.ToInt64(Take(8));            // INT8
            case 0x6A: case 0x6C: // DECIMALN, NUMERICN
            {
                Byte(); Byte(); byte scale = Byte();
                int n = Byte();
                if (n == 0) return null;
                bool positive = Byte() == 1;
                var m = new int[4];
                for (int i = 0; i < (n - 1) / 4; i++) m[i] = Int32();
                var d = new decimal(m[0], m[1], m[2], !positive, scale);
                return d;
            }
            case 0x28: // DATEN
            {
                int n = Byte();
                if (n == 0) return null;
                byte[] v = Take(3);
                return DateTime.MinValue.AddDays(v[0] | (v[1] << 8) | (v[2] << 16));
            }
            case 0x2A: // DATETIME2N
            {
                byte scale = Byte();
                int n = Byte();
                if (n == 0) return null;
                byte[] v = Take(n);
                long ticks = 0;
                for (int i = n - 4; i >= 0; i--) ticks = (ticks << 8) | v[i];
                for (int i = scale; i < 7; i++) ticks *= 10;
                int days = v[n - 3] | (v[n - 2] << 8) | (v[n - 1] << 16);
                return DateTime.MinValue.AddDays(days).AddTicks(ticks);
            }
            case 0xA7: case 0xAF: case 0xE7: case 0xEF: // (N)VARCHAR, (N)CHAR
            {
                int max = UInt16();
                Take(5);
                bool unicode = type is 0xE7 or 0xEF;
                byte[] v = max == 0xFFFF ? Plp() : VarLength();
                if (v == null) return null;
                return unicode ? Encoding.Unicode.GetString(v) : TokenWriter.Latin1.GetString(v);
            }
            case 0xA5: case 0xAD: // VARBINARY, BINARY
            {
                int max = UInt16();
                return max == 0xFFFF ? Plp() : VarLength();
            }
            case 0x63: case 0x23: // NTEXT, TEXT
            {
                Int32(); Take(5);
                int n = Int32();
                if (n == -1) return null;
                byte[] v = Take(n);
                return type == 0x63 ? Encoding.Unicode.GetString(v) : TokenWriter.Latin1.GetString(v);
            }
            default:
                // Parameter types not listed above, such as UNIQUEIDENTIFIER or TIME, raise this
                // exception, which ends the session and closes its connection; SQL Server accepts
                // such parameters.
                throw new InvalidDataException($"parameter type 0x{type:X2} is not handled");
        }
    }

    byte[] VarLength()
    {
        int n = UInt16();
        return n == 0xFFFF ? null : Take(n);
    }

    byte[] Plp()
    {
        ulong total = BitConverter.ToUInt64(b, p); p += 8;
        if (total == ulong.MaxValue) return null;
        var all = new MemoryStream();
        while (true)
        {
            int n = Int32();
            if (n == 0) break;
            all.Write(Take(n));
        }
        return all.ToArray();
    }
}

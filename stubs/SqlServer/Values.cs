// SQL Server stand-in (replaces SQL Server's value handling): TDS parameter values in, typed result columns out,
// and the forms values take in the SQLite files (GUID as upper-case text, bit as 0/1, datetime as sortable text).
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Text;

namespace SqlServerStandIn
{
    enum ColType { Guid, Bit, Int, BigInt, Float, DateTime, Decimal, NVarChar, VarBinary }

    class Column
    {
        public string Name; public ColType Type; public int Scale;
        public Column(string name, ColType type, int scale = 0) { Name = name; Type = type; Scale = scale; }
    }

    /// <summary>A result set built in memory and sent as COLMETADATA + ROW tokens.</summary>
    class ResultSet
    {
        public readonly List<Column> Columns = new List<Column>();
        public readonly List<object[]> Rows = new List<object[]>();
        public ResultSet(params string[] spec)
        {
            // spec items "Name:type", type one of guid bit int bigint float datetime nvarchar varbinary
            foreach (var s in spec)
            {
                var p = s.Split(':');
                Columns.Add(new Column(p[0], TdsValues.FromDeclared(p[1]) ?? ColType.NVarChar));
            }
        }
        public void Add(params object[] row) { Rows.Add(row); }
    }

    static class TdsValues
    {
        static readonly DateTime Base1900 = new DateTime(1900, 1, 1);
        public const string DateFormat = "yyyy-MM-dd HH:mm:ss.fff";

        // ---- parameters sent by the client (RPC) ----
        public static object ReadParameter(TdsReader r)
        {
            int type = r.B();
            switch (type)
            {
                case 0x30: return (int)r.B();                                  // tinyint
                case 0x32: return r.B() != 0;                                   // bit
                case 0x34: return (int)(short)r.U16();                          // smallint
                case 0x38: return r.I32();                                      // int
                case 0x7F: return r.I64();                                      // bigint
                case 0x3E: return BitConverter.Int64BitsToDouble(r.I64());      // float
                case 0x3B: { float f = BitConverter.ToSingle(r.D, r.P); r.P += 4; return (double)f; }
                case 0x3D: return DateTimeFrom(r.I32(), r.I32());               // datetime
                case 0x24: case 0x26: case 0x68: case 0x6D: case 0x6F: case 0x6E:
                    {
                        r.B(); int len = r.B();
                        if (len == 0) return DBNull.Value;
                        switch (type)
                        {
                            case 0x24: return new Guid(r.Bytes(16));
                            case 0x68: return r.B() != 0;
                            case 0x26: return len == 1 ? r.B() : len == 2 ? (short)r.U16() : len == 4 ? r.I32() : (object)r.I64();
                            case 0x6D: if (len == 4) { float f = BitConverter.ToSingle(r.D, r.P); r.P += 4; return (double)f; } return BitConverter.Int64BitsToDouble(r.I64());
                            case 0x6F: if (len == 4) { int d = r.U16(), m = r.U16(); return Base1900.AddDays(d).AddMinutes(m); } return DateTimeFrom(r.I32(), r.I32());
                            default: return len == 4 ? r.I32() / 10000m : ((long)r.I32() << 32 | (uint)r.I32()) / 10000m;
                        }
                    }
                case 0x6A: case 0x6C:
                    {
                        r.B(); r.B(); int scale = r.B(); int len = r.B();
                        if (len == 0) return DBNull.Value;
                        bool positive = r.B() == 1; var mag = new byte[16]; Array.Copy(r.D, r.P, mag, 0, len - 1); r.P += len - 1;
                        return new decimal(BitConverter.ToInt32(mag, 0), BitConverter.ToInt32(mag, 4), BitConverter.ToInt32(mag, 8), !positive, (byte)scale);
                    }
                case 0x28: { int len = r.B(); if (len == 0) return DBNull.Value; return new DateTime(1, 1, 1).AddDays(r.B() | r.B() << 8 | r.B() << 16); }
                case 0x2A:
                    {
                        int scale = r.B(), len = r.B();
                        if (len == 0) return DBNull.Value;
                        long t = 0; for (int i = 0; i < len - 3; i++) t |= (long)r.B() << (8 * i);
                        for (int i = scale; i < 7; i++) t *= 10;
                        int days = r.B() | r.B() << 8 | r.B() << 16;
                        return new DateTime(1, 1, 1).AddDays(days).AddTicks(t);
                    }
                case 0xE7: case 0xEF: case 0xA7: case 0xAF: case 0xA5: case 0xAD:
                    {
                        int max = r.U16(); bool text = type != 0xA5 && type != 0xAD;
                        if (text) r.Bytes(5);
                        byte[] data;
                        if (max == 0xFFFF) data = ReadPlp(r);
                        else { int len = r.U16(); data = len == 0xFFFF ? null : r.Bytes(len); }
                        if (data == null) return DBNull.Value;
                        if (!text) return data;
                        // Non-Unicode text is always decoded as code page 1252 after the 5-byte
                        // collation is skipped. SQL Server decodes by the code page of the
                        // collation sent with the parameter.
                        return type == 0xE7 || type == 0xEF ? Encoding.Unicode.GetString(data) : Encoding.GetEncoding(1252).GetString(data);
                    }
                case 0x63: case 0x23: case 0x22:
                    {
                        r.I32(); if (type != 0x22) r.Bytes(5);
                        int len = r.I32();
                        if (len == -1) return DBNull.Value;
                        var data = r.Bytes(len);
                        return type == 0x22 ? data : type == 0x63 ? Encoding.Unicode.GetString(data) : (object)Encoding.GetEncoding(1252).GetString(data);
                    }
                case 0xF1: { if (r.B() != 0) throw new SqlError(8000, "XML schema collections are not supported by the stand-in."); var d = ReadPlp(r); return d == null ? (object)DBNull.Value : Encoding.Unicode.GetString(d); }
                // Types without a case here, such as time, datetimeoffset, sql_variant and
                // table-valued parameters, are rejected, though SQL Server accepts them.
                default: throw new SqlError(8000, "Parameter type 0x" + type.ToString("X2") + " is not supported by the stand-in.");
            }
        }

        static byte[] ReadPlp(TdsReader r)
        {
            long total = r.I64();
            if (total == -1) return null;
            var ms = new System.IO.MemoryStream();
            while (true) { int n = r.I32(); if (n == 0) break; ms.Write(r.D, r.P, n); r.P += n; }
            return ms.ToArray();
        }

        static DateTime DateTimeFrom(int days, int ticks300) =>
            Base1900.AddDays(days).AddMilliseconds(Math.Round((uint)ticks300 / 0.3));

        // ---- values as kept in SQLite ----
        public static object ToStorage(object v)
        {
            switch (v)
            {
                case null: return DBNull.Value;
                case Guid g: return g.ToString("D").ToUpperInvariant();
                case bool b: return b ? 1L : 0L;
                // Dates are stored to the millisecond, so datetime2 values lose the finer ticks
                // that SQL Server keeps.
                case DateTime d: return d.ToString(DateFormat, CultureInfo.InvariantCulture);
                // Decimals are stored as double, so values beyond about 15 significant digits lose
                // precision that SQL Server's decimal and money types keep.
                case decimal m: return (double)m;
                case byte b: return (long)b;
                case short s: return (long)s;
                case int i: return (long)i;
                default: return v;
            }
        }

        /// <summary>The result type for a declared column type (as SQLite reports it), or null when unknown.</summary>
        public static ColType? FromDeclared(string decl)
        {
            if (string.IsNullOrEmpty(decl)) return null;
            string d = decl.ToLowerInvariant();
            int paren = d.IndexOf('('); if (paren >= 0) d = d.Substring(0, paren);
            switch (d.Trim())
            {
                case "uniqueidentifier": case "guid": return ColType.Guid;
                case "bit": case "boolean": return ColType.Bit;
                // smallint and tinyint columns are reported as a 4-byte int, not with their own
                // sizes as SQL Server reports them.
                case "int": case "smallint": case "tinyint": case "integer": return ColType.Int;
                case "bigint": return ColType.BigInt;
                case "float": case "real": case "double": return ColType.Float;
                case "datetime": case "smalldatetime": case "datetime2": case "date": return ColType.DateTime;
                case "decimal": case "numeric": case "money": case "smallmoney": return ColType.Decimal;
                case "varbinary": case "binary": case "image": case "blob": case "timestamp": case "rowversion": return ColType.VarBinary;
                case "nvarchar": case "varchar": case "nchar": case "char": case "ntext": case "text": case "sysname": case "xml": return ColType.NVarChar;
                default: return null;
            }
        }

        public static int ScaleOf(string decl)
        {
            int c = decl?.IndexOf(',') ?? -1;
            // Without a scale in the declared type this stub uses 4. SQL Server's decimal and
            // numeric default to scale 0, while money does use 4.
            return c > 0 && int.TryParse(decl.Substring(c + 1).TrimEnd(')', ' '), out int s) ? s : 4;
        }

        public static ColType FromValue(object v)
        {
            switch (v)
            {
                case Guid _: return ColType.Guid;
                case bool _: return ColType.Bit;
                case int _: case short _: case byte _: return ColType.Int;
                // The reported type depends on the value: a long within int range is sent as int.
                // SQL Server types a bigint expression as bigint whatever its value.
                case long l: return l >= int.MinValue && l <= int.MaxValue ? ColType.Int : ColType.BigInt;
                case double _: case float _: return ColType.Float;
                case decimal _: return ColType.Decimal;
                case DateTime _: return ColType.DateTime;
                case byte[] _: return ColType.VarBinary;
                default: return ColType.NVarChar;
            }
        }

        /// <summary>Brings a value read from SQLite to the CLR type of the result column.</summary>
        public static object Coerce(object v, ColType t)
        {
            if (v == null || v is DBNull) return null;
            var inv = CultureInfo.InvariantCulture;
            switch (t)
            {
                case ColType.Guid:
                    if (v is Guid) return v;
                    if (v is byte[] b && b.Length == 16) return new Guid(b);
                    return Guid.Parse(Convert.ToString(v, inv));
                case ColType.Bit:
                    if (v is string s) return s == "1" || s.Equals("true", StringComparison.OrdinalIgnoreCase);
                    return Convert.ToBoolean(v, inv);
                case ColType.Int: return Convert.ToInt32(v, inv);
                case ColType.BigInt: return Convert.ToInt64(v, inv);
                case ColType.Float: return Convert.ToDouble(v, inv);
                case ColType.Decimal: return Convert.ToDecimal(v, inv);
                case ColType.DateTime:
                    if (v is DateTime) return v;
                    return DateTime.Parse(Convert.ToString(v, inv), inv);
                case ColType.VarBinary:
                    return v is byte[] ? v : v is Guid g ? g.ToByteArray() : Encoding.Unicode.GetBytes(Convert.ToString(v, inv));
                default:
                    if (v is DateTime d) return d.ToString(DateFormat, inv);
                    if (v is Guid g2) return g2.ToString("D").ToUpperInvariant();
                    if (v is byte[] bytes) return "0x" + BitConverter.ToString(bytes).Replace("-", "");
                    return Convert.ToString(v, inv);
            }
        }

        // ---- result sets ----
        public static void WriteMetadata(TdsWriter w, List<Column> cols)
        {
            w.B(0x81); w.U16(cols.Count);
            foreach (var c in cols)
            {
                w.I32(0); w.U16(0x0009); // nullable, updatable unknown
                switch (c.Type)
                {
                    case ColType.Guid: w.B(0x24); w.B(16); break;
                    case ColType.Bit: w.B(0x68); w.B(1); break;
                    case ColType.Int: w.B(0x26); w.B(4); break;
                    case ColType.BigInt: w.B(0x26); w.B(8); break;
                    case ColType.Float: w.B(0x6D); w.B(8); break;
                    // date, datetime2 and smalldatetime columns are all sent as 8-byte datetime
                    // rounded to 1/300 second, not as their own types.
                    case ColType.DateTime: w.B(0x6F); w.B(8); break;
                    // Precision is always reported as 38, whatever the declared precision.
                    case ColType.Decimal: w.B(0x6A); w.B(17); w.B(38); w.B(c.Scale); break;
                    // Binary and text columns are always described as max-length types, not with
                    // their declared lengths.
                    case ColType.VarBinary: w.B(0xA5); w.U16(0xFFFF); break;
                    default: w.B(0xE7); w.U16(0xFFFF); w.Bytes(Catalog.Collation); break;
                }
                w.BVar(c.Name);
            }
        }

        public static void WriteRow(TdsWriter w, List<Column> cols, object[] row)
        {
            w.B(0xD1);
            for (int i = 0; i < cols.Count; i++)
            {
                object v = row[i] is DBNull ? null : row[i];
                var t = cols[i].Type;
                if (v == null)
                {
                    if (t == ColType.NVarChar || t == ColType.VarBinary) w.I64(-1); else w.B(0);
                    continue;
                }
                switch (t)
                {
                    case ColType.Guid: w.B(16); w.Bytes(((Guid)v).ToByteArray()); break;
                    case ColType.Bit: w.B(1); w.B((bool)v ? 1 : 0); break;
                    case ColType.Int: w.B(4); w.I32((int)v); break;
                    case ColType.BigInt: w.B(8); w.I64((long)v); break;
                    case ColType.Float: w.B(8); w.I64(BitConverter.DoubleToInt64Bits((double)v)); break;
                    case ColType.DateTime:
                        {
                            var d = (DateTime)v;
                            long ticks = (long)Math.Round((d - d.Date).TotalMilliseconds * 0.3);
                            int days = (d.Date - Base1900).Days;
                            if (ticks >= 25920000) { ticks = 0; days++; }
                            w.B(8); w.I32(days); w.I32((int)ticks); break;
                        }
                    case ColType.Decimal:
                        {
                            decimal m = Math.Round((decimal)v, cols[i].Scale, MidpointRounding.AwayFromZero);
                            decimal scaled = decimal.Truncate(m * Pow10(cols[i].Scale));
                            int[] bits = decimal.GetBits(Math.Abs(scaled));
                            w.B(17); w.B(m < 0 ? 0 : 1); w.I32(bits[0]); w.I32(bits[1]); w.I32(bits[2]); w.I32(0); break;
                        }
                    default:
                        {
                            byte[] data = t == ColType.VarBinary ? (byte[])v : Encoding.Unicode.GetBytes((string)v);
                            w.I64(data.Length);
                            if (data.Length > 0) { w.I32(data.Length); w.Bytes(data); }
                            w.I32(0); break;
                        }
                }
            }
        }

        static decimal Pow10(int n) { decimal p = 1; for (int i = 0; i < n; i++) p *= 10; return p; }
    }
}

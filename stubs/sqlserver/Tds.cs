// SQL Server stand-in: TDS 7.4 wire format (packets, the tokens the server writes, the values clients send).
using System.Buffers.Binary;
using System.Net.Sockets;
using System.Text;

namespace SqlServerStandIn
{
    /// <summary>A typed value: the T-SQL type name it has (int, nvarchar, decimal, ...) and its CLR value (DBNull for NULL).</summary>
    public sealed class SqlValue
    {
        public string Type;
        public object Value;
        public SqlValue(string type, object value) { Type = type; Value = value ?? DBNull.Value; }
        public bool IsNull => Value is DBNull;
    }

    public sealed class TdsPacketReader
    {
        readonly NetworkStream _s;
        public TdsPacketReader(NetworkStream s) { _s = s; }

        /// <summary>Reads one whole message (all packets up to EOM) and its first packet's status; null when the client has gone.</summary>
        public async Task<(byte type, byte status, byte[] data)?> ReadMessageAsync(CancellationToken ct)
        {
            var ms = new MemoryStream();
            byte type = 0;
            int status = -1;
            var header = new byte[8];
            while (true)
            {
                if (!await ReadExactAsync(header, 8, ct)) return null;
                type = header[0];
                if (status < 0) status = header[1];
                int len = BinaryPrimitives.ReadUInt16BigEndian(header.AsSpan(2));
                var body = new byte[len - 8];
                if (!await ReadExactAsync(body, body.Length, ct)) return null;
                ms.Write(body);
                if ((header[1] & 0x01) != 0) break;
            }
            return (type, (byte)status, ms.ToArray());
        }

        async Task<bool> ReadExactAsync(byte[] buf, int n, CancellationToken ct)
        {
            int off = 0;
            while (off < n)
            {
                int r = await _s.ReadAsync(buf.AsMemory(off, n - off), ct);
                if (r <= 0) return false;
                off += r;
            }
            return true;
        }
    }

    /// <summary>Writes a response's tokens into a buffer; Send cuts it into packets.</summary>
    public sealed class TdsWriter
    {
        public readonly MemoryStream Buf = new MemoryStream();
        public void Byte(int b) => Buf.WriteByte((byte)b);
        public void UShort(int v) { Span<byte> b = stackalloc byte[2]; BinaryPrimitives.WriteUInt16LittleEndian(b, (ushort)v); Buf.Write(b); }
        public void Int(int v) { Span<byte> b = stackalloc byte[4]; BinaryPrimitives.WriteInt32LittleEndian(b, v); Buf.Write(b); }
        public void UInt(uint v) { Span<byte> b = stackalloc byte[4]; BinaryPrimitives.WriteUInt32LittleEndian(b, v); Buf.Write(b); }
        public void Long(long v) { Span<byte> b = stackalloc byte[8]; BinaryPrimitives.WriteInt64LittleEndian(b, v); Buf.Write(b); }
        public void Bytes(byte[] b) => Buf.Write(b);
        public void BVarchar(string s) { s ??= ""; Byte(s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }
        public void UsVarchar(string s) { s ??= ""; UShort(s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }
        public static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 };

        public const int DoneMore = 0x01, DoneError = 0x02, DoneInXact = 0x04, DoneCount = 0x10, DoneAttn = 0x20, DoneSrvError = 0x100;
        public void Done(int token, int status, int curCmd, long count)
        {
            Byte(token); UShort(status); UShort(curCmd); Long(count);
        }

        public void EnvChange(int type, string newValue, string oldValue)
        {
            var body = new TdsWriter();
            body.Byte(type); body.BVarchar(newValue); body.BVarchar(oldValue);
            Byte(0xE3); UShort((int)body.Buf.Length); Bytes(body.Buf.ToArray());
        }

        public void EnvChangeBytes(int type, byte[] newValue, byte[] oldValue)
        {
            var body = new TdsWriter();
            body.Byte(type); body.Byte(newValue.Length); body.Bytes(newValue); body.Byte(oldValue.Length); body.Bytes(oldValue);
            Byte(0xE3); UShort((int)body.Buf.Length); Bytes(body.Buf.ToArray());
        }

        public void Message(bool error, int number, int state, int cls, string text, string proc, int line)
        {
            var body = new TdsWriter();
            body.Int(number); body.Byte(state); body.Byte(cls); body.UsVarchar(text ?? "");
            // The server name field is always the same fixed text here, whereas SQL Server puts
            // its own server name in each error and info message.
            body.BVarchar("STANDIN"); body.BVarchar(proc ?? ""); body.Int(line);
            Byte(error ? 0xAA : 0xAB); UShort((int)body.Buf.Length); Bytes(body.Buf.ToArray());
        }

        /// <summary>
        /// The TDS version and the program name and version acknowledged here are fixed for every
        /// login, whatever the client asked for, whereas SQL Server answers with the TDS version it
        /// agreed on and its own build.
        /// </summary>
        public void LoginAck()
        {
            var body = new TdsWriter();
            body.Byte(1); body.Bytes(new byte[] { 0x74, 0x00, 0x00, 0x04 });
            body.BVarchar("Microsoft SQL Server");
            body.Bytes(new byte[] { 15, 0, 0x07, 0xD0 }); // 15.0.2000
            Byte(0xAD); UShort((int)body.Buf.Length); Bytes(body.Buf.ToArray());
        }

        public async Task SendAsync(NetworkStream s, int packetSize, byte type = 0x04)
        {
            var data = Buf.ToArray();
            int max = packetSize - 8, off = 0, id = 1;
            do
            {
                int n = Math.Min(max, data.Length - off);
                var pkt = new byte[n + 8];
                pkt[0] = type; pkt[1] = (byte)(off + n >= data.Length ? 1 : 0);
                BinaryPrimitives.WriteUInt16BigEndian(pkt.AsSpan(2), (ushort)(n + 8));
                // Bytes 4 and 5 hold the session id, which is the same fixed value in every packet
                // of every connection here, whereas SQL Server writes the id of the session the
                // packet belongs to.
                pkt[4] = 0; pkt[5] = 0x33; pkt[6] = (byte)id++; pkt[7] = 0;
                Array.Copy(data, off, pkt, 8, n);
                await s.WriteAsync(pkt);
                off += n;
            } while (off < data.Length);
            Buf.SetLength(0);
        }

        // ---- result sets ----

        /// <summary>Column description for COLMETADATA: the T-SQL type decides the TDS type written.</summary>
        public sealed class Column
        {
            public string Name;
            public string Type;   // int, bigint, smallint, tinyint, bit, decimal, float, real, datetime, date, time, uniqueidentifier, nvarchar, varbinary
            public int Length;    // nvarchar/varbinary: -1 for max
            public byte Precision, Scale;
            public uint Table; public short AttNum;   // the PostgreSQL table column it was read from, if any
        }

        public void ColMetadata(IList<Column> cols)
        {
            Byte(0x81); UShort(cols.Count);
            foreach (var c in cols)
            {
                // Every column gets user type 0 and the same flags, so each one is reported as
                // nullable, whereas SQL Server sets these per column from its definition.
                Int(0); UShort(0x0001 | 0x0008);
                TypeInfo(c);
                BVarchar(c.Name);
            }
        }

        public void TypeInfo(Column c)
        {
            switch (c.Type)
            {
                case "int": Byte(0x26); Byte(4); break;
                case "bigint": Byte(0x26); Byte(8); break;
                case "smallint": Byte(0x26); Byte(2); break;
                case "tinyint": Byte(0x26); Byte(1); break;
                case "bit": Byte(0x68); Byte(1); break;
                // The decimal length is always 17 here, and WriteDecimal always writes 16
                // magnitude bytes, whereas SQL Server picks 5, 9, 13 or 17 from the column's
                // precision.
                case "decimal": Byte(0x6A); Byte(17); Byte(c.Precision); Byte(c.Scale); break;
                case "float": Byte(0x6D); Byte(8); break;
                case "real": Byte(0x6D); Byte(4); break;
                case "datetime": Byte(0x6F); Byte(8); break;
                case "date": Byte(0x28); break;
                case "time": Byte(0x29); Byte(7); break;
                case "uniqueidentifier": Byte(0x24); Byte(16); break;
                case "varbinary": Byte(0xA5); UShort(c.Length < 0 || c.Length > 8000 ? 0xFFFF : Math.Max(c.Length, 1)); break;
                // Any type name not matched above, including varchar, char, money and datetime2,
                // goes out as nvarchar with one fixed collation, whereas SQL Server describes each
                // column with its own type and collation.
                default: Byte(0xE7); UShort(c.Length < 0 || c.Length > 4000 ? 0xFFFF : Math.Max(c.Length, 1) * 2); Bytes(Collation); break;
            }
        }

        public void Value(Column c, object v)
        {
            bool isNull = v == null || v is DBNull;
            switch (c.Type)
            {
                case "int": case "bigint": case "smallint": case "tinyint":
                    {
                        int n = c.Type == "int" ? 4 : c.Type == "bigint" ? 8 : c.Type == "smallint" ? 2 : 1;
                        if (isNull) { Byte(0); break; }
                        long l = Convert.ToInt64(v);
                        Byte(n);
                        if (n == 4) Int((int)l); else if (n == 8) Long(l); else if (n == 2) UShort((short)l); else Byte((byte)l);
                        break;
                    }
                case "bit":
                    if (isNull) Byte(0); else { Byte(1); Byte(Convert.ToBoolean(v) ? 1 : 0); }
                    break;
                case "decimal":
                    if (isNull) { Byte(0); break; }
                    WriteDecimal(Convert.ToDecimal(v), c.Scale);
                    break;
                case "float":
                    if (isNull) Byte(0); else { Byte(8); Long(BitConverter.DoubleToInt64Bits(Convert.ToDouble(v))); }
                    break;
                case "real":
                    if (isNull) Byte(0); else { Byte(4); Int(BitConverter.SingleToInt32Bits(Convert.ToSingle(v))); }
                    break;
                case "datetime":
                    {
                        if (isNull) { Byte(0); break; }
                        var d = ToDateTime(v);
                        var days = (d.Date - new DateTime(1900, 1, 1)).Days;
                        var ticks = (uint)Math.Round(d.TimeOfDay.Ticks / (TimeSpan.TicksPerSecond / 300.0));
                        if (ticks >= 25920000) { ticks = 0; days++; }
                        Byte(8); Int(days); UInt(ticks);
                        break;
                    }
                case "date":
                    {
                        if (isNull) { Byte(0); break; }
                        var d = ToDateTime(v);
                        int days = (d.Date - DateTime.MinValue).Days;
                        Byte(3); Byte(days & 0xFF); Byte((days >> 8) & 0xFF); Byte((days >> 16) & 0xFF);
                        break;
                    }
                case "time":
                    {
                        if (isNull) { Byte(0); break; }
                        var t = v is TimeSpan ts ? ts : v is TimeOnly to ? to.ToTimeSpan() : ToDateTime(v).TimeOfDay;
                        long u = t.Ticks; // 100ns units = scale 7
                        Byte(5); for (int i = 0; i < 5; i++) Byte((int)((u >> (8 * i)) & 0xFF));
                        break;
                    }
                case "uniqueidentifier":
                    if (isNull) Byte(0); else { Byte(16); Bytes((v is Guid g ? g : Guid.Parse(v.ToString())).ToByteArray()); }
                    break;
                case "varbinary":
                    {
                        bool plp = c.Length < 0 || c.Length > 8000;
                        var b = isNull ? null : (byte[])v;
                        if (plp) Plp(b); else if (b == null) UShort(0xFFFF); else { UShort(b.Length); Bytes(b); }
                        break;
                    }
                default:
                    {
                        bool plp = c.Length < 0 || c.Length > 4000;
                        var b = isNull ? null : Encoding.Unicode.GetBytes(ToText(v));
                        if (plp) Plp(b); else if (b == null) UShort(0xFFFF); else { UShort(b.Length); Bytes(b); }
                        break;
                    }
            }
        }

        void Plp(byte[] b)
        {
            if (b == null) { Long(-1); return; }
            Long(b.Length);
            if (b.Length > 0) { UInt((uint)b.Length); Bytes(b); }
            UInt(0);
        }

        void WriteDecimal(decimal d, int scale)
        {
            d = Math.Round(d, scale, MidpointRounding.AwayFromZero);
            var bits = decimal.GetBits(d);
            int curScale = (bits[3] >> 16) & 0xFF;
            var mag = (new System.Numerics.BigInteger((uint)bits[2]) << 64) | (new System.Numerics.BigInteger((uint)bits[1]) << 32) | (uint)bits[0];
            for (int i = curScale; i < scale; i++) mag *= 10;
            var bytes = mag.ToByteArray(isUnsigned: true, isBigEndian: false);
            Byte(17); Byte(d < 0 ? 0 : 1);
            for (int i = 0; i < 16; i++) Byte(i < bytes.Length ? bytes[i] : 0);
        }

        public static DateTime ToDateTime(object v) => v switch
        {
            DateTime d => d,
            DateOnly d => d.ToDateTime(TimeOnly.MinValue),
            DateTimeOffset o => o.DateTime,
            _ => Convert.ToDateTime(v, System.Globalization.CultureInfo.InvariantCulture)
        };

        public static string ToText(object v) => v switch
        {
            string s => s,
            bool b => b ? "1" : "0",
            DateTime d => d.ToString("yyyy-MM-dd HH:mm:ss.fff", System.Globalization.CultureInfo.InvariantCulture),
            IFormattable f => f.ToString(null, System.Globalization.CultureInfo.InvariantCulture),
            _ => v.ToString()
        };
    }

    /// <summary>Reads the values that clients put in RPC parameters (TYPE_INFO followed by the value).</summary>
    public sealed class TdsReader
    {
        public readonly byte[] D;
        public int Pos;
        public TdsReader(byte[] d, int pos = 0) { D = d; Pos = pos; }
        public bool End => Pos >= D.Length;
        public byte Byte() => D[Pos++];
        public int UShort() { var v = BinaryPrimitives.ReadUInt16LittleEndian(D.AsSpan(Pos)); Pos += 2; return v; }
        public int Int() { var v = BinaryPrimitives.ReadInt32LittleEndian(D.AsSpan(Pos)); Pos += 4; return v; }
        public uint UInt() { var v = BinaryPrimitives.ReadUInt32LittleEndian(D.AsSpan(Pos)); Pos += 4; return v; }
        public long Long() { var v = BinaryPrimitives.ReadInt64LittleEndian(D.AsSpan(Pos)); Pos += 8; return v; }
        public byte[] Bytes(int n) { var b = D.AsSpan(Pos, n).ToArray(); Pos += n; return b; }
        public string Unicode(int chars) { var s = Encoding.Unicode.GetString(D, Pos, chars * 2); Pos += chars * 2; return s; }
        public string BVarchar() => Unicode(Byte());

        public void SkipAllHeaders()
        {
            if (D.Length >= 4)
            {
                int total = BinaryPrimitives.ReadInt32LittleEndian(D.AsSpan(0));
                if (total >= 4 && total <= D.Length) Pos = total;
            }
        }

        public sealed class TypeInfo
        {
            public byte Id; public int Len; public byte Prec, Scale; public bool Plp; public string TypeName;
            public List<TypeInfo> Columns; public List<string> ColumnNames;
        }

        public TypeInfo ReadTypeInfo()
        {
            var t = new TypeInfo { Id = Byte() };
            switch (t.Id)
            {
                case 0x30: t.Len = 1; t.TypeName = "tinyint"; break;
                case 0x32: t.Len = 1; t.TypeName = "bit"; break;
                case 0x34: t.Len = 2; t.TypeName = "smallint"; break;
                case 0x38: t.Len = 4; t.TypeName = "int"; break;
                case 0x7F: t.Len = 8; t.TypeName = "bigint"; break;
                case 0x3B: t.Len = 4; t.TypeName = "real"; break;
                case 0x3E: t.Len = 8; t.TypeName = "float"; break;
                case 0x3C: t.Len = 8; t.TypeName = "money"; break;
                case 0x7A: t.Len = 4; t.TypeName = "smallmoney"; break;
                case 0x3D: t.Len = 8; t.TypeName = "datetime"; break;
                case 0x3A: t.Len = 4; t.TypeName = "smalldatetime"; break;
                case 0x1F: t.Len = 0; t.TypeName = "null"; break;
                case 0x26: t.Len = Byte(); t.TypeName = t.Len switch { 1 => "tinyint", 2 => "smallint", 8 => "bigint", _ => "int" }; break;
                case 0x68: t.Len = Byte(); t.TypeName = "bit"; break;
                case 0x6D: t.Len = Byte(); t.TypeName = t.Len == 4 ? "real" : "float"; break;
                case 0x6E: t.Len = Byte(); t.TypeName = "money"; break;
                case 0x6F: t.Len = Byte(); t.TypeName = "datetime"; break;
                case 0x24: t.Len = Byte(); t.TypeName = "uniqueidentifier"; break;
                case 0x6A: case 0x6C: t.Len = Byte(); t.Prec = Byte(); t.Scale = Byte(); t.TypeName = "decimal"; break;
                case 0x28: t.TypeName = "date"; break;
                case 0x29: t.Scale = Byte(); t.TypeName = "time"; break;
                case 0x2A: t.Scale = Byte(); t.TypeName = "datetime2"; break;
                case 0x2B: t.Scale = Byte(); t.TypeName = "datetimeoffset"; break;
                case 0xE7: case 0xEF: case 0xA7: case 0xAF:
                    t.Len = UShort(); Pos += 5; t.Plp = t.Len == 0xFFFF;
                    t.TypeName = t.Id == 0xE7 ? "nvarchar" : t.Id == 0xEF ? "nchar" : t.Id == 0xA7 ? "varchar" : "char";
                    break;
                case 0xA5: case 0xAD: t.Len = UShort(); t.Plp = t.Len == 0xFFFF; t.TypeName = "varbinary"; break;
                case 0x23: case 0x63: t.Len = Int(); Pos += 5; t.TypeName = t.Id == 0x63 ? "ntext" : "text"; break;
                case 0x22: t.Len = Int(); t.TypeName = "image"; break;
                case 0xF1: { int schema = Byte(); if (schema != 0) { BVarchar(); BVarchar(); Unicode(UShort()); } t.Plp = true; t.TypeName = "xml"; break; }
                case 0xF3:
                    {
                        // table-valued parameter: type name, column metadata, rows
                        BVarchar(); BVarchar(); t.TypeName = BVarchar();
                        t.Columns = new List<TypeInfo>(); t.ColumnNames = new List<string>();
                        int n = UShort();
                        if (n == 0xFFFF) n = 0;
                        for (int i = 0; i < n; i++) { UInt(); UShort(); t.Columns.Add(ReadTypeInfo()); t.ColumnNames.Add(BVarchar()); }
                        // optional metadata tokens
                        while (true)
                        {
                            byte tok = D[Pos];
                            if (tok == 0x10) { Pos++; int k = Byte(); for (int i = 0; i < k; i++) { Byte(); BVarchar(); } }
                            else if (tok == 0x11) { Pos++; int k = Byte(); for (int i = 0; i < k; i++) { UShort(); Byte(); } }
                            else if (tok == 0x00) { Pos++; break; }
                            else break;
                        }
                        break;
                    }
                default: throw new TdsException(8009, $"The incoming tabular data stream (TDS) remote procedure call (RPC) protocol stream is incorrect. Type 0x{t.Id:X2} is not supported.");
            }
            return t;
        }

        public object ReadValue(TypeInfo t)
        {
            switch (t.Id)
            {
                case 0x1F: return DBNull.Value;
                case 0x30: return (byte)Byte();
                case 0x32: return Byte() != 0;
                case 0x34: return (short)UShort();
                case 0x38: return Int();
                case 0x7F: return Long();
                case 0x3B: return BitConverter.Int32BitsToSingle(Int());
                case 0x3E: return BitConverter.Int64BitsToDouble(Long());
                case 0x3C: case 0x7A: return Money(t.Len);
                case 0x3D: case 0x3A: return DateTimeVal(t.Len);
                case 0x26:
                    {
                        int n = Byte();
                        return n switch { 0 => DBNull.Value, 1 => (object)(byte)Byte(), 2 => (short)UShort(), 4 => Int(), _ => Long() };
                    }
                case 0x68: { int n = Byte(); return n == 0 ? DBNull.Value : Byte() != 0; }
                case 0x6D: { int n = Byte(); return n == 0 ? DBNull.Value : n == 4 ? (object)BitConverter.Int32BitsToSingle(Int()) : BitConverter.Int64BitsToDouble(Long()); }
                case 0x6E: { int n = Byte(); return n == 0 ? DBNull.Value : Money(n); }
                case 0x6F: { int n = Byte(); return n == 0 ? DBNull.Value : DateTimeVal(n); }
                case 0x24: { int n = Byte(); return n == 0 ? DBNull.Value : new Guid(Bytes(16)); }
                case 0x6A: case 0x6C:
                    {
                        int n = Byte();
                        if (n == 0) return DBNull.Value;
                        bool pos = Byte() == 1;
                        var mag = new System.Numerics.BigInteger(Bytes(n - 1), isUnsigned: true, isBigEndian: false);
                        var d = (decimal)mag / (decimal)System.Numerics.BigInteger.Pow(10, t.Scale);
                        return pos ? d : -d;
                    }
                case 0x28: { int n = Byte(); if (n == 0) return DBNull.Value; int days = D[Pos] | D[Pos + 1] << 8 | D[Pos + 2] << 16; Pos += 3; return DateTime.MinValue.AddDays(days); }
                case 0x29: { int n = Byte(); if (n == 0) return DBNull.Value; return TimeSpan.FromTicks(TimeUnits(n, t.Scale)); }
                case 0x2A:
                    {
                        int n = Byte(); if (n == 0) return DBNull.Value;
                        long tu = TimeUnits(n - 3, t.Scale);
                        int days = D[Pos] | D[Pos + 1] << 8 | D[Pos + 2] << 16; Pos += 3;
                        return DateTime.MinValue.AddDays(days).AddTicks(tu);
                    }
                case 0x2B:
                    {
                        int n = Byte(); if (n == 0) return DBNull.Value;
                        long tu = TimeUnits(n - 5, t.Scale);
                        int days = D[Pos] | D[Pos + 1] << 8 | D[Pos + 2] << 16; Pos += 3;
                        int off = (short)UShort();
                        return DateTime.MinValue.AddDays(days).AddTicks(tu).AddMinutes(off);
                    }
                case 0xE7: case 0xEF:
                    {
                        var b = t.Plp ? ReadPlp() : ReadUShortBytes();
                        return b == null ? DBNull.Value : Encoding.Unicode.GetString(b);
                    }
                case 0xA7: case 0xAF:
                    {
                        var b = t.Plp ? ReadPlp() : ReadUShortBytes();
                        return b == null ? DBNull.Value : Encoding.Latin1.GetString(b);
                    }
                case 0xA5: case 0xAD: { var b = t.Plp ? ReadPlp() : ReadUShortBytes(); return b == null ? DBNull.Value : b; }
                case 0x23: case 0x63: case 0x22:
                    {
                        // text/ntext/image in RPC: a text pointer length byte (0 for none) is not sent; value is a 4-byte length
                        int n = Int();
                        if (n == -1) return DBNull.Value;
                        var b = Bytes(n);
                        return t.Id == 0x22 ? b : t.Id == 0x63 ? Encoding.Unicode.GetString(b) : Encoding.Latin1.GetString(b);
                    }
                case 0xF1: { var b = ReadPlp(); return b == null ? DBNull.Value : Encoding.Unicode.GetString(b); }
                case 0xF3:
                    {
                        var rows = new List<object[]>();
                        while (true)
                        {
                            byte tok = Byte();
                            if (tok == 0x00) break;
                            var row = new object[t.Columns.Count];
                            for (int i = 0; i < row.Length; i++) row[i] = ReadValue(t.Columns[i]);
                            rows.Add(row);
                        }
                        return new TableValue { TypeName = t.TypeName, ColumnNames = t.ColumnNames, ColumnTypes = t.Columns.Select(c => c.TypeName).ToList(), Rows = rows };
                    }
            }
            throw new TdsException(8009, "Unsupported parameter type.");
        }

        long TimeUnits(int n, int scale)
        {
            long v = 0;
            for (int i = 0; i < n; i++) v |= (long)D[Pos + i] << (8 * i);
            Pos += n;
            for (int i = scale; i < 7; i++) v *= 10;
            return v;
        }

        decimal Money(int len)
        {
            if (len == 4) return Int() / 10000m;
            long hi = Int(); uint lo = UInt();
            return ((hi << 32) | lo) / 10000m;
        }

        DateTime DateTimeVal(int len)
        {
            if (len == 4) { int days = UShort(); int mins = UShort(); return new DateTime(1900, 1, 1).AddDays(days).AddMinutes(mins); }
            // SQL Server keeps datetime times in three-hundredths of a second, so a value such as
            // .003 arrives as exactly 1/300 s, but here it becomes a whole 3 ms.
            int d = Int(); uint ticks = UInt();
            // whole milliseconds, as datetime columns (timestamp(3)) keep them, so a value read back compares equal to the stored one
            return new DateTime(1900, 1, 1).AddDays(d).AddMilliseconds(Math.Round(ticks * 10 / 3.0));
        }

        byte[] ReadUShortBytes()
        {
            int n = UShort();
            if (n == 0xFFFF) return null;
            return Bytes(n);
        }

        byte[] ReadPlp()
        {
            ulong total = (ulong)Long();
            if (total == 0xFFFFFFFFFFFFFFFF) return null;
            var ms = new MemoryStream();
            while (true)
            {
                int n = Int();
                if (n == 0) break;
                ms.Write(D, Pos, n); Pos += n;
            }
            return ms.ToArray();
        }
    }

    public sealed class TableValue
    {
        public string TypeName;
        public List<string> ColumnNames;
        public List<string> ColumnTypes;
        public List<object[]> Rows;
    }

    /// <summary>An error to answer with an ERROR token: SQL Server's number, class and state.</summary>
    public class TdsException : Exception
    {
        public int Number, Class, State;
        public TdsException(int number, string message, int cls = 16, int state = 1) : base(message) { Number = number; Class = cls; State = state; }
    }
}

// TDS 7.4 wire protocol: packets, login, RPC parameters, result tokens (see Program.cs).
using System.Buffers.Binary;
using System.Net.Sockets;
using System.Text;

namespace SqlServerStandIn;

/// <summary>Builds the token stream of one response.</summary>
sealed class Tokens
{
    public static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 }; // SQL_Latin1_General_CP1_CI_AS
    readonly MemoryStream ms = new();
    readonly bool rpc;
    public Tokens(bool rpc) { this.rpc = rpc; }
    public byte[] ToArray() => ms.ToArray();

    public void B(byte b) => ms.WriteByte(b);
    public void U16(int v) { Span<byte> s = stackalloc byte[2]; BinaryPrimitives.WriteUInt16LittleEndian(s, (ushort)v); ms.Write(s); }
    public void I32(int v) { Span<byte> s = stackalloc byte[4]; BinaryPrimitives.WriteInt32LittleEndian(s, v); ms.Write(s); }
    public void I64(long v) { Span<byte> s = stackalloc byte[8]; BinaryPrimitives.WriteInt64LittleEndian(s, v); ms.Write(s); }
    public void Bytes(byte[] b) => ms.Write(b);
    public void BVarChar(string s) { B((byte)s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }
    public void UsVarChar(string s) { U16(s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }

    public void EnvChange(byte type, string nv, string ov)
    {
        B(0xE3); U16(3 + 2 * nv.Length + 2 * ov.Length); B(type); BVarChar(nv); BVarChar(ov);
    }

    public void LoginAck(string db, int packetSize)
    {
        EnvChange(1, db, "master");
        B(0xE3); U16(1 + 1 + 5 + 1); B(7); B(5); Bytes(Collation); B(0);
        EnvChange(4, packetSize.ToString(), "4096");
        const string prog = "Microsoft SQL Server";
        B(0xAD); U16(1 + 4 + 1 + 2 * prog.Length + 4); B(1);
        Bytes(new byte[] { 0x74, 0x00, 0x00, 0x04 }); BVarChar(prog); Bytes(new byte[] { 16, 0, 0x10, 0x00 });
        Done(0xFD, 0, 0, 0);
    }

    void Done(byte token, int status, int cmd, long count) { B(token); U16(status); U16(cmd); I64(count); }
    public void StmtDone(int cmd, long count, bool withCount) => Done(rpc ? (byte)0xFF : (byte)0xFD, 0x01 | (withCount ? 0x10 : 0), cmd, withCount ? count : 0);

    public void End(bool error)
    {
        if (rpc) { B(0x79); I32(error ? 1 : 0); Done(0xFE, error ? 0x02 : 0, 0xE0, 0); }
        else Done(0xFD, error ? 0x02 : 0, 0, 0);
    }

    public void Attention() => Done(0xFD, 0x20, 0, 0);

    public void Error(int number, string msg, byte cls = 16)
    {
        const string server = "SqlServerStandIn";
        if (msg.Length > 4000) msg = msg[..4000];
        B(0xAA); U16(4 + 1 + 1 + 2 + 2 * msg.Length + 1 + 2 * server.Length + 1 + 4);
        I32(number); B(1); B(cls); UsVarChar(msg); BVarChar(server); BVarChar(""); I32(1);
    }

    // ---------------------------------------------------------------- result sets
    enum W { Guid, Int, Bit, Float, Money, Decimal, DateTime, SmallDateTime, NVarChar, Binary }

    /// <summary>
    /// Declared type names map onto the types sent back. datetime2, date, time and datetimeoffset
    /// all go out as the 8-byte datetime, and any name not listed, such as xml, goes out as
    /// nvarchar. SQL Server sends each of these as its own type.
    /// </summary>
    static (W w, int len) Wire(ColType t) => t.Base switch
    {
        "uniqueidentifier" => (W.Guid, 16),
        "bit" => (W.Bit, 1),
        "tinyint" => (W.Int, 1), "smallint" => (W.Int, 2), "int" => (W.Int, 4), "bigint" => (W.Int, 8),
        "float" => (W.Float, 8), "real" => (W.Float, 4),
        "money" => (W.Money, 8), "smallmoney" => (W.Money, 4),
        "decimal" => (W.Decimal, 17),
        "datetime" or "datetime2" or "date" or "time" or "datetimeoffset" => (W.DateTime, 8),
        "smalldatetime" => (W.SmallDateTime, 4),
        "varbinary" or "binary" or "timestamp" or "rowversion" => (W.Binary, 0),
        _ => (W.NVarChar, 0)
    };

    public void Result(IList<string> names, IList<ColType> types, List<object[]> rows)
    {
        int n = names.Count;
        var wires = new (W w, int len)[n];
        var plp = new bool[n];
        B(0x81); U16(n);
        for (int i = 0; i < n; i++)
        {
            var t = types[i];
            wires[i] = Wire(t);
            I32(0); U16(0x0001 | 0x0008);
            switch (wires[i].w)
            {
                case W.Guid: B(0x24); B(16); break;
                case W.Int: B(0x26); B((byte)wires[i].len); break;
                case W.Bit: B(0x68); B(1); break;
                case W.Float: B(0x6D); B((byte)wires[i].len); break;
                case W.Money: B(0x6E); B((byte)wires[i].len); break;
                case W.Decimal: B(0x6A); B(17); B((byte)Math.Clamp(t.Prec, 1, 38)); B((byte)t.Scale); break;
                case W.DateTime: case W.SmallDateTime: B(0x6F); B((byte)wires[i].len); break;
                case W.Binary:
                    plp[i] = t.Max || rows.Any(r => r[i] is byte[] b && b.Length > 8000);
                    B(0xA5); U16(plp[i] ? 0xFFFF : 8000); break;
                default:
                    plp[i] = t.Max || rows.Any(r => r[i] is string s && s.Length > 4000);
                    // Every string column carries the one fixed Collation, whatever the column's
                    // own collation. SQL Server reports each column's actual collation.
                    B(0xE7); U16(plp[i] ? 0xFFFF : 8000); Bytes(Collation); break;
            }
            BVarChar(names[i] ?? "");
        }
        foreach (var row in rows)
        {
            B(0xD1);
            for (int i = 0; i < n; i++) Value(wires[i].w, wires[i].len, plp[i], types[i], row[i]);
        }
    }

    void Value(W w, int len, bool plp, ColType t, object v)
    {
        bool nul = Fn.Nul(v);
        switch (w)
        {
            case W.Guid:
            {
                Guid g = default;
                if (!nul && !(v is byte[] gb && gb.Length == 16 && (g = new Guid(gb)) != default) && !Guid.TryParse(Fn.Str(v), out g)) nul = true;
                if (nul) B(0); else { B(16); Bytes(g.ToByteArray()); }
                break;
            }
            case W.Bit:
                if (nul) B(0); else { long b; try { b = (long)Fn.Coerce("bit", v); } catch { b = 0; } B(1); B((byte)b); }
                break;
            case W.Int:
            {
                long l = 0;
                if (!nul) { try { l = v is double d ? (long)d : Convert.ToInt64(v is string s ? decimal.Parse(s, System.Globalization.CultureInfo.InvariantCulture) : v); } catch { nul = true; } }
                if (nul) { B(0); break; }
                B((byte)len);
                if (len == 1) B((byte)l); else if (len == 2) U16((ushort)l); else if (len == 4) I32((int)l); else I64(l);
                break;
            }
            case W.Float:
            {
                double d = 0;
                if (!nul) { try { d = Convert.ToDouble(v, System.Globalization.CultureInfo.InvariantCulture); } catch { nul = true; } }
                if (nul) { B(0); break; }
                B((byte)len);
                if (len == 4) { Span<byte> s = stackalloc byte[4]; BinaryPrimitives.WriteSingleLittleEndian(s, (float)d); ms.Write(s); }
                else { Span<byte> s = stackalloc byte[8]; BinaryPrimitives.WriteDoubleLittleEndian(s, d); ms.Write(s); }
                break;
            }
            case W.Money:
            {
                long m = 0;
                if (!nul) { try { m = (long)Math.Round(Convert.ToDecimal(v, System.Globalization.CultureInfo.InvariantCulture) * 10000m); } catch { nul = true; } }
                if (nul) { B(0); break; }
                B((byte)len);
                if (len == 4) I32((int)m); else { I32((int)(m >> 32)); I32((int)(m & 0xFFFFFFFF)); }
                break;
            }
            case W.Decimal:
            {
                decimal d = 0;
                if (!nul) { try { d = Math.Round(Convert.ToDecimal(v, System.Globalization.CultureInfo.InvariantCulture), Math.Min(t.Scale, 28), MidpointRounding.AwayFromZero); } catch { nul = true; } }
                if (nul) { B(0); break; }
                decimal u = decimal.Truncate(Math.Abs(d) * (decimal)Math.Pow(10, t.Scale));
                var bits = decimal.GetBits(u);
                B(17); B(d < 0 ? (byte)0 : (byte)1); I32(bits[0]); I32(bits[1]); I32(bits[2]); I32(0);
                break;
            }
            case W.DateTime:
            case W.SmallDateTime:
            {
                DateTime dt = default;
                if (!nul && !Fn.TryDate(v, out dt)) nul = true;
                if (nul) { B(0); break; }
                if (w == W.SmallDateTime)
                {
                    var mins = (int)Math.Round(dt.TimeOfDay.TotalMinutes); int days = (dt.Date - new DateTime(1900, 1, 1)).Days;
                    if (mins >= TimeSpan.MinutesPerDay) { days++; mins = 0; }
                    B(4); U16(days); U16(mins);
                }
                else
                {
                    int days = (dt.Date - new DateTime(1900, 1, 1)).Days;
                    long ticks = (long)Math.Round(dt.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond);
                    if (ticks >= 25920000) { days++; ticks = 0; }
                    B(8); I32(days); I32((int)ticks);
                }
                break;
            }
            case W.Binary:
            {
                var b = nul ? null : v as byte[] ?? Encoding.Unicode.GetBytes(Fn.Str(v));
                Var(b, plp);
                break;
            }
            default:
            {
                string s = nul ? null : Fn.Str(v);
                if (s != null && t.Base is "char" or "nchar" && t.Len > 0 && s.Length < t.Len) s = s.PadRight(t.Len);
                Var(s == null ? null : Encoding.Unicode.GetBytes(s), plp);
                break;
            }
        }
    }

    void Var(byte[] b, bool plp)
    {
        if (!plp) { if (b == null) U16(0xFFFF); else { U16(b.Length); Bytes(b); } return; }
        if (b == null) { I64(-1); return; }
        I64(b.Length);
        if (b.Length > 0) { I32(b.Length); Bytes(b); }
        I32(0);
    }
}

/// <summary>Reads the RPC payload (sp_executesql and its typed parameters).</summary>
sealed class RpcReader
{
    readonly byte[] p; int i;
    static readonly Encoding Ansi = GetAnsi();
    static Encoding GetAnsi() { Encoding.RegisterProvider(CodePagesEncodingProvider.Instance); return Encoding.GetEncoding(1252); }
    public RpcReader(byte[] payload) { p = payload; }

    byte U8() => p[i++];
    ushort U16() { var v = BinaryPrimitives.ReadUInt16LittleEndian(p.AsSpan(i)); i += 2; return v; }
    int I32() { var v = BinaryPrimitives.ReadInt32LittleEndian(p.AsSpan(i)); i += 4; return v; }
    long I64() { var v = BinaryPrimitives.ReadInt64LittleEndian(p.AsSpan(i)); i += 8; return v; }
    byte[] Take(int n) { var b = p.AsSpan(i, n).ToArray(); i += n; return b; }
    string Uni(int chars) { var s = Encoding.Unicode.GetString(p, i, chars * 2); i += chars * 2; return s; }

    public static int SkipHeaders(byte[] p) => p.Length >= 4 ? BinaryPrimitives.ReadInt32LittleEndian(p) : 0;

    public (string proc, List<(string name, object value)> args) Read()
    {
        i = SkipHeaders(p);
        int nl = U16();
        string proc = nl == 0xFFFF ? "#" + U16() : Uni(nl);
        U16(); // option flags
        var args = new List<(string, object)>();
        while (i < p.Length)
        {
            // Only the first request of a batched RPC message is read, and the rest get no
            // response. SQL Server runs each request in the batch.
            if (p[i] == 0x80 || p[i] == 0xFF) break; // next RPC in a batch: not used by the client
            string name = Uni(U8());
            U8(); // status flags
            args.Add((name, Value()));
        }
        return (proc, args);
    }

    object Value()
    {
        byte t = U8();
        switch (t)
        {
            case 0x30: case 0x32: case 0x34: case 0x38: case 0x7F: case 0x3B: case 0x3E: case 0x3C: case 0x7A: case 0x3D: case 0x3A:
                return Fixed(t, Take(FixedLen(t)));
            case 0x26: case 0x68: case 0x6D: case 0x6E: case 0x6F: case 0x24:
            {
                U8(); int len = U8();
                if (len == 0) return null;
                byte ft = t switch
                {
                    0x26 => len switch { 1 => 0x30, 2 => 0x34, 4 => 0x38, _ => 0x7F },
                    0x68 => 0x32,
                    0x6D => len == 4 ? (byte)0x3B : (byte)0x3E,
                    0x6E => len == 4 ? (byte)0x7A : (byte)0x3C,
                    0x6F => len == 4 ? (byte)0x3A : (byte)0x3D,
                    _ => 0x24
                };
                return Fixed(ft, Take(len));
            }
            case 0x6A: case 0x6C:
            {
                U8(); U8(); int scale = U8(); int len = U8();
                return len == 0 ? null : Dec(Take(len), scale);
            }
            case 0x28: { int len = U8(); return len == 0 ? null : DateOf(Take(3)); }
            case 0x29: case 0x2A: case 0x2B:
            {
                int scale = U8(); int len = U8();
                return len == 0 ? null : Time2(t, scale, Take(len));
            }
            case 0xE7: case 0xEF: case 0xA7: case 0xAF: case 0xA5: case 0xAD:
            {
                int max = U16();
                bool str = t is 0xE7 or 0xEF or 0xA7 or 0xAF;
                if (str) i += 5;
                byte[] b;
                if (max == 0xFFFF) b = Plp();
                else { int len = U16(); b = len == 0xFFFF ? null : Take(len); }
                if (b == null) return null;
                return t is 0xE7 or 0xEF ? Encoding.Unicode.GetString(b) : t is 0xA7 or 0xAF ? Ansi.GetString(b) : b;
            }
            case 0x63: case 0x23: case 0x22:
            {
                I32(); if (t != 0x22) i += 5;
                int len = I32();
                if (len < 0) return null;
                var b = Take(len);
                return t == 0x63 ? Encoding.Unicode.GetString(b) : t == 0x23 ? Ansi.GetString(b) : b;
            }
            case 0x62:
            {
                I32(); int len = I32();
                if (len <= 0) return null;
                int end = i + len;
                byte bt = U8(); int props = U8();
                int ps = i; i += props;
                var data = Take(end - i);
                object r = bt switch
                {
                    0x6A or 0x6C => Dec(data, p[ps + 1]),
                    0xE7 or 0xEF => Encoding.Unicode.GetString(data),
                    0xA7 or 0xAF => Ansi.GetString(data),
                    0xA5 or 0xAD => data,
                    0x28 => DateOf(data),
                    0x29 or 0x2A or 0x2B => Time2(bt, p[ps], data),
                    0x24 => new Guid(data),
                    _ => Fixed(bt, data)
                };
                i = end;
                return r;
            }
            // xml parameters and any type code not handled above are refused with an error. SQL
            // Server accepts these parameter types.
            case 0xF1: throw new SqlError("xml parameters are not supported.");
            default: throw new SqlError($"Parameter type 0x{t:X2} is not supported.");
        }
    }

    byte[] Plp()
    {
        long total = I64();
        if (total == -1) return null;
        var ms = new MemoryStream();
        while (true) { int n = I32(); if (n == 0) break; ms.Write(p, i, n); i += n; }
        return ms.ToArray();
    }

    static int FixedLen(byte t) => t switch { 0x30 or 0x32 => 1, 0x34 => 2, 0x38 or 0x3B or 0x7A or 0x3A => 4, _ => 8 };

    static readonly DateTime B1900 = new(1900, 1, 1);
    static object Fixed(byte t, byte[] b) => t switch
    {
        0x30 => (object)b[0],
        0x32 => b[0] != 0,
        0x34 => BinaryPrimitives.ReadInt16LittleEndian(b),
        0x38 => BinaryPrimitives.ReadInt32LittleEndian(b),
        0x7F => BinaryPrimitives.ReadInt64LittleEndian(b),
        0x3B => BinaryPrimitives.ReadSingleLittleEndian(b),
        0x3E => BinaryPrimitives.ReadDoubleLittleEndian(b),
        0x7A => BinaryPrimitives.ReadInt32LittleEndian(b) / 10000m,
        0x3C => (((long)BinaryPrimitives.ReadInt32LittleEndian(b) << 32) | BinaryPrimitives.ReadUInt32LittleEndian(b.AsSpan(4))) / 10000m,
        0x3A => B1900.AddDays(BinaryPrimitives.ReadUInt16LittleEndian(b)).AddMinutes(BinaryPrimitives.ReadUInt16LittleEndian(b.AsSpan(2))),
        0x3D => B1900.AddDays(BinaryPrimitives.ReadInt32LittleEndian(b)).AddTicks((long)Math.Round(BinaryPrimitives.ReadUInt32LittleEndian(b.AsSpan(4)) * (TimeSpan.TicksPerSecond / 300.0) / TimeSpan.TicksPerMillisecond) * TimeSpan.TicksPerMillisecond),
        0x24 => new Guid(b),
        _ => throw new SqlError($"Parameter type 0x{t:X2} is not supported.")
    };

    static decimal Dec(byte[] b, int scale)
    {
        int lo = b.Length > 4 ? BitConverter.ToInt32(b, 1) : 0, mid = b.Length > 8 ? BitConverter.ToInt32(b, 5) : 0, hi = b.Length > 12 ? BitConverter.ToInt32(b, 9) : 0;
        return new decimal(lo, mid, hi, b[0] == 0, (byte)scale);
    }

    static DateTime DateOf(byte[] b) => DateTime.MinValue.AddDays(b[0] | (b[1] << 8) | (b[2] << 16));

    static object Time2(byte t, int scale, byte[] b)
    {
        int tl = t == 0x29 ? b.Length : t == 0x2A ? b.Length - 3 : b.Length - 5;
        long units = 0;
        for (int k = tl - 1; k >= 0; k--) units = (units << 8) | b[k];
        var ts = new TimeSpan(units * (long)Math.Pow(10, 7 - scale));
        if (t == 0x29) return ts;
        var d = DateOf(b[tl..(tl + 3)]) + ts;
        if (t == 0x2B) d = d.AddMinutes(BinaryPrimitives.ReadInt16LittleEndian(b.AsSpan(tl + 3)));
        return d;
    }
}

/// <summary>One client connection.</summary>
sealed class Connection
{
    readonly NetworkStream s;
    readonly Engine engine;
    readonly Session session = new();
    int packetSize = 4096;
    public Connection(TcpClient c, Engine e) { s = c.GetStream(); engine = e; }

    bool ReadFull(byte[] b, int n)
    {
        int o = 0;
        while (o < n) { int r = s.Read(b, o, n - o); if (r <= 0) return false; o += r; }
        return true;
    }

    (byte type, byte[] payload) ReadMessage()
    {
        var ms = new MemoryStream();
        var h = new byte[8];
        byte type = 0;
        while (true)
        {
            if (!ReadFull(h, 8)) return (0, null);
            type = h[0];
            int len = (h[2] << 8) | h[3];
            var b = new byte[len - 8];
            if (!ReadFull(b, b.Length)) return (0, null);
            ms.Write(b);
            if ((h[1] & 0x01) != 0) break;
        }
        return (type, ms.ToArray());
    }

    void Send(byte[] data)
    {
        int max = packetSize - 8, off = 0; byte id = 1;
        do
        {
            int n = Math.Min(max, data.Length - off);
            var pk = new byte[n + 8];
            pk[0] = 0x04; pk[1] = (byte)(off + n >= data.Length ? 1 : 0);
            pk[2] = (byte)((n + 8) >> 8); pk[3] = (byte)(n + 8); pk[4] = 0; pk[5] = 0x33; pk[6] = id++;
            Array.Copy(data, off, pk, 8, n);
            s.Write(pk);
            off += n;
        } while (off < data.Length);
    }

    public void Run()
    {
        while (true)
        {
            var (type, p) = ReadMessage();
            if (p == null) return;
            switch (type)
            {
                case 0x12: // PRELOGIN
                {
                    Send(new byte[] { 0x00, 0, 21, 0, 6, 0x01, 0, 27, 0, 1, 0x02, 0, 28, 0, 1, 0x04, 0, 29, 0, 1, 0xFF,
                        16, 0, 0x10, 0, 0, 0, 0x02, 0x00, 0x00 });
                    break;
                }
                case 0x10: // LOGIN7
                {
                    int ps = BinaryPrimitives.ReadInt32LittleEndian(p.AsSpan(8));
                    packetSize = Math.Clamp(ps, 512, 32767);
                    string db = "master";
                    int dbOff = BinaryPrimitives.ReadUInt16LittleEndian(p.AsSpan(68)), dbLen = BinaryPrimitives.ReadUInt16LittleEndian(p.AsSpan(70));
                    if (dbLen > 0 && dbOff + dbLen * 2 <= p.Length) db = Encoding.Unicode.GetString(p, dbOff, dbLen * 2);
                    var t = new Tokens(false);
                    t.LoginAck(db, packetSize);
                    Send(t.ToArray());
                    break;
                }
                case 0x01: // SQL batch
                {
                    int h = RpcReader.SkipHeaders(p);
                    var text = Encoding.Unicode.GetString(p, h, p.Length - h);
                    Send(engine.Run(session, text, null, false));
                    break;
                }
                case 0x03: // RPC
                {
                    byte[] resp;
                    try
                    {
                        var (proc, args) = new RpcReader(p).Read();
                        // Only sp_executesql, by name or by procedure id 10, is run; any other
                        // procedure gets a not-found error, where SQL Server would run it. The
                        // second argument, the parameter declaration list, is skipped because the
                        // loop starts at 2, so parameter types come only from the values sent and
                        // are not checked against the declarations.
                        if (!(proc == "#10" || proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase)) || args.Count < 1 || args[0].value is not string sql)
                            throw new SqlError($"Could not find stored procedure '{proc}'.");
                        var prms = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
                        for (int k = 2; k < args.Count; k++)
                        {
                            var nm = args[k].name;
                            if (!nm.StartsWith('@')) nm = "@" + nm;
                            prms[nm.ToLowerInvariant()] = args[k].value;
                        }
                        resp = engine.Run(session, sql, prms, true);
                    }
                    catch (Exception e)
                    {
                        // Every failure here is reported as error 50000 with the default severity
                        // 16. SQL Server gives the specific number and severity for each fault.
                        var t = new Tokens(true); t.Error(50000, e.Message); t.End(true); resp = t.ToArray();
                    }
                    Send(resp);
                    break;
                }
                case 0x06: // attention
                {
                    var t = new Tokens(false); t.Attention(); Send(t.ToArray()); break;
                }
                case 0x0E: // transaction manager: acknowledged, statements run in autocommit
                {
                    int h = RpcReader.SkipHeaders(p);
                    int req = p.Length >= h + 2 ? BinaryPrimitives.ReadUInt16LittleEndian(p.AsSpan(h)) : 0;
                    var t = new Tokens(false);
                    // A begin request always hands back transaction descriptor 1, and commit or
                    // rollback only send the matching notice. SQL Server opens, commits or rolls
                    // back a real transaction and issues its own descriptor.
                    if (req == 5) { t.B(0xE3); t.U16(1 + 1 + 8 + 1); t.B(8); t.B(8); t.I64(1); t.B(0); }
                    else if (req == 7 || req == 8) { t.B(0xE3); t.U16(1 + 1 + 1 + 8); t.B((byte)(req == 7 ? 9 : 10)); t.B(0); t.B(8); t.I64(1); }
                    t.End(false);
                    Send(t.ToArray());
                    break;
                }
                default:
                    return;
            }
        }
    }
}

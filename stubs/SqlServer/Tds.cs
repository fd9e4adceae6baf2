// SQL Server stand-in (not SQL Server): the TDS side. It answers the SqlClient of Mono 6.8 for this
// project's calls only: PRELOGIN without encryption, LOGIN7, SQL batches, RPC calls and
// transaction requests, and writes result sets, return values and errors back as TDS tokens.
using System.Net.Sockets;
using System.Text;

namespace SqlServerStandIn;

/// <summary>One result set: column names, their SQL types and the rows.</summary>
public class ResultSet
{
    public List<string> Names = new();
    public List<SqlType> Types = new();
    public List<object[]> Rows = new();
}

public enum SqlType { Int, BigInt, Bit, Float, Money, DateTime, NVarChar }

/// <summary>An RPC or batch parameter as the client sent it: its type info is echoed for OUTPUT values.</summary>
public class Param
{
    public string Name;
    public bool Output, Default;
    public object Value;
    public byte[] TypeInfo;
    public byte TypeId;
}

/// <summary>What one request produced, in order.</summary>
public interface IResponse
{
    void Result(ResultSet rs);
    void Done(long rowCount, bool select);
    void ProcDone();
    void ReturnStatus(int status);
    void ReturnValue(int ordinal, Param p, object value);
    void Error(string message, int number = 50000);
}

public class TdsSession : IResponse
{
    readonly NetworkStream stream;
    readonly Server server;
    readonly MemoryStream outBuf = new();
    Session session;
    int packetSize = 4096;
    bool inRpc, hadError;
    long lastDone = -1;

    public TdsSession(TcpClient client, Server server)
    {
        stream = client.GetStream();
        this.server = server;
    }

    public void Run()
    {
        try
        {
            while (true)
            {
                var (type, data) = ReadMessage();
                if (data == null) return;
                outBuf.SetLength(0);
                switch (type)
                {
                    case 0x12: PreLogin(); break;
                    case 0x10: Login(data); break;
                    case 0x01: inRpc = false; Batch(data); break;
                    case 0x03: inRpc = true; Rpc(data); break;
                    case 0x0E: Transaction(data); break;
                    default: Error("Unsupported TDS message " + type); Done(0, false); break;
                }
                if (type != 0x12)
                {
                    if (lastDone < 0) WriteDone(0xFD, 0, 0, 0);
                    outBuf.GetBuffer()[lastDone + 1] &= 0xFE;
                }
                lastDone = -1;
                Flush();
            }
        }
        catch (IOException) { }
        catch (SocketException) { }
        finally { session?.Dispose(); stream.Dispose(); }
    }

    (byte, byte[]) ReadMessage()
    {
        var body = new MemoryStream();
        byte type = 0;
        while (true)
        {
            var header = ReadExact(8);
            if (header == null) return (0, null);
            type = header[0];
            int length = (header[2] << 8) | header[3];
            var payload = ReadExact(length - 8);
            if (payload == null) return (0, null);
            body.Write(payload);
            if ((header[1] & 0x01) != 0) break;
        }
        return (type, body.ToArray());
    }

    byte[] ReadExact(int n)
    {
        var buf = new byte[n];
        int read = 0;
        while (read < n)
        {
            int r = stream.Read(buf, read, n - read);
            if (r == 0) return null;
            read += r;
        }
        return buf;
    }

    void Flush()
    {
        var data = outBuf.ToArray();
        int max = packetSize - 8, offset = 0;
        byte id = 1;
        do
        {
            int len = Math.Min(max, data.Length - offset);
            bool last = offset + len >= data.Length;
            // Bytes 4 and 5 of each packet header, the SPID, are always 0 here, where SQL Server
            // sends the session's process id.
            var header = new byte[] { 0x04, (byte)(last ? 1 : 0), (byte)((len + 8) >> 8), (byte)(len + 8), 0, 0, id++, 0 };
            stream.Write(header);
            stream.Write(data, offset, len);
            offset += len;
        } while (offset < data.Length);
        stream.Flush();
    }

    // ---- writing tokens ----
    void B(byte b) => outBuf.WriteByte(b);
    void U16(int v) { B((byte)v); B((byte)(v >> 8)); }
    void I32(int v) => outBuf.Write(BitConverter.GetBytes(v));
    void I64(long v) => outBuf.Write(BitConverter.GetBytes(v));
    void BVarChar(string s) { B((byte)s.Length); outBuf.Write(Encoding.Unicode.GetBytes(s)); }
    void UsVarChar(string s) { U16(s.Length); outBuf.Write(Encoding.Unicode.GetBytes(s)); }
    static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 };

    void PreLogin()
    {
        // VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS, terminator
        var opts = new (byte, byte[])[] {
            (0, new byte[] { 15, 0, 0x07, 0xD0, 0, 0 }), (1, new byte[] { 2 }), (2, new byte[] { 0 }),
            (3, new byte[] { 0, 0, 0, 0 }), (4, new byte[] { 0 }) };
        int offset = opts.Length * 5 + 1;
        foreach (var (t, v) in opts) { B(t); B((byte)(offset >> 8)); B((byte)offset); B((byte)(v.Length >> 8)); B((byte)v.Length); offset += v.Length; }
        B(0xFF);
        foreach (var (_, v) in opts) outBuf.Write(v);
    }

    static string LoginString(byte[] d, int at)
    {
        int ib = BitConverter.ToUInt16(d, at), cch = BitConverter.ToUInt16(d, at + 2);
        return Encoding.Unicode.GetString(d, ib, cch * 2);
    }

    /// <summary>
    /// Only the packet size and the database name are read from LOGIN7, so any user name and
    /// password are accepted; SQL Server would check them.
    /// </summary>
    void Login(byte[] d)
    {
        packetSize = Math.Max(512, Math.Min(32767, BitConverter.ToInt32(d, 8)));
        string database = LoginString(d, 68);
        if (database.Length == 0) database = "master";
        if (!database.Equals("master", StringComparison.OrdinalIgnoreCase) && !File.Exists(server.CatalogFile(database)))
        {
            Error($"Cannot open database \"{database}\" requested by the login. The login failed.", 4060);
            WriteDone(0xFD, 0, 0, 0);
            return;
        }
        session = new Session(server, database);
        EnvChange(1, database, "master");
        // collation
        B(0xE3); U16(3 + Collation.Length); B(7); B((byte)Collation.Length); outBuf.Write(Collation); B(0);
        EnvChange(4, packetSize.ToString(), "4096");
        B(0xAD);
        var prog = "Stand-in";
        U16(1 + 4 + 1 + prog.Length * 2 + 4);
        B(1); B(0x74); B(0); B(0); B(0x04); BVarChar(prog); B(15); B(0); B(0x07); B(0xD0);
        WriteDone(0xFD, 0, 0, 0);
    }

    void EnvChange(byte type, string newValue, string oldValue)
    {
        B(0xE3); U16(1 + 1 + newValue.Length * 2 + 1 + oldValue.Length * 2);
        B(type); BVarChar(newValue); BVarChar(oldValue);
    }

    static int SkipHeaders(byte[] d) => d.Length >= 4 ? BitConverter.ToInt32(d, 0) : 0;

    void Batch(byte[] d)
    {
        int start = SkipHeaders(d);
        string sql = Encoding.Unicode.GetString(d, start, d.Length - start);
        session.Execute(sql, new List<Param>(), this);
    }

    /// <summary>
    /// Only begin (5), commit (7) and rollback (8) are acted on, and the transaction descriptor is
    /// always 1. Any other request, such as a save point, gets a bare DONE with no error. SQL
    /// Server handles those requests and hands out a distinct descriptor for each transaction.
    /// </summary>
    void Transaction(byte[] d)
    {
        int at = SkipHeaders(d);
        int request = BitConverter.ToUInt16(d, at);
        var descriptor = BitConverter.GetBytes(1L);
        try
        {
            if (request == 5) { session.Begin(); B(0xE3); U16(1 + 1 + 8 + 1); B(8); B(8); outBuf.Write(descriptor); B(0); }
            else if (request == 7 || request == 8)
            {
                if (request == 7) session.Commit(); else session.Rollback();
                B(0xE3); U16(1 + 1 + 1 + 8); B((byte)(request == 7 ? 10 : 9)); B(0); B(8); outBuf.Write(descriptor);
            }
        }
        catch (Exception e) { Error(e.Message); }
        WriteDone(0xFD, 0, 0, 0);
    }

    void Rpc(byte[] d)
    {
        int p = SkipHeaders(d);
        while (p < d.Length)
        {
            string name;
            int nameLen = BitConverter.ToUInt16(d, p); p += 2;
            if (nameLen == 0xFFFF)
            {
                int id = BitConverter.ToUInt16(d, p); p += 2;
                // Of the well-known procedure ids, only 10 is given a name; any other id becomes
                // "proc" plus its number. SQL Server maps each id to its own system procedure.
                name = id == 10 ? "sp_executesql" : "proc" + id;
            }
            else { name = Encoding.Unicode.GetString(d, p, nameLen * 2); p += nameLen * 2; }
            p += 2; // option flags
            var ps = new List<Param>();
            while (p < d.Length && d[p] != 0x80 && d[p] != 0xFF && d[p] != 0xFE)
                ps.Add(ReadParam(d, ref p));
            session.Call(name, ps, this);
            if (p < d.Length) p++;
        }
    }

    static Param ReadParam(byte[] d, ref int p)
    {
        var prm = new Param();
        int nl = d[p++];
        prm.Name = Encoding.Unicode.GetString(d, p, nl * 2); p += nl * 2;
        prm.Output = (d[p] & 0x01) != 0;
        prm.Default = (d[p++] & 0x02) != 0;
        int typeStart = p;
        byte t = d[p++];
        prm.TypeId = t;
        switch (t)
        {
            case 0x26: case 0x68: case 0x6D: case 0x6E: case 0x6F: // INTN BITN FLTN MONEYN DATETIMN
            {
                int max = d[p++];
                prm.TypeInfo = d[typeStart..p];
                int len = d[p++];
                var v = d[p..(p + len)]; p += len;
                prm.Value = len == 0 ? null : t switch
                {
                    0x26 => len switch { 1 => (long)v[0], 2 => BitConverter.ToInt16(v), 4 => BitConverter.ToInt32(v), _ => BitConverter.ToInt64(v) },
                    0x68 => (long)v[0],
                    0x6D => len == 4 ? BitConverter.ToSingle(v) : BitConverter.ToDouble(v),
                    0x6E => len == 4 ? BitConverter.ToInt32(v) / 10000.0 : (((long)BitConverter.ToInt32(v, 0) << 32) | BitConverter.ToUInt32(v, 4)) / 10000.0,
                    _ => Values.FormatDate(len == 4
                        ? new DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(v, 0)).AddMinutes(BitConverter.ToUInt16(v, 2))
                        : new DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(v, 0)).AddMilliseconds(BitConverter.ToUInt32(v, 4) * 10 / 3.0)),
                };
                if (prm.Value is int i) prm.Value = (long)i;
                if (prm.Value is short s) prm.Value = (long)s;
                if (prm.Value is float f) prm.Value = (double)f;
                break;
            }
            case 0x6A: case 0x6C: // DECIMALN NUMERICN
            {
                p += 1; byte scale = d[p + 1]; p += 2;
                prm.TypeInfo = d[typeStart..p];
                int len = d[p++];
                if (len > 0)
                {
                    bool positive = d[p] == 1;
                    var mag = new System.Numerics.BigInteger(d[(p + 1)..(p + len)], isUnsigned: true);
                    // A decimal or numeric value is turned into a double, so digits beyond double
                    // precision are lost, unlike SQL Server, which keeps the exact value.
                    prm.Value = (double)(decimal)mag / Math.Pow(10, scale) * (positive ? 1 : -1);
                }
                p += len;
                break;
            }
            case 0xE7: case 0xA7: // nvarchar, varchar
            {
                p += 2 + 5;
                prm.TypeInfo = d[typeStart..p];
                int len = BitConverter.ToUInt16(d, p); p += 2;
                if (len != 0xFFFF) { prm.Value = t == 0xE7 ? Encoding.Unicode.GetString(d, p, len) : Encoding.Latin1.GetString(d, p, len); p += len; }
                break;
            }
            case 0x63: case 0x23: // ntext, text
            {
                p += 4 + 5;
                prm.TypeInfo = d[typeStart..p];
                int len = BitConverter.ToInt32(d, p); p += 4;
                if (len >= 0) { prm.Value = t == 0x63 ? Encoding.Unicode.GetString(d, p, len) : Encoding.Latin1.GetString(d, p, len); p += len; }
                break;
            }
            default:
                // Parameter types outside this switch, such as varbinary or uniqueidentifier, are
                // refused here, though SQL Server accepts them.
                throw new InvalidDataException("Unsupported parameter type 0x" + t.ToString("X2"));
        }
        return prm;
    }

    // ---- IResponse ----
    public void Result(ResultSet rs)
    {
        B(0x81); U16(rs.Names.Count);
        for (int i = 0; i < rs.Names.Count; i++)
        {
            // Every column gets the same fixed flags instead of its own nullability and
            // updatability, as SQL Server would report.
            I32(0); U16(0x0009); // user type; nullable, updateable unknown
            WriteTypeInfo(rs.Types[i]);
            BVarChar(rs.Names[i]);
        }
        foreach (var row in rs.Rows)
        {
            B(0xD1);
            for (int i = 0; i < row.Length; i++) WriteValue(rs.Types[i], row[i]);
        }
    }

    void WriteTypeInfo(SqlType t)
    {
        switch (t)
        {
            case SqlType.Int: B(0x26); B(4); break;
            case SqlType.BigInt: B(0x26); B(8); break;
            case SqlType.Bit: B(0x68); B(1); break;
            case SqlType.Float: B(0x6D); B(8); break;
            case SqlType.Money: B(0x6E); B(8); break;
            case SqlType.DateTime: B(0x6F); B(8); break;
            // Text columns are always declared as nvarchar with an 8000-byte limit, and WriteValue
            // cuts longer values to 8000 bytes. SQL Server would send max-length columns as PLP
            // data, not truncated.
            default: B(0xE7); U16(8000); outBuf.Write(Collation); break;
        }
    }

    void WriteValue(SqlType t, object v)
    {
        if (v == null || v is DBNull)
        {
            if (t == SqlType.NVarChar) U16(0xFFFF); else B(0);
            return;
        }
        switch (t)
        {
            case SqlType.Int: B(4); I32((int)Values.ToLong(v)); break;
            case SqlType.BigInt: B(8); I64(Values.ToLong(v)); break;
            case SqlType.Bit: B(1); B((byte)(Values.ToLong(v) != 0 ? 1 : 0)); break;
            case SqlType.Float: B(8); outBuf.Write(BitConverter.GetBytes(Values.ToDouble(v))); break;
            case SqlType.Money:
            {
                long m = (long)Math.Round((decimal)Values.ToDouble(v) * 10000m);
                B(8); I32((int)(m >> 32)); I32((int)(m & 0xFFFFFFFF));
                break;
            }
            case SqlType.DateTime:
            {
                var dt = Values.ToDate(v);
                var span = dt - new DateTime(1900, 1, 1);
                B(8); I32((int)Math.Floor(span.TotalDays));
                I32((int)Math.Round((dt - dt.Date).TotalMilliseconds * 0.3));
                break;
            }
            default:
            {
                var bytes = Encoding.Unicode.GetBytes(Values.ToText(v));
                if (bytes.Length > 8000) bytes = bytes[..8000];
                U16(bytes.Length); outBuf.Write(bytes);
                break;
            }
        }
    }

    public void Done(long rowCount, bool select) =>
        WriteDone((byte)(inRpc ? 0xFF : 0xFD), 0x11, select ? 0xC1 : 0xC5, rowCount);

    public void ProcDone() => WriteDone(0xFE, 0x01, 0xE0, 0);

    void WriteDone(byte token, int status, int curCmd, long rowCount)
    {
        if (hadError) { status |= 0x02; hadError = false; }
        lastDone = outBuf.Position;
        B(token); U16(status); U16(curCmd); I64(Math.Max(0, rowCount));
    }

    public void ReturnStatus(int status) { B(0x79); I32(status); }

    public void ReturnValue(int ordinal, Param p, object value)
    {
        B(0xAC); U16(ordinal); BVarChar(p.Name); B(0x01); I32(0); U16(0x0009);
        // A decimal or numeric OUTPUT parameter comes back typed as float, not with the precision
        // and scale it was declared with, as SQL Server would return it.
        var t = p.TypeId switch
        {
            0x26 => p.TypeInfo[1] == 8 ? SqlType.BigInt : SqlType.Int,
            0x68 => SqlType.Bit, 0x6D => SqlType.Float, 0x6E => SqlType.Money, 0x6F => SqlType.DateTime,
            0x6A or 0x6C => SqlType.Float,
            _ => SqlType.NVarChar,
        };
        if (p.TypeId == 0x26 && p.TypeInfo[1] < 4) t = SqlType.Int;
        WriteTypeInfo(t);
        WriteValue(t, value);
    }

    public void Error(string message, int number = 50000)
    {
        var server = "standin";
        hadError = true;
        B(0xAA);
        U16(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4);
        I32(number); B(1); B(16); UsVarChar(message); BVarChar(server); BVarChar(""); I32(1);
    }
}

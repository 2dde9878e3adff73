// Stand-in for SQL Server, for machines where the real one cannot be had: a small TDS server on
// 127.0.0.1 that speaks enough of the protocol for Mono's System.Data.SqlClient (PRELOGIN without
// encryption, LOGIN7 with a SQL login or Integrated Security, SQL batches, RPC: sp_executesql and
// stored procedures by name) and runs the SQL on SQLite (Microsoft.Data.Sqlite).
// Each database (Initial Catalog) is built on first use from <scripts>/<Initial Catalog>.sql, a
// T-SQL subset (see Engine.cs), and kept in <data>/<Initial Catalog>.db.
// Usage: dotnet SqlServer.dll [--port 1433] [--data DIR] [--scripts DIR]
using System.Net;
using System.Net.Sockets;
using System.Text;

namespace SqlServerStandIn;

static class Program
{
    public static string DataDir = Path.Combine(Path.GetTempPath(), "sqlserver-standin"), ScriptsDir = "db";

    static int Main(string[] args)
    {
        int port = 1433;
        for (int i = 0; i < args.Length; i += 2)
        {
            string v = i + 1 < args.Length ? args[i + 1] : null;
            if (v == null) { Console.Error.WriteLine("missing value for " + args[i]); return 2; }
            switch (args[i])
            {
                case "--port": port = int.Parse(v); break;
                case "--data": DataDir = v; break;
                case "--scripts": ScriptsDir = v; break;
                default: Console.Error.WriteLine("usage: SqlServer [--port N] [--data DIR] [--scripts DIR]"); return 2;
            }
        }
        Directory.CreateDirectory(DataDir);
        var listener = new TcpListener(IPAddress.Loopback, port);
        listener.Start();
        Console.WriteLine($"SQL Server stand-in on 127.0.0.1:{port}, data {Path.GetFullPath(DataDir)}, scripts {Path.GetFullPath(ScriptsDir)}");
        while (true)
        {
            var client = listener.AcceptTcpClient();
            new Thread(() => new Session(client).Run()) { IsBackground = true }.Start();
        }
    }
}

/// <summary>An error that goes back to the client as an ERROR token (SqlException).</summary>
class SqlError : Exception
{
    public readonly int Number;
    public SqlError(string message, int number = 50000) : base(message) { Number = number; }
}

/// <summary>Reads the little-endian values of a TDS message.</summary>
class Reader
{
    public readonly byte[] B; public int P;
    public Reader(byte[] b, int p = 0) { B = b; P = p; }
    public bool More => P < B.Length;
    public byte U8() => B[P++];
    public ushort U16() { var v = BitConverter.ToUInt16(B, P); P += 2; return v; }
    public int I32() { var v = BitConverter.ToInt32(B, P); P += 4; return v; }
    public long I64() { var v = BitConverter.ToInt64(B, P); P += 8; return v; }
    public byte[] Bytes(int n) { var v = B.AsSpan(P, n).ToArray(); P += n; return v; }
    public string Ucs(int chars) { var v = Encoding.Unicode.GetString(B, P, chars * 2); P += chars * 2; return v; }

    /// <summary>Reads TYPE_INFO and value of an RPC parameter, of the types that the project's callers
    /// send; returns long, string or null. Dates and GUIDs come back as the text the stand-in stores.</summary>
    public object TypedValue()
    {
        byte t = U8();
        switch (t)
        {
            case 0x26: case 0x68: case 0x6F: case 0x24:                     // INTN, BITN, DATETIMN, GUID
                { U8(); int n = U8(); return n == 0 ? null : Fixed(t, n); }
            case 0xE7:                                                      // NVARCHAR
                {
                    int max = U16(); P += 5;
                    byte[] data;
                    if (max == 0xFFFF) data = Plp();
                    else { int n = U16(); data = n == 0xFFFF ? null : Bytes(n); }
                    return data == null ? null : Encoding.Unicode.GetString(data);
                }
            default: throw new SqlError($"The SQL Server stand-in does not take parameters of TDS type 0x{t:X2}.");
        }
    }

    byte[] Plp()
    {
        ulong total = (ulong)I64(); if (total == ulong.MaxValue) return null;
        var ms = new MemoryStream();
        for (int n; (n = I32()) != 0;) ms.Write(Bytes(n));
        return ms.ToArray();
    }

    object Fixed(byte t, int n)
    {
        switch (t)
        {
            case 0x26: return n == 1 ? (long)U8() : n == 2 ? (long)(short)U16() : n == 4 ? (long)I32() : I64();
            case 0x68: return (long)(U8() != 0 ? 1 : 0);
            case 0x24: return new Guid(Bytes(16)).ToString();
            case 0x6F:
                if (n == 4) { int days = U16(), mins = U16(); return Engine.DateText(new DateTime(1900, 1, 1).AddDays(days).AddMinutes(mins)); }
                { int days = I32(); uint ticks = (uint)I32(); return Engine.DateText(new DateTime(1900, 1, 1).AddDays(days).AddMilliseconds(Math.Round(ticks * 10 / 3.0))); }
        }
        throw new InvalidOperationException();
    }
}

/// <summary>Collects the tokens of one reply.</summary>
class Tokens
{
    public static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 };   // Latin1_General_CI_AS
    readonly MemoryStream ms = new();
    readonly BinaryWriter w;
    int lastDone = -1;
    public Tokens() { w = new BinaryWriter(ms, Encoding.Unicode); }
    public byte[] ToArray() => ms.ToArray();
    public bool EndsWithDone => lastDone >= 0 && lastDone + 10 == ms.Length;

    void BVarchar(string s) { w.Write((byte)s.Length); w.Write(Encoding.Unicode.GetBytes(s)); }

    /// <summary>DONE (0xFD), DONEPROC (0xFE) or DONEINPROC (0xFF); marks the previous one "more".</summary>
    public void Done(byte token, ushort status, ushort curCmd, long count)
    {
        if (lastDone >= 0) { var b = ms.GetBuffer(); b[lastDone] |= 0x01; }
        w.Write(token); lastDone = (int)ms.Position;
        w.Write(status); w.Write(curCmd); w.Write(count);
    }

    public void ReturnStatus(int status) { w.Write((byte)0x79); w.Write(status); }

    public void Error(int number, byte cls, string message, string proc = "")
    {
        var body = new MemoryStream(); var b = new BinaryWriter(body);
        b.Write(number); b.Write((byte)1); b.Write(cls);
        b.Write((ushort)message.Length); b.Write(Encoding.Unicode.GetBytes(message));
        b.Write((byte)7); b.Write(Encoding.Unicode.GetBytes("STANDIN"));
        b.Write((byte)proc.Length); b.Write(Encoding.Unicode.GetBytes(proc));
        b.Write(1);
        w.Write((byte)0xAA); w.Write((ushort)body.Length); w.Write(body.ToArray());
    }

    public void EnvChange(byte type, string now, string old)
    {
        w.Write((byte)0xE3); w.Write((ushort)(3 + 2 * (now.Length + old.Length))); w.Write(type); BVarchar(now); BVarchar(old);
    }

    public void EnvChangeBytes(byte type, byte[] now, byte[] old)
    {
        w.Write((byte)0xE3); w.Write((ushort)(3 + now.Length + old.Length)); w.Write(type);
        w.Write((byte)now.Length); w.Write(now); w.Write((byte)old.Length); w.Write(old);
    }

    public void LoginAck()
    {
        const string name = "SQL Server stand-in";
        w.Write((byte)0xAD); w.Write((ushort)(1 + 4 + 1 + 2 * name.Length + 4));
        w.Write((byte)1); w.Write(new byte[] { 0x74, 0x00, 0x00, 0x04 }); BVarchar(name); w.Write(new byte[] { 11, 0, 0x0B, 0xB8 });
    }

    public void Result(ResultSet rs)
    {
        w.Write((byte)0x81); w.Write((ushort)rs.Names.Count);
        for (int i = 0; i < rs.Names.Count; i++)
        {
            w.Write(0); w.Write((ushort)0x0009);                               // user type; nullable, updatable
            var t = rs.Types[i];
            switch (t)
            {
                case ColType.Int1: w.Write((byte)0x26); w.Write((byte)1); break;
                case ColType.Int2: w.Write((byte)0x26); w.Write((byte)2); break;
                case ColType.Int4: w.Write((byte)0x26); w.Write((byte)4); break;
                case ColType.Int8: w.Write((byte)0x26); w.Write((byte)8); break;
                case ColType.Bit: w.Write((byte)0x68); w.Write((byte)1); break;
                case ColType.Float: w.Write((byte)0x6D); w.Write((byte)8); break;
                case ColType.DateTime: w.Write((byte)0x6F); w.Write((byte)8); break;
                case ColType.Guid: w.Write((byte)0x24); w.Write((byte)16); break;
                case ColType.NVarChar: case ColType.NVarCharMax:
                    w.Write((byte)0xE7); w.Write(t == ColType.NVarChar ? (ushort)8000 : (ushort)0xFFFF); w.Write(Collation); break;
            }
            BVarchar(rs.Names[i]);
        }
        foreach (var row in rs.Rows)
        {
            w.Write((byte)0xD1);
            for (int i = 0; i < row.Length; i++) Value(rs.Types[i], row[i]);
        }
    }

    void Value(ColType t, object v)
    {
        switch (t)
        {
            case ColType.Int1: case ColType.Int2: case ColType.Int4: case ColType.Int8:
                if (v == null) { w.Write((byte)0); break; }
                long l = (long)v;
                if (t == ColType.Int1) { w.Write((byte)1); w.Write((byte)l); }
                else if (t == ColType.Int2) { w.Write((byte)2); w.Write((short)l); }
                else if (t == ColType.Int4) { w.Write((byte)4); w.Write((int)l); }
                else { w.Write((byte)8); w.Write(l); }
                break;
            case ColType.Bit: if (v == null) w.Write((byte)0); else { w.Write((byte)1); w.Write((byte)((bool)v ? 1 : 0)); } break;
            case ColType.Float: if (v == null) w.Write((byte)0); else { w.Write((byte)8); w.Write((double)v); } break;
            case ColType.Guid: if (v == null) w.Write((byte)0); else { w.Write((byte)16); w.Write(((Guid)v).ToByteArray()); } break;
            case ColType.DateTime:
                if (v == null) { w.Write((byte)0); break; }
                var dt = (DateTime)v; int days = (dt.Date - new DateTime(1900, 1, 1)).Days;
                long ticks = (long)Math.Round(dt.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond);
                if (ticks >= 300L * 86400) { days++; ticks = 0; }
                w.Write((byte)8); w.Write(days); w.Write((uint)ticks);
                break;
            case ColType.NVarChar:
                if (v == null) { w.Write((ushort)0xFFFF); break; }
                { var b = Encoding.Unicode.GetBytes((string)v); w.Write((ushort)b.Length); w.Write(b); }
                break;
            case ColType.NVarCharMax:
                if (v == null) { w.Write(ulong.MaxValue); break; }
                {
                    var b = Encoding.Unicode.GetBytes((string)v); w.Write((ulong)b.Length);
                    if (b.Length > 0) { w.Write(b.Length); w.Write(b); }
                    w.Write(0);
                }
                break;
        }
    }
}

/// <summary>One client connection.</summary>
class Session
{
    readonly TcpClient client;
    readonly NetworkStream ns;
    Db db;
    byte packetId;

    public Session(TcpClient c) { client = c; c.NoDelay = true; ns = c.GetStream(); }

    public void Run()
    {
        try
        {
            while (true)
            {
                var (type, data) = ReadMessage();
                if (data == null) break;
                var t = new Tokens();
                switch (type)
                {
                    case 0x12: Send(Prelogin()); continue;
                    case 0x10: if (!Login(data, t)) { Send(t.ToArray()); return; } break;
                    case 0x11: continue;                                      // SSPI continuation: nothing owed
                    case 0x06: t.Done(0xFD, 0x20, 0, 0); break;               // attention
                    case 0x01: lock (db) db.Engine.Batch(Encoding.Unicode.GetString(data, Headers(data), data.Length - Headers(data)), t); break;
                    case 0x03: lock (db) Rpc(data, t); break;
                    default: t.Error(50000, 16, $"The SQL Server stand-in does not take TDS messages of type {type}."); t.Done(0xFD, 2, 0, 0); break;
                }
                Send(t.ToArray());
            }
        }
        catch (IOException) { }
        catch (Exception e) { Console.Error.WriteLine("SQL Server stand-in: " + e); }
        finally { client.Close(); }
    }

    static int Headers(byte[] data) => data.Length >= 4 ? BitConverter.ToInt32(data, 0) : 0;

    (byte, byte[]) ReadMessage()
    {
        var body = new MemoryStream(); var h = new byte[8]; byte type = 0;
        while (true)
        {
            if (!Fill(h)) return (0, null);
            type = h[0]; int len = h[2] << 8 | h[3];
            var part = new byte[len - 8];
            if (!Fill(part)) return (0, null);
            body.Write(part);
            if ((h[1] & 0x01) != 0) return (type, body.ToArray());
        }
    }

    bool Fill(byte[] b)
    {
        for (int got = 0, n; got < b.Length; got += n)
            if ((n = ns.Read(b, got, b.Length - got)) <= 0) return false;
        return true;
    }

    void Send(byte[] payload)
    {
        const int size = 4096 - 8;
        int off = 0;
        do
        {
            int n = Math.Min(size, payload.Length - off); bool last = off + n >= payload.Length;
            var p = new byte[n + 8];
            p[0] = 0x04; p[1] = (byte)(last ? 1 : 0); p[2] = (byte)((n + 8) >> 8); p[3] = (byte)(n + 8); p[6] = ++packetId;
            Buffer.BlockCopy(payload, off, p, 8, n);
            ns.Write(p);
            off += n;
        } while (off < payload.Length);
    }

    static byte[] Prelogin()
    {
        // VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS
        byte[][] data = { new byte[] { 11, 0, 0x0B, 0xB8, 0, 0 }, new byte[] { 0x02 }, new byte[] { 0 }, new byte[0], new byte[] { 0 } };
        var ms = new MemoryStream(); int off = data.Length * 5 + 1;
        for (int i = 0; i < data.Length; i++)
        {
            ms.WriteByte((byte)i); ms.WriteByte((byte)(off >> 8)); ms.WriteByte((byte)off);
            ms.WriteByte(0); ms.WriteByte((byte)data[i].Length); off += data[i].Length;
        }
        ms.WriteByte(0xFF);
        foreach (var d in data) ms.Write(d);
        return ms.ToArray();
    }

    bool Login(byte[] d, Tokens t)
    {
        string Field(int at) { int o = BitConverter.ToUInt16(d, at), n = BitConverter.ToUInt16(d, at + 2); return Encoding.Unicode.GetString(d, o, n * 2); }
        string database = Field(68);
        int packetSize = BitConverter.ToInt32(d, 8);
        try { db = Db.Get(database); }
        catch (Exception e)
        {
            Console.Error.WriteLine("SQL Server stand-in: " + e.Message);
            t.Error(e is SqlError se ? se.Number : 4060, 14, e.Message); t.Done(0xFD, 2, 0, 0);
            return false;
        }
        t.EnvChange(1, db.Name, "master");
        t.EnvChange(2, "us_english", "");
        t.EnvChangeBytes(7, Tokens.Collation, new byte[0]);
        t.LoginAck();
        t.EnvChange(4, (packetSize > 0 ? packetSize : 4096).ToString(), "4096");
        t.Done(0xFD, 0, 0, 0);
        return true;
    }

    void Rpc(byte[] data, Tokens t)
    {
        var r = new Reader(data, Headers(data));
        while (r.More)
        {
            int nameLen = r.U16();
            string proc = nameLen == 0xFFFF ? (r.U16() == 10 ? "sp_executesql" : "?") : r.Ucs(nameLen);
            r.U16();                                                            // option flags
            var args = new List<(string, object)>();
            string error = null;
            while (r.More && r.B[r.P] != 0x80 && r.B[r.P] != 0xFF && r.B[r.P] != 0xFE)
            {
                string name = r.Ucs(r.U8()); r.U8();                          // name, status flags
                try { args.Add((name.Length == 0 ? null : name.StartsWith('@') ? name : "@" + name, r.TypedValue())); }
                catch (SqlError e) { error = e.Message; break; }
            }
            if (error != null) { t.Error(50000, 16, error, proc); t.Done(0xFE, 2, 0, 0); return; }
            db.Engine.Rpc(proc, args, t);
            if (r.More) r.U8();                                                 // batch separator
        }
    }
}

// A stand-in for the SQL Server that this clinic program talks to. It listens on 127.0.0.1, speaks
// the part of the TDS protocol that Mono's System.Data.SqlClient uses (PRELOGIN without encryption,
// LOGIN7, SQL batches, sp_executesql RPCs, transaction requests, attention), and hands the program's
// T-SQL, rewritten by TSql.cs, to one SQLite database file through Microsoft.Data.Sqlite.
//
//   dotnet SqlServerStandIn.dll --port 14333 --db gp.sqlite [--init gp.sql]
//
// --init runs a T-SQL script (batches separated by lines "GO") when the database file does not exist yet.
// Logins: user gp, password gp; any database name is the one SQLite file.
using System.Net;
using System.Net.Sockets;
using System.Text;

namespace SqlServerStandIn;

static class Program
{
    const string User = "gp", Password = "gp";
    static string dbPath;

    static int Main(string[] args)
    {
        int port = 14333;
        string init = null;
        for (int i = 0; i + 1 < args.Length; i += 2)
        {
            switch (args[i])
            {
                case "--port": port = int.Parse(args[i + 1]); break;
                case "--db": dbPath = Path.GetFullPath(args[i + 1]); break;
                case "--init": init = args[i + 1]; break;
                default: return Usage();
            }
        }
        if (dbPath == null || args.Length % 2 != 0) return Usage();
        if (init != null && !File.Exists(dbPath) && !Init(init)) return 1;

        var listener = new TcpListener(IPAddress.Loopback, port);
        listener.Start();
        Console.WriteLine($"listening on 127.0.0.1:{port}");
        while (true)
        {
            var client = listener.AcceptTcpClient();
            new Thread(() => Serve(client)) { IsBackground = true }.Start();
        }
    }

    static int Usage()
    {
        Console.Error.WriteLine("usage: SqlServerStandIn --port 14333 --db <file.sqlite> [--init <script.sql>]");
        return 2;
    }

    static bool Init(string script)
    {
        var batches = new List<string>();
        var sb = new StringBuilder();
        foreach (var line in File.ReadAllLines(script))
        {
            if (line.Trim().Equals("GO", StringComparison.OrdinalIgnoreCase)) { batches.Add(sb.ToString()); sb.Clear(); }
            else sb.AppendLine(line);
        }
        batches.Add(sb.ToString());
        using (var engine = new Engine(dbPath))
        {
            foreach (var batch in batches.Where(b => b.Trim().Length > 0))
            {
                try { engine.RunBatch(batch, null, new NoResults()); }
                catch (SqlError e)
                {
                    Console.Error.WriteLine($"init: {script}: {e.Message}\n--- in batch:\n{batch.Trim()}");
                    engine.Dispose();
                    Microsoft.Data.Sqlite.SqliteConnection.ClearAllPools();
                    foreach (var f in new[] { dbPath, dbPath + "-wal", dbPath + "-shm" }) File.Delete(f);
                    return false;
                }
            }
        }
        return true;
    }

    sealed class NoResults : IResults
    {
        public void Rows(ResultSet rs) { }
        public void Done(byte curCmd, long count) { }
        public void Transaction(bool begun, long descriptor) { }
    }

    // ---- one client connection ----

    static void Serve(TcpClient client)
    {
        client.NoDelay = true;
        Engine engine = null;
        int packetSize = 4096;
        try
        {
            using var stream = client.GetStream();
            while (Read(stream) is (byte type, byte status, byte[] data))
            {
                if ((status & 0x18) != 0) engine?.Reset();   // the pool's reset of a connection
                var w = new TdsWriter(rpc: type == 3);
                switch (type)
                {
                    case 0x12: Send(stream, Prelogin(), packetSize); continue;
                    case 0x10:
                        if (!Login(data, w, ref packetSize)) { Send(stream, w.ToArray(), packetSize); return; }
                        engine = new Engine(dbPath);
                        break;
                    case 0x06:
                        // The attention is only acknowledged, because each request runs to
                        // completion before the next packet is read, so nothing is cancelled,
                        // unlike SQL Server, which stops the running request.
                        w.Done(TdsWriter.DoneAttn, 0, 0);
                        break;
                    case 0x01: case 0x03: case 0x0E:
                        if (engine == null) return;
                        Request(engine, type, data, w);
                        break;
                    default:
                        return;
                }
                Send(stream, w.ToArray(), packetSize);
            }
        }
        catch (IOException) { }
        catch (Exception e) { Console.Error.WriteLine($"connection ended: {e}"); }
        finally
        {
            engine?.Dispose();
            client.Close();
        }
    }

    /// <summary>A SQL batch, an RPC or a transaction manager request, answered into w.</summary>
    static void Request(Engine engine, byte type, byte[] data, TdsWriter w)
    {
        var r = new TdsReader(data);
        r.SkipHeaders();
        ushort final = 0;
        try
        {
            if (type == 0x01) engine.RunBatch(Encoding.Unicode.GetString(data, r.Pos, data.Length - r.Pos), null, w);
            else if (type == 0x0E) Transaction(engine, r, w);
            else Rpc(engine, r, w);
        }
        catch (SqlError e)
        {
            w.Error(e.Number, e.Message);
            final = TdsWriter.DoneError;
        }
        catch (Exception e)
        {
            Console.Error.WriteLine(e);
            w.Error(50000, "SQL Server stand-in: " + e.Message);
            final = TdsWriter.DoneError;
        }
        if (type == 0x03) w.DoneProc(final);
        else w.Done(final, 0, 0);
    }

    static void Rpc(Engine engine, TdsReader r, TdsWriter w)
    {
        int nameLen = r.U16();
        string proc = nameLen == 0xFFFF ? (r.U16() == 10 ? "sp_executesql" : "#proc") : r.Utf16(nameLen);
        r.U16();   // option flags
        var values = new List<(string Name, object Value)>();
        while (r.More && r.Peek is not (0x80 or 0xFF or 0xFE))
        {
            string name = r.BVarChar();
            r.U8();   // status flags
            values.Add((name, r.Value()));
        }
        // Procedures other than sp_executesql, whether sent by name or by another ID such as that
        // of sp_prepexec, end in error 2812 here, while SQL Server runs them.
        if (!proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) || values.Count == 0)
            throw new SqlError(2812, $"Could not find stored procedure '{proc}'.");
        var prms = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
        foreach (var (name, value) in values.Skip(2)) prms[name.StartsWith('@') ? name : "@" + name] = value;
        engine.RunBatch((string)values[0].Value, prms, w);
    }

    static void Transaction(Engine engine, TdsReader r, TdsWriter w)
    {
        int request = r.U16();
        // Only requests 5, 7 and 8 (begin, commit, rollback) are served, while SQL Server also
        // takes the save request 9 and the distributed-transaction requests.
        switch (request)
        {
            case 5: engine.Begin(w); break;
            case 7: engine.Commit(w); break;
            case 8: engine.Rollback(w); break;
            default: throw new SqlError(3933, $"Transaction request {request} is not supported by the stand-in.");
        }
    }

    static bool Login(byte[] d, TdsWriter w, ref int packetSize)
    {
        string Field(int at) => Encoding.Unicode.GetString(d, BitConverter.ToUInt16(d, at), 2 * BitConverter.ToUInt16(d, at + 2));
        int requested = BitConverter.ToInt32(d, 8);
        if (requested >= 512 && requested <= 32767) packetSize = requested;
        string user = Field(40), database = Field(68);
        var pw = new byte[2 * BitConverter.ToUInt16(d, 46)];
        for (int i = 0; i < pw.Length; i++)
        {
            int b = d[BitConverter.ToUInt16(d, 44) + i] ^ 0xA5;
            pw[i] = (byte)((b & 0x0F) << 4 | b >> 4);
        }
        if (user != User || Encoding.Unicode.GetString(pw) != Password)
        {
            w.Error(18456, $"Login failed for user '{user}'.", 14);
            w.Done(TdsWriter.DoneError, 0, 0);
            return false;
        }
        w.LoginAck(database.Length > 0 ? database : "gp", packetSize);
        w.Done(0, 0, 0);
        return true;
    }

    static byte[] Prelogin()
    {
        // VERSION, ENCRYPTION (2 = not supported), INSTOPT, THREADID, MARS, terminator
        var options = new (byte Token, byte[] Data)[]
        {
            (0, new byte[] { 15, 0, 0x07, 0xD0, 0, 0 }), (1, new byte[] { 2 }), (2, new byte[] { 0 }), (3, Array.Empty<byte>()), (4, new byte[] { 0 })
        };
        var head = new MemoryStream();
        var body = new MemoryStream();
        int offset = options.Length * 5 + 1;
        foreach (var (token, data) in options)
        {
            head.WriteByte(token);
            head.WriteByte((byte)((offset + body.Length) >> 8)); head.WriteByte((byte)(offset + body.Length));
            head.WriteByte((byte)(data.Length >> 8)); head.WriteByte((byte)data.Length);
            body.Write(data);
        }
        head.WriteByte(0xFF);
        body.WriteTo(head);
        return head.ToArray();
    }

    // ---- packets ----

    static (byte, byte, byte[])? Read(Stream s)
    {
        var data = new MemoryStream();
        var header = new byte[8];
        byte type = 0, firstStatus = 0;
        for (bool first = true; ; first = false)
        {
            if (!Fill(s, header)) return null;
            int len = header[2] << 8 | header[3];
            var body = new byte[len - 8];
            if (!Fill(s, body)) return null;
            data.Write(body);
            if (first) { type = header[0]; firstStatus = header[1]; }
            if ((header[1] & 1) != 0) return (type, firstStatus, data.ToArray());
        }
    }

    static bool Fill(Stream s, byte[] buf)
    {
        for (int got = 0; got < buf.Length;)
        {
            int n = s.Read(buf, got, buf.Length - got);
            if (n <= 0) return false;
            got += n;
        }
        return true;
    }

    static void Send(Stream s, byte[] payload, int packetSize)
    {
        int max = packetSize - 8, id = 1;
        var packet = new byte[packetSize];
        for (int at = 0; at < payload.Length || at == 0; at += max)
        {
            int n = Math.Min(max, payload.Length - at);
            bool last = at + n >= payload.Length;
            packet[0] = 0x04; packet[1] = (byte)(last ? 1 : 0);
            packet[2] = (byte)((n + 8) >> 8); packet[3] = (byte)(n + 8);
            // The SPID bytes are always zero here, where SQL Server sends the session's process
            // id.
            packet[4] = 0; packet[5] = 0; packet[6] = (byte)id++; packet[7] = 0;
            Buffer.BlockCopy(payload, at, packet, 8, n);
            s.Write(packet, 0, n + 8);
            if (last) break;
        }
    }
}

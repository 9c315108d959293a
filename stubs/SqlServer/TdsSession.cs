// Part of the SQL Server stand-in: one client connection, read and answered in TDS messages.
using System.Net.Sockets;
using System.Text;

namespace SqlServerStandIn;

public sealed class TdsSession
{
    const byte SqlBatch = 1, Rpc = 3, TabularResult = 4, Attention = 6, Login7 = 0x10, PreLogin = 0x12;
    const int MaxPacket = 4096;

    readonly TcpClient client;
    readonly NetworkStream stream;
    readonly Database database;
    uint tdsVersion = 0x74000004;

    public TdsSession(TcpClient client, Database database)
    {
        this.client = client;
        this.database = database;
        stream = client.GetStream();
    }

    public void Run()
    {
        try
        {
            while (ReadMessage(out byte type, out byte[] body))
            {
                switch (type)
                {
                    case PreLogin: Send(PreLoginAnswer()); break;
                    case Login7: Send(LoginAnswer(body)); break;
                    case SqlBatch: Send(BatchAnswer(body)); break;
                    case Rpc: Send(RpcAnswer(body)); break;
                    case Attention: Send(Tokens.Done(0x0020, 0, last: true)); break;
                    default: throw new InvalidDataException($"TDS message type {type} is not handled");
                }
            }
        }
        catch (Exception e) when (e is IOException or SocketException or InvalidDataException)
        {
            Console.Error.WriteLine($"connection closed: {e.Message}");
        }
        finally
        {
            client.Close();
        }
    }

    bool ReadMessage(out byte type, out byte[] body)
    {
        var message = new MemoryStream();
        type = 0;
        var header = new byte[8];
        while (true)
        {
            if (!ReadExactly(header)) { body = null; return false; }
            type = header[0];
            int length = (header[2] << 8) | header[3];
            var payload = new byte[length - 8];
            if (!ReadExactly(payload)) { body = null; return false; }
            message.Write(payload);
            if ((header[1] & 0x01) != 0) break;
        }
        body = message.ToArray();
        return true;
    }

    bool ReadExactly(byte[] buffer)
    {
        int read = 0;
        while (read < buffer.Length)
        {
            int n = stream.Read(buffer, read, buffer.Length - read);
            if (n == 0) return false;
            read += n;
        }
        return true;
    }

    void Send(byte[] body)
    {
        int offset = 0;
        byte packetId = 1;
        do
        {
            int size = Math.Min(MaxPacket - 8, body.Length - offset);
            bool last = offset + size == body.Length;
            var packet = new byte[size + 8];
            packet[0] = TabularResult;
            packet[1] = (byte)(last ? 1 : 0);
            packet[2] = (byte)((size + 8) >> 8);
            packet[3] = (byte)(size + 8);
            // Bytes 4 and 5, the server process id, stay zero, whereas SQL Server puts the
            // session's id there.
            packet[6] = packetId++;
            Array.Copy(body, offset, packet, 8, size);
            stream.Write(packet);
            offset += size;
        } while (offset < body.Length);
    }

    static byte[] PreLoginAnswer()
    {
        // Options: VERSION (6 bytes), ENCRYPTION = not supported, INSTOPT, MARS off.
        byte[] version = { 11, 0, 0x0C, 0x38, 0, 0 };
        var options = new (byte token, byte[] data)[]
        {
            (0, version), (1, new byte[] { 2 }), (2, new byte[] { 0 }), (4, new byte[] { 0 }),
        };
        var answer = new List<byte>();
        int offset = options.Length * 5 + 1;
        foreach (var (token, data) in options)
        {
            answer.Add(token);
            answer.Add((byte)(offset >> 8)); answer.Add((byte)offset);
            answer.Add((byte)(data.Length >> 8)); answer.Add((byte)data.Length);
            offset += data.Length;
        }
        answer.Add(0xFF);
        foreach (var (_, data) in options) answer.AddRange(data);
        return answer.ToArray();
    }

    /// <summary>
    /// Any login is accepted without checking its user or password, and the session always reports
    /// a switch to the fixed database name below, whatever database the client asked for, unlike
    /// SQL Server.
    /// </summary>
    byte[] LoginAnswer(byte[] login)
    {
        tdsVersion = BitConverter.ToUInt32(login, 4);
        var w = new TokenWriter();
        w.EnvChange(1, "facturasc", "master");
        w.CollationChange();
        w.LoginAck(tdsVersion);
        w.Bytes(Tokens.Done(0, 0, last: true));
        return w.ToArray();
    }

    static int SkipAllHeaders(byte[] body)
    {
        // ALL_HEADERS starts with its own total length, which the TDS 7.2+ clients always send.
        return BitConverter.ToInt32(body, 0);
    }

    byte[] BatchAnswer(byte[] body)
    {
        int start = SkipAllHeaders(body);
        string sql = Encoding.Unicode.GetString(body, start, body.Length - start);
        var w = new TokenWriter();
        database.Execute(sql, new Dictionary<string, object>(), w, inProc: false);
        return w.ToArray();
    }

    byte[] RpcAnswer(byte[] body)
    {
        var r = new TdsReader(body, SkipAllHeaders(body));
        int nameLength = r.UInt16();
        string procedure = nameLength == 0xFFFF ? ProcName(r.UInt16()) : r.Unicode(nameLength);
        r.UInt16(); // option flags
        var parameters = new List<(string name, object value)>();
        while (r.Remaining > 0 && r.Peek() != 0xFF && r.Peek() != 0x80)
        {
            string name = r.Unicode(r.Byte());
            r.Byte(); // status flags
            parameters.Add((name, r.TypedValue()));
        }
        var w = new TokenWriter();
        // Only sp_executesql is run; any other procedure gets error 2812, whereas SQL Server runs
        // stored and system procedures by name or id.
        if (procedure != "sp_executesql")
        {
            w.Error(2812, $"Could not find stored procedure '{procedure}'.");
            w.Bytes(Tokens.Done(0x0002, 0, last: true, proc: true));
            return w.ToArray();
        }
        string sql = parameters[0].value as string ?? "";
        var values = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
        foreach (var (name, value) in parameters.Skip(2)) values[name] = value;
        database.Execute(sql, values, w, inProc: true);
        w.ReturnStatus(0);
        w.Bytes(Tokens.Done(0, 0, last: true, proc: true));
        return w.ToArray();
    }

    static string ProcName(int id) => id == 10 ? "sp_executesql" : $"procedure #{id}";
}

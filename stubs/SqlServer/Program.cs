// Stand-in for Microsoft SQL Server, which these machines lack. It listens for the program's
// SqlClient connections, speaks just the part of TDS that they use (PRELOGIN without encryption,
// LOGIN7, SQL batches and sp_executesql RPC requests) and hands the SQL on to SQLite, translated
// by Translator. Usage: SqlServerStandIn <schema.sql> <database file> [port]
using System.Net;
using System.Net.Sockets;

namespace SqlServerStandIn;

public static class Program
{
    public static int Main(string[] args)
    {
        if (args.Length < 2)
        {
            Console.Error.WriteLine("usage: SqlServerStandIn <schema.sql> <database file> [port]");
            return 2;
        }
        System.Text.Encoding.RegisterProvider(System.Text.CodePagesEncodingProvider.Instance);
        int port = args.Length > 2 ? int.Parse(args[2]) : 1433;
        var database = new Database(args[1], args[0]);
        var listener = new TcpListener(IPAddress.Loopback, port);
        listener.Start();
        Console.WriteLine($"listening on 127.0.0.1:{port}");
        while (true)
        {
            TcpClient client = listener.AcceptTcpClient();
            var session = new TdsSession(client, database);
            new Thread(session.Run) { IsBackground = true }.Start();
        }
    }
}

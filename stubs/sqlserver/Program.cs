// SQL Server stand-in: entry point. Listens on 127.0.0.1 (port from the command line, default 1433) and serves each
// TDS client on its own task; the work goes to PostgreSQL (connection from STANDIN_PG).
using System.Net;
using System.Net.Sockets;

namespace SqlServerStandIn
{
    public static class Program
    {
        public static async Task<int> Main(string[] args)
        {
            int port = args.Length > 0 ? int.Parse(args[0]) : 1433;
            var pg = Environment.GetEnvironmentVariable("STANDIN_PG") ?? "Host=127.0.0.1;Port=55432;Username=postgres";
            var interp = new Interpreter(pg + ";Pooling=false;Include Error Detail=true");
            var listener = new TcpListener(IPAddress.Loopback, port);
            listener.Start(200);
            Console.WriteLine($"SQL Server stand-in listening on 127.0.0.1:{port}, PostgreSQL: {pg}");
            while (true)
            {
                var client = await listener.AcceptTcpClientAsync();
                client.NoDelay = true;
                var s = new Session(client) { Interp = interp };
                _ = Task.Run(s.RunAsync);
            }
        }
    }

    public static class Bootstrap
    {
        static string _sql;
        public static string Sql
        {
            get
            {
                if (_sql == null)
                {
                    using var st = typeof(Bootstrap).Assembly.GetManifestResourceStream("Bootstrap.sql");
                    using var r = new StreamReader(st);
                    _sql = r.ReadToEnd();
                }
                return _sql;
            }
        }
    }
}

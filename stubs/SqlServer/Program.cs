// SqlServerStandIn: a stand-in for SQL Server, for machines where SQL Server cannot be had.
//
// It listens on 127.0.0.1 and speaks TDS 7.4 to the managed System.Data.SqlClient of Mono 6.8
// (PRELOGIN without encryption, LOGIN7, SQL batches, RPC sp_executesql with typed parameters),
// and runs what it receives on SQLite (Microsoft.Data.Sqlite), translating the T-SQL at run time:
// [brackets] and dbo., TOP, ISNULL, GETDATE, CONVERT/CAST, DATEPART/DATENAME, '+' on strings and
// dates, 'True'/'False' for bit, IDENTITY with SCOPE_IDENTITY/IDENT_CURRENT, UPDATE ... FROM ...,
// nested joins, IF [NOT] EXISTS ... BEGIN ... END, DECLARE/SET, batches of several statements, and
// the DDL of a schema script (CREATE TABLE/VIEW/INDEX, inline table-valued functions, GO).
// Result columns carry the declared SQL Server types (kept in a catalog from CREATE TABLE); text
// columns compare case-insensitively; SQL errors come back as ERROR tokens (SqlException).
// It knows nothing of any program's tables or queries.
//
//   dotnet run --project stubs/SqlServer -- --port 14330 --db :memory: --script schema.sql [--verbose]
using System.Net;
using System.Net.Sockets;

namespace SqlServerStandIn;

static class Program
{
    static int Main(string[] args)
    {
        int port = 14330; string dbPath = ":memory:"; var scripts = new List<string>(); bool verbose = false;
        for (int i = 0; i < args.Length; i++)
        {
            string a = args[i];
            string Next() => i + 1 < args.Length ? args[++i] : throw new ArgumentException("missing value after " + a);
            switch (a)
            {
                case "--port": port = int.Parse(Next()); break;
                case "--db": dbPath = Next(); break;
                case "--script": scripts.Add(Next()); break;
                case "--verbose": verbose = true; break;
                default:
                    Console.Error.WriteLine("usage: SqlServerStandIn [--port 14330] [--db FILE|:memory:] [--script FILE.sql]... [--verbose]");
                    return 2;
            }
        }
        Engine engine;
        try
        {
            engine = new Engine(dbPath) { Verbose = verbose };
            foreach (var s in scripts) engine.RunScript(File.ReadAllText(s));
        }
        catch (Exception e)
        {
            Console.Error.WriteLine("SqlServerStandIn: " + e.Message);
            return 1;
        }
        var listener = new TcpListener(IPAddress.Loopback, port);
        try { listener.Start(); }
        catch (SocketException e) { Console.Error.WriteLine($"SqlServerStandIn: cannot listen on 127.0.0.1:{port}: {e.Message}"); return 1; }
        Console.WriteLine($"SqlServerStandIn listening on 127.0.0.1:{port} (database {dbPath})");
        Console.Out.Flush();
        while (true)
        {
            var client = listener.AcceptTcpClient();
            client.NoDelay = true;
            new Thread(() =>
            {
                try { new Connection(client, engine).Run(); }
                catch (Exception e) when (e is IOException or SocketException or ObjectDisposedException) { }
                catch (Exception e) { Console.Error.WriteLine("SqlServerStandIn: connection error: " + e); }
                finally { client.Close(); }
            }) { IsBackground = true }.Start();
        }
    }
}

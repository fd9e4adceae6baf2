// SQL Server stand-in (not SQL Server): a small TDS server on 127.0.0.1 for this project's tests and
// tries, keeping each catalog as one SQLite file. Usage:
//   SqlServer --port 14330 --data DIR [--script CATALOG=FILE.sql ...]
// --script creates CATALOG afresh and runs the T-SQL script into it before listening.
using System.Net;
using System.Net.Sockets;
using SqlServerStandIn;

int port = 14330;
string data = "data";
var scripts = new List<(string, string)>();
for (int i = 0; i < args.Length; i++)
{
    switch (args[i])
    {
        case "--port": port = int.Parse(args[++i]); break;
        case "--data": data = args[++i]; break;
        case "--script": var kv = args[++i].Split('=', 2); scripts.Add((kv[0], kv[1])); break;
    }
}
var server = new Server(data);
foreach (var (catalog, file) in scripts)
{
    server.Invalidate(catalog);
    File.Delete(server.CatalogFile(catalog));
    var log = new ScriptLog();
    using (var session = new Session(server, catalog)) session.Execute(File.ReadAllText(file), new List<Param>(), log);
    if (log.Errors > 0) { Console.Error.WriteLine($"{file}: {log.Errors} error(s)"); return 1; }
}
var listener = new TcpListener(IPAddress.Loopback, port);
listener.Start();
Console.WriteLine($"SQL Server stand-in listening on 127.0.0.1,{port}, data in {server.DataDir}");
while (true)
{
    var client = listener.AcceptTcpClient();
    new Thread(() => new TdsSession(client, server).Run()) { IsBackground = true }.Start();
}

/// <summary>Reports a script's errors on the console.</summary>
class ScriptLog : IResponse
{
    public int Errors;
    public void Result(ResultSet rs) { }
    public void Done(long rowCount, bool select) { }
    public void ProcDone() { }
    public void ReturnStatus(int status) { }
    public void ReturnValue(int ordinal, Param p, object value) { }
    public void Error(string message, int number = 50000) { Errors++; Console.Error.WriteLine(message); }
}

// Stand-in for SQL Server (not the real product): entry point of a small TDS server on 127.0.0.1
// that keeps its database in SQLite and creates the schema (db/TpvNet.sql) in a new database at start.
using System;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Threading;

namespace SqlServerStandIn
{
    public static class Program
    {
        public static int Main(string[] args)
        {
            var opt = new Options();
            for (int i = 0; i < args.Length; i++)
            {
                string a = args[i];
                string v = i + 1 < args.Length ? args[i + 1] : null;
                switch (a)
                {
                    case "--port": opt.Port = int.Parse(v); i++; break;
                    case "--user": opt.User = v; i++; break;
                    case "--password": opt.Password = v; i++; break;
                    case "--database": opt.Database = v; i++; break;
                    case "--schema": opt.SchemaFile = v; i++; break;
                    case "--file": opt.DataFile = v; i++; break;
                    case "--quiet": opt.Quiet = true; break;
                    default:
                        Console.Error.WriteLine("usage: SqlServer --port N [--user U --password P] [--database TpvNet] [--schema db/TpvNet.sql] [--file data.db] [--quiet]");
                        return 2;
                }
            }
            if (opt.Port <= 0) { Console.Error.WriteLine("--port is required"); return 2; }
            if (opt.DataFile == null)
                opt.DataFile = Path.Combine(Path.GetTempPath(), "sqlserver-standin-" + opt.Port + ".db");

            var db = new Database(opt);
            db.CreateNew();

            var listener = new TcpListener(IPAddress.Loopback, opt.Port);
            listener.Start();
            Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," + opt.Port + " (database " + opt.Database + ")");
            Console.Out.Flush();
            // stopped with SIGTERM/SIGINT: the database file goes with it
            Action<System.Runtime.InteropServices.PosixSignalContext> stop = c => { try { listener.Stop(); } catch { } db.Delete(); Environment.Exit(0); };
            using var term = System.Runtime.InteropServices.PosixSignalRegistration.Create(System.Runtime.InteropServices.PosixSignal.SIGTERM, stop);
            using var intr = System.Runtime.InteropServices.PosixSignalRegistration.Create(System.Runtime.InteropServices.PosixSignal.SIGINT, stop);
            int spid = 50;
            while (true)
            {
                TcpClient client;
                try { client = listener.AcceptTcpClient(); }
                catch (SocketException) { break; }
                catch (ObjectDisposedException) { break; }
                int id = Interlocked.Increment(ref spid);
                var t = new Thread(() => new Session(client, db, id).Run()) { IsBackground = true };
                t.Start();
            }
            return 0;
        }
    }

    public class Options
    {
        public int Port;
        public string User = "sa";
        public string Password = "";
        public string Database = "TpvNet";
        public string SchemaFile;
        public string DataFile;
        public bool Quiet;
    }
}

// Stand-in for SQL Server (not the real product): entry point of a small TDS server on 127.0.0.1
// that keeps its databases in SQLite and creates each from its schema (db/TpvNet.sql, db/Cocina.sql …)
// in a new database at start.
using System;
using System.Collections.Generic;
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
                    case "--schema":
                        // --schema file (for --database) or --schema name=file (one more database)
                        int eq = v.IndexOf('=');
                        int slash = v.IndexOfAny(new[] { '/', '\\' });
                        if (eq > 0 && (slash < 0 || slash > eq)) opt.Schemas.Add((v.Substring(0, eq), v.Substring(eq + 1)));
                        else opt.SchemaFile = v;
                        i++; break;
                    case "--file": opt.DataFile = v; i++; break;
                    case "--quiet": opt.Quiet = true; break;
                    default:
                        Console.Error.WriteLine("usage: SqlServer --port N [--user U --password P] [--database TpvNet] [--schema db/TpvNet.sql] [--schema Name=db/Other.sql ...] [--file data.db] [--quiet]");
                        return 2;
                }
            }
            if (opt.Port <= 0) { Console.Error.WriteLine("--port is required"); return 2; }
            if (opt.DataFile == null)
                opt.DataFile = Path.Combine(Path.GetTempPath(), "sqlserver-standin-" + opt.Port + ".db");

            opt.Databases.Add(new Database(opt, opt.Database, opt.SchemaFile, opt.DataFile));
            foreach (var (name, file) in opt.Schemas)
                opt.Databases.Add(new Database(opt, name, file, Path.ChangeExtension(opt.DataFile, null) + "-" + name + ".db"));
            foreach (var d in opt.Databases) d.CreateNew();
            var db = opt.Databases[0];

            // Only the loopback address is bound, whereas SQL Server can accept connections on
            // other interfaces.
            var listener = new TcpListener(IPAddress.Loopback, opt.Port);
            listener.Start();
            Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," + opt.Port + " (databases " + string.Join(", ", opt.Databases.ConvertAll(d => d.Name)) + ")");
            Console.Out.Flush();
            // stopped with SIGTERM/SIGINT: the database file goes with it
            Action<System.Runtime.InteropServices.PosixSignalContext> stop = c => { try { listener.Stop(); } catch { } foreach (var d in opt.Databases) d.Delete(); Environment.Exit(0); };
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
        /// <summary>More databases by name, each made from its schema file.</summary>
        public List<(string Name, string File)> Schemas = new List<(string, string)>();
        /// <summary>The databases held, the first (--database) the one a login without another gets.</summary>
        public List<Database> Databases = new List<Database>();

        public Database Find(string name)
        {
            // An empty name or "master" gives the first database held, so this stub has no
            // separate master system database like SQL Server's.
            if (name == "" || string.Equals(name, "master", StringComparison.OrdinalIgnoreCase)) return Databases[0];
            return Databases.Find(d => string.Equals(d.Name, name, StringComparison.OrdinalIgnoreCase));
        }
    }
}

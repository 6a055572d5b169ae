using System;
using System.Data;
using System.Data.SqlClient;
using System.Diagnostics;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Threading;
using Xunit;

namespace Backend.Tests
{
    /// <summary>
    /// The SQL Server stand-in (stubs/SqlServer) as the programs reach it: through System.Data.SqlClient.
    /// .ci/run starts it and names it in SQLSERVER_STANDIN ("127.0.0.1,port"); without that variable the
    /// fixture starts one itself on a free loopback port and stops it afterwards.
    /// </summary>
    public sealed class SqlServerStandInFixture : IDisposable
    {
        public const string User = "usuario";
        public const string Password = "<password>";
        Process _server;
        public string ConnectionString { get; }

        public SqlServerStandInFixture()
        {
            string address = Environment.GetEnvironmentVariable("SQLSERVER_STANDIN");
            if (string.IsNullOrEmpty(address))
            {
                string root = AppDomain.CurrentDomain.BaseDirectory;
                while (root != null && !Directory.Exists(Path.Combine(root, "stubs", "SqlServer"))) root = Path.GetDirectoryName(root);
                Assert.NotNull(root);
                string project = Path.Combine(root, "stubs", "SqlServer");
                string dll = Path.Combine(project, "bin", "Release", "net10.0", "SqlServer.dll");
                if (!File.Exists(dll))
                    Run("dotnet", "build \"" + Path.Combine(project, "SqlServer.csproj") + "\" -c Release -v q -nologo", 300000);
                var l = new TcpListener(IPAddress.Loopback, 0);
                l.Start();
                int port = ((IPEndPoint)l.LocalEndpoint).Port;
                l.Stop();
                var psi = new ProcessStartInfo("dotnet", "\"" + dll + "\" --port " + port + " --user " + User + " --password " + Password +
                    " --schema \"" + Path.Combine(root, "db", "TpvNet.sql") + "\" --quiet")
                { UseShellExecute = false, RedirectStandardOutput = true, RedirectStandardError = true };
                _server = Process.Start(psi);
                Assert.True(_server.StandardOutput.ReadLine()?.Contains("listening") == true, "the stand-in did not start");
                address = "127.0.0.1," + port;
            }
            ConnectionString = "Data Source=" + address + ";Initial Catalog=TpvNet;User ID=" + User + ";Password=" + Password + ";Connect Timeout=15";
        }

        static void Run(string file, string args, int ms)
        {
            using (var p = Process.Start(new ProcessStartInfo(file, args) { UseShellExecute = false }))
                Assert.True(p.WaitForExit(ms) && p.ExitCode == 0, file + " " + args + " failed");
        }

        public void Dispose()
        {
            if (_server == null) return;
            try { _server.Kill(); _server.WaitForExit(5000); } catch (InvalidOperationException) { }
            _server.Dispose();
        }
    }

    public class SqlServerStandInTests : IClassFixture<SqlServerStandInFixture>
    {
        readonly SqlServerStandInFixture _f;
        // codes of this run (Agencias_Transporte.Codigo is decimal(3, 0))
        readonly int _base = 100 + new Random().Next(0, 80) * 10;

        public SqlServerStandInTests(SqlServerStandInFixture f) { _f = f; }

        SqlConnection Open()
        {
            var c = new SqlConnection(_f.ConnectionString);
            c.Open();
            return c;
        }

        void Clean(SqlConnection c)
        {
            var d = new SqlCommand("DELETE FROM [dbo].[Agencias_Transporte] WHERE [Codigo] >= @a AND [Codigo] < @b", c);
            d.Parameters.Add("@a", SqlDbType.Decimal).Value = _base;
            d.Parameters.Add("@b", SqlDbType.Decimal).Value = _base + 10;
            d.ExecuteNonQuery();
        }

        void Insert(SqlConnection c, SqlTransaction tx, int codigo, string nombre, string poblacion)
        {
            var i = new SqlCommand("INSERT INTO [dbo].[Agencias_Transporte] ([Codigo], [Nombre], [Poblacion]) VALUES (@Codigo, @Nombre, @Poblacion)", c, tx);
            i.Parameters.Add(new SqlParameter("@Codigo", SqlDbType.Decimal, 0, ParameterDirection.Input, 3, 0, "Codigo", DataRowVersion.Current, false, null, "", "", ""));
            i.Parameters.Add("@Nombre", SqlDbType.VarChar).Value = nombre;
            i.Parameters.Add("@Poblacion", SqlDbType.VarChar).Value = poblacion;
            i.Parameters["@Codigo"].Value = codigo;
            Assert.Equal(1, i.ExecuteNonQuery());
        }

        [Fact]
        public void ParameterisedSelectReturnsTheRightRows()
        {
            using (var c = Open())
            {
                Clean(c);
                Insert(c, null, _base + 1, "Norte", "Valencia");
                Insert(c, null, _base + 2, "Sur", "Sevilla");
                Insert(c, null, _base + 3, "Levante", "valencia");
                var q = new SqlCommand("SELECT TOP 10 Codigo, ISNULL(Nombre, '') + ' (' + Poblacion + ')' AS Texto FROM dbo.Agencias_Transporte WITH (NOLOCK) " +
                                       "WHERE Poblacion = @Poblacion AND Codigo BETWEEN @Desde AND @Hasta ORDER BY Codigo DESC", c);
                q.Parameters.Add("@Poblacion", SqlDbType.VarChar, 50).Value = "VALENCIA";
                q.Parameters.Add("@Desde", SqlDbType.Decimal).Value = _base;
                q.Parameters.Add("@Hasta", SqlDbType.Decimal).Value = _base + 9;
                var t = new DataTable();
                using (var r = q.ExecuteReader()) t.Load(r);
                Assert.Equal(2, t.Rows.Count);
                Assert.Equal(typeof(decimal), t.Columns["Codigo"].DataType);
                Assert.Equal((decimal)(_base + 3), t.Rows[0]["Codigo"]);
                Assert.Equal("Levante (valencia)", t.Rows[0]["Texto"]);
                Assert.Equal("Norte (Valencia)", t.Rows[1]["Texto"]);
                Clean(c);
            }
        }

        [Fact]
        public void RolledBackTransactionLeavesNothing()
        {
            using (var c = Open())
            {
                Clean(c);
                using (var tx = c.BeginTransaction())
                {
                    Insert(c, tx, _base + 5, "Temporal", "Madrid");
                    Assert.Equal(1, Convert.ToInt32(new SqlCommand("SELECT COUNT(*) FROM Agencias_Transporte WHERE Codigo = " + (_base + 5), c, tx).ExecuteScalar()));
                    tx.Rollback();
                }
                using (var other = Open())
                    Assert.Equal(0, Convert.ToInt32(new SqlCommand("SELECT COUNT(*) FROM Agencias_Transporte WHERE Codigo = " + (_base + 5), other).ExecuteScalar()));
            }
        }

        [Fact]
        public void DataAdapterFillsAndWritesBackInsertUpdateDelete()
        {
            using (var c = Open())
            {
                Clean(c);
                var da = new SqlDataAdapter();
                da.SelectCommand = new SqlCommand("SELECT Codigo, Nombre, Poblacion FROM dbo.Agencias_Transporte WHERE Codigo >= @Desde AND Codigo < @Hasta", c);
                da.SelectCommand.Parameters.Add("@Desde", SqlDbType.Decimal).Value = _base;
                da.SelectCommand.Parameters.Add("@Hasta", SqlDbType.Decimal).Value = _base + 10;
                da.InsertCommand = new SqlCommand("INSERT INTO [dbo].[Agencias_Transporte] ([Codigo], [Nombre], [Poblacion]) VALUES (@Codigo, @Nombre, @Poblacion);\r\n" +
                                                  "SELECT Codigo, Nombre, Poblacion FROM Agencias_Transporte WHERE (Codigo = @Codigo)", c);
                da.InsertCommand.Parameters.Add(new SqlParameter("@Codigo", SqlDbType.Decimal, 0, ParameterDirection.Input, 3, 0, "Codigo", DataRowVersion.Current, false, null, "", "", ""));
                da.InsertCommand.Parameters.Add(new SqlParameter("@Nombre", SqlDbType.VarChar, 0, "Nombre"));
                da.InsertCommand.Parameters.Add(new SqlParameter("@Poblacion", SqlDbType.VarChar, 0, "Poblacion"));
                da.UpdateCommand = new SqlCommand("UPDATE [dbo].[Agencias_Transporte] SET [Nombre] = @Nombre WHERE (([Codigo] = @Original_Codigo) AND " +
                                                  "((@IsNull_Nombre = 1 AND [Nombre] IS NULL) OR ([Nombre] = @Original_Nombre)));\r\n" +
                                                  "SELECT Codigo, Nombre, Poblacion FROM Agencias_Transporte WHERE (Codigo = @Original_Codigo)", c);
                da.UpdateCommand.Parameters.Add(new SqlParameter("@Nombre", SqlDbType.VarChar, 0, "Nombre"));
                da.UpdateCommand.Parameters.Add(new SqlParameter("@Original_Codigo", SqlDbType.Decimal, 0, ParameterDirection.Input, 3, 0, "Codigo", DataRowVersion.Original, false, null, "", "", ""));
                da.UpdateCommand.Parameters.Add(new SqlParameter("@IsNull_Nombre", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "Nombre", DataRowVersion.Original, true, null, "", "", ""));
                da.UpdateCommand.Parameters.Add(new SqlParameter("@Original_Nombre", SqlDbType.VarChar, 0, ParameterDirection.Input, 0, 0, "Nombre", DataRowVersion.Original, false, null, "", "", ""));
                da.DeleteCommand = new SqlCommand("DELETE FROM [dbo].[Agencias_Transporte] WHERE (([Codigo] = @Original_Codigo))", c);
                da.DeleteCommand.Parameters.Add(new SqlParameter("@Original_Codigo", SqlDbType.Decimal, 0, ParameterDirection.Input, 3, 0, "Codigo", DataRowVersion.Original, false, null, "", "", ""));

                var t = new DataTable();
                da.Fill(t);
                Assert.Equal(0, t.Rows.Count);
                t.Rows.Add(_base + 7, "Rapido", "Bilbao");
                Assert.Equal(1, da.Update(t));

                var again = new DataTable();
                da.Fill(again);
                Assert.Equal(1, again.Rows.Count);
                Assert.Equal("Rapido", again.Rows[0]["Nombre"]);
                again.Rows[0]["Nombre"] = "Urgente";
                Assert.Equal(1, da.Update(again));
                var check = new DataTable();
                da.Fill(check);
                Assert.Equal("Urgente", check.Rows[0]["Nombre"]);

                // a row changed by someone else since the fill: the optimistic update finds nothing
                again.Rows[0]["Nombre"] = "Otro";
                var stale = check.Copy();
                stale.Rows[0]["Nombre"] = "Tarde";
                Assert.Equal(1, da.Update(again));
                Assert.Throws<DBConcurrencyException>(() => da.Update(stale));

                check.Rows[0].Delete();
                Assert.Equal(1, da.Update(check));
                var end = new DataTable();
                da.Fill(end);
                Assert.Equal(0, end.Rows.Count);
            }
        }
    }
}

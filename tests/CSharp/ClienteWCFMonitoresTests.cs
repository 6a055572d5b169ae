/*
 * Tests EmisorWCFMonitores against a real ICocina service hosted in-process. The constructor seeds
 * a kitchen data set with one order line, wraps it in ClsCocina, and opens that service over
 * net.tcp on a free loopback port. It then lists the service in a connections table, next to an
 * inactive entry. Each test builds its own emitter from that table and either queries order 57 of
 * terminal 3 or pushes a line state change, checking the answer or the hosted data set. xUnit
 * creates a fresh instance per test, so every test gets its own host and port, and Dispose closes
 * that host afterwards.
 */
using System;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.ServiceModel;
using System.Threading;
using CapaDatosCocina;
using CapaUtil.CompartidoTPV_Y_MonitorCocina;
using ClienteWCFMonitores;
using Xunit;

namespace Backend.Tests
{
    // ClienteWCFMonitores: a kitchen monitor asks the other monitors (their ICocina service over
    // WCF net.tcp) for an order's state and tells them when one of its lines changes state. Here the
    // other monitor is the kitchen's own service (CapaDatosCocina ClsCocina) on loopback.
    public class ClienteWCFMonitoresTests : IDisposable
    {
        /// <summary>
        /// These identify the single order seeded in the hosted monitor; queries and the state
        /// change both use them, so they must match the header row built in Envio.
        /// </summary>
        private const int TERMINAL = 3, COMANDA = 57;
        /// <summary>
        /// Owned by the hosted ClsCocina; UnCambioDeEstadoLlegaAlOtroMonitor reads it directly to
        /// see what the service applied.
        /// </summary>
        private readonly DsMonitorCocina dsOtroMonitor = new DsMonitorCocina();
        private readonly ServiceHost host;
        private readonly DsConfigCocina.ConexionesDataTable conexiones = new DsConfigCocina.ConexionesDataTable();

        public ClienteWCFMonitoresTests()
        {
            int puerto = PuertoLibre();
            var config = new DsConfigCocina.ConfiguracionMonitorDataTable().NewConfiguracionMonitorRow();
            config.ComportamientoCambios = 0;
            config.BorrarMesasFacturadas = true;
            config.NombreParaTPV = "Cocina barra";
            // Nine level rows, 1 through 9, exist before ActualizarComanda loads the order into
            // this data set.
            for (byte nivel = 1; nivel <= 9; nivel++) dsOtroMonitor.NivelPlatos.AddNivelPlatosRow(nivel, "", 0, 0);
            var cocina = new ClsCocina(dsOtroMonitor, config);
            // The order is loaded before the host opens, so every query in every test finds it.
            cocina.ActualizarComanda(Envio(), 2);

            var binding = new NetTcpBinding { MaxReceivedMessageSize = 67108864 };
            binding.Security.Mode = SecurityMode.None;
            // The host is given this one ClsCocina object, so every call reaches the same instance
            // and its dsOtroMonitor.
            host = new ServiceHost(cocina, new Uri("net.tcp://127.0.0.1:" + puerto + "/"));
            host.AddServiceEndpoint(typeof(ICocina), binding, "");
            host.Open();

            // The active row points at the host's port; its name "Cocina barra" is what the
            // emitter reports back as IdEmisor.
            conexiones.AddConexionesRow(1, (int)ClsMonitorCocina.TipoConexion.WCFComunicacionEstado, "127.0.0.1:" + puerto, "Cocina barra", puerto, true);
            // An inactive monitor is not asked.
            conexiones.AddConexionesRow(2, (int)ClsMonitorCocina.TipoConexion.WCFComunicacionEstado, "127.0.0.1:1", "Apagado", 1, false);
        }

        public void Dispose()
        {
            // Close waits up to two seconds; if it throws, Abort tears the host down instead.
            try { host.Close(TimeSpan.FromSeconds(2)); } catch { host.Abort(); }
        }

        private static int PuertoLibre()
        {
            // Port 0 lets the OS choose a free port; stopping the listener releases it for the
            // caller.
            var l = new TcpListener(IPAddress.Loopback, 0);
            l.Start();
            int p = ((IPEndPoint)l.LocalEndpoint).Port;
            l.Stop();
            return p;
        }

        private static DsCocina Envio()
        {
            var ds = new DsCocina();
            DateTime ahora = DateTime.Now;
            // The header row carries TERMINAL and COMANDA, the keys the tests query and update.
            ds.Cocina_Cabecera.AddCocina_CabeceraRow(1, (int)CapaUtil.zClsImpresion.TiposEnvioCocina.Normal, 2, 1, 4, "TERRAZA", 12, TERMINAL, "CAJA", COMANDA,
                ahora.Date, 1, ahora, 7, "ANA", 7, "ANA", 2, 0, "", 0, "", "", "", 0, "", "", "", "", "", 0, "", "", 1, ahora, 0, "", "");
            ds.Cocina_Nivel.AddCocina_NivelRow(1, 1);
            ds.Cocina_Lineas.AddCocina_LineasRow(1, 1, 1, 2, 2, "TORTILLA", "TORTILLA", 0, 0, true, false, false, 0, 0);
            return ds;
        }

        [Fact]
        public void ElEstadoDeUnaComandaLlegaDeLosMonitoresActivos()
        {
            using (var emisor = new EmisorWCFMonitores(conexiones, null))
            {
                // Only the active connection is asked, so exactly one header row comes back.
                DsEmisionCocina ds = emisor.DameEstadoDeLacomandaAsync(COMANDA, TERMINAL).Result;

                Assert.Equal("Cocina barra", ds.Cabecera.Single().IdEmisor);
                Assert.Equal("TORTILLA", ds.Lineas.Single().Descripcion);
            }
        }

        // Each query opens its own channel to the other monitor; the monitor keeps answering query after query.
        [Fact]
        public void ElOtroMonitorSigueRespondiendoConsultaTrasConsulta()
        {
            using (var emisor = new EmisorWCFMonitores(conexiones, null))
            {
                // Forty queries in a row, each allowed 20 seconds, show the service keeps
                // answering as channels are opened one after another.
                for (int i = 1; i <= 40; i++)
                {
                    var consulta = emisor.DameEstadoDeLacomandaAsync(COMANDA, TERMINAL);
                    Assert.True(consulta.Wait(TimeSpan.FromSeconds(20)), "query " + i + " got no answer");
                    Assert.Equal("Cocina barra", consulta.Result.Cabecera.Single().IdEmisor);
                }
            }
        }

        [Fact]
        public void UnCambioDeEstadoLlegaAlOtroMonitor()
        {
            // The row comes from a separate data set and carries only the keys, the new state and
            // 4 minutes; the hosted data set must take these values.
            var linea = new DsMonitorCocina().ComandasLineas.NewComandasLineasRow();
            linea.Terminal = TERMINAL; linea.Num_Comanda = COMANDA; linea.Linea = 1; linea.LineaMenu = 0;
            linea.EstadoLinea = (short)EstadosLineaComandaMonitorCocina.Pasada; linea.MinutosDesdeAltaHastaPasado = 4;

            using (var emisor = new EmisorWCFMonitores(conexiones, null))
                emisor.EnviarCambioEstado(linea);

            var enElOtro = dsOtroMonitor.ComandasLineas.Single();
            // Polls up to 600 times at 50 ms, about 30 seconds, because the change can land in
            // dsOtroMonitor after EnviarCambioEstado returns.
            for (int i = 0; i < 600 && (enElOtro.EstadoLinea != (short)EstadosLineaComandaMonitorCocina.Pasada || enElOtro.MinutosDesdeAltaHastaPasado != 4); i++) Thread.Sleep(50);
            Assert.Equal((short)EstadosLineaComandaMonitorCocina.Pasada, enElOtro.EstadoLinea);
            Assert.Equal((short)4, enElOtro.MinutosDesdeAltaHastaPasado);
        }

        [Fact]
        public void UnMonitorQueNoRespondeSeMarcaComoErrorDeConexion()
        {
            // Both rows are replaced by one active row on a port freed just before, where nothing
            // listens.
            conexiones.Rows.Clear();
            conexiones.AddConexionesRow(1, (int)ClsMonitorCocina.TipoConexion.WCFComunicacionEstado, "127.0.0.1:" + PuertoLibre(), "Caida", 0, true);
            using (var emisor = new EmisorWCFMonitores(conexiones, null))
            {
                DsEmisionCocina ds = emisor.DameEstadoDeLacomandaAsync(COMANDA, TERMINAL).Result;
                // When the monitor cannot be reached, the reported emitter name is its configured
                // name followed by " -> #Error Conexión#".
                Assert.Equal("Caida -> #Error Conexión#", ds.Cabecera.Single().IdEmisor);
            }
        }
    }
}

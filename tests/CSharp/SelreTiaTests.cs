using System;
using System.Net;
using CapaDatosRestEntrega;
using LantaZa.WebLink_Enums;
using VisorEntregaDatos;
using Xunit;

namespace Backend.Tests
{
    // SelreTia is a WPF program: its view models, its proxies of the order states and its colour
    // utilities all hold WPF types (Brush, Color, Visibility), which Mono lacks, so none of them runs
    // here. What the monitor offers the terminals, the order-state service that
    // CapaUtil.ClienteRESTMonitorDeEntrega posts to, touches no WPF type and is tested on loopback.
    public class SelreTiaTests
    {
        [Fact]
        public void ElMonitorGuardaElEstadoQuePublicaUnTerminalYLoMuevePorNumeroDeComanda()
        {
            var servidor = new RestFull_Server("Servidor estados comanda", new LogEnNULL());
            servidor.Configuracion();
            Assert.Equal("", servidor.Iniciar());
            try
            {
                using (var cliente = new CapaUtil.ClienteRESTMonitorDeEntrega("127.0.0.1", null, "monitor"))
                {
                    Assert.True(cliente.ResetEstados(new System.Collections.Generic.List<LantaZa.EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega>()));
                    Assert.True(cliente.SetEstado(57, 2, EnumEstadoEntrega.PreparacionIniciada));
                    Assert.True(cliente.SetEstado(57, 2, EnumEstadoEntrega.PreparacionFinalizada));

                    var estado = Assert.Single(cliente.GetAllEstados());
                    Assert.Equal(57m, estado.NumComanda);
                    Assert.Equal(EnumEstadoEntrega.PreparacionFinalizada, estado.Estado);
                    Assert.Equal(EnumEstadoEntrega.PreparacionFinalizada, cliente.GetEstado(57, 2).Estado);
                }
            }
            finally
            {
                servidor.Parar();
            }
        }

        [Fact]
        public void ElMonitorRechazaUnaPeticionSinElTokenDelCliente()
        {
            var servidor = new RestFull_Server("Servidor estados comanda", new LogEnNULL());
            servidor.Configuracion();
            Assert.Equal("", servidor.Iniciar());
            try
            {
                using (var wc = new WebClient())
                {
                    wc.Headers[HttpRequestHeader.ContentType] = "application/json";
                    var ex = Assert.Throws<WebException>(() => wc.UploadString($"http://127.0.0.1:{RestFull_Server.PUERTO_DEFECTO}/MonitorEstados/1.0/Reset", "[]"));
                    Assert.Equal(HttpStatusCode.Unauthorized, ((HttpWebResponse)ex.Response).StatusCode);
                }
            }
            finally
            {
                servidor.Parar();
            }
        }
    }
}

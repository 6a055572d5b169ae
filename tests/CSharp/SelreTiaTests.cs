using System;
using System.Collections.Generic;
using System.Net;
using CapaDatosRestEntrega;
using LantaZa.EstadoEntrega_Comandos_InOut;
using LantaZa.WebLink_Enums;
using Newtonsoft.Json;
using VisorEntregaDatos;
using Xunit;

namespace Backend.Tests
{
    // 045 SelreTia is a WPF program: its view models, its proxies of the order states and its colour
    // utilities all hold WPF types (Brush, Color, Visibility), which Mono lacks, so none of them runs
    // here. What the monitor offers the terminals, the order-state service that
    // CapaUtil.ClienteRESTMonitorDeEntrega posts to, touches no WPF type and is tested on loopback.
    public class SelreTiaTests
    {
        static string Post(string comando, object datos)
        {
            using (var wc = new WebClient { BaseAddress = "http://127.0.0.1:" + RestFull_Server.PUERTO_DEFECTO, Encoding = System.Text.Encoding.UTF8 })
            {
                wc.Headers[HttpRequestHeader.ContentType] = "application/json";
                return wc.UploadString("MonitorEstados/1.0/" + comando, JsonConvert.SerializeObject(datos));
            }
        }

        [Fact]
        public void ElMonitorGuardaElEstadoQuePublicaUnTerminalYLoMuevePorNumeroDeComanda()
        {
            var servidor = new RestFull_Server("Servidor estados comanda", new LogEnNULL());
            servidor.Configuracion();
            Assert.Equal("", servidor.Iniciar());
            try
            {
                Post("Reset", new List<wsInOutEstadoVisualEntrega>());
                Post("Set", new wsInOutEstadoVisualEntrega(Guid.Empty, 2, 57, EnumEstadoEntrega.PreparacionIniciada));
                Post("Set", new wsInOutEstadoVisualEntrega(Guid.Empty, 2, 57, EnumEstadoEntrega.PreparacionFinalizada));

                var todos = JsonConvert.DeserializeObject<List<wsInOutEstadoVisualEntrega>>(Post("GetAll", ""));
                var estado = Assert.Single(todos);
                Assert.Equal(57m, estado.NumComanda);
                Assert.Equal(EnumEstadoEntrega.PreparacionFinalizada, estado.Estado);
                Assert.NotEqual(Guid.Empty, estado.Id);
            }
            finally
            {
                servidor.Parar();
            }
        }
    }
}

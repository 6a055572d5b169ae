/*
 * Tests three libraries through their public entry points. The uploader test starts the facade
 * with no agent library present. It then copies in a first numbered library at run time, and later
 * meets a newer one while it is still half-written. At each stage it reads both the facade's log
 * file and what a local export server received for the store. The gateway tests read and write the
 * payment models with System.Text.Json web options. The carta and payment tests pack and unpack
 * through Paqueteria, and check that nested typed nodes, a long card number and translated payment
 * texts come back as expected.
 */
using System;
using System.Collections.Generic;
using System.Configuration;
using System.Diagnostics;
using System.IO;
using System.Threading;
using Xunit;

namespace Backend.Tests
{
    // PriraRex: the facade that loads the newest BDPAgent_<n>.dll (BDPAgent) in its own AppDomain
    // and forwards each call to the uploader that library's factory makes; BDPAgent logs each transaction
    // and exports it over HTTP to the upload server (the stand-in in stubs/BDPExportServer on loopback,
    // address from App.config). Until a library is present, calls are logged (PriraRexLog.txt) as failed.
    public class PriraRexTests
    {
        [Fact]
        public void UploaderSendsTransactionsOnceAgentLibraryIsPresent()
        {
            // Removes agent libraries left by an earlier run, so the facade begins with none and
            // the first call fails as asserted below.
            foreach (var file in Directory.GetFiles(".", "BDPAgent_*.dll"))
                File.Delete(file);
            // File.Delete does nothing when a file is absent, so a first run passes, and the log
            // checks below see only this run's lines.
            foreach (var file in new[] { "TransLog.txt", "BatchId.txt", "PriraRexLog.txt" })
                File.Delete(file);
            // The export server listens on the address in the BDPAgent.ExportUrl app setting and
            // keeps what it receives per store; disposing it at the end stops it.
            using (var server = new BDPExportServer.ExportServer(ConfigurationManager.AppSettings["BDPAgent.ExportUrl"]))
            {
                var uploader = PriraRex.FENVIVIADataUploaderFactory.CreateUploader("company-1", "store-1", "term-1");
                var emp = new PriraRex.BDPInterface.EmpInfo { EmpName = "Ana", EmpId = 7 };
                // Without a library this call is logged as failed instead of throwing, and it is
                // never sent later, so the server's list starts with the T4 check.
                uploader.OpenTableCheck("room-1", "T1", Guid.NewGuid(), emp, "POS1");
                string log;
                // Opened with FileShare.ReadWrite because the facade may still hold the log open
                // for writing; a read that asks for exclusive sharing could fail.
                using (var stream = new FileStream("PriraRexLog.txt", FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
                using (var reader = new StreamReader(stream))
                    log = reader.ReadToEnd();
                Assert.Contains("No BDPAgent library present", log);
                Assert.Contains("OpenTableCheck failed", log);

                // Copying the built agent in under the BDPAgent_1 name is all it takes: the facade
                // finds the file itself, so the loop polls PostTestRequest every 200 ms until it
                // answers 200 or 20 s pass.
                File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BDPAgent.dll"), "BDPAgent_1.dll");
                var watch = Stopwatch.StartNew();
                while (uploader.PostTestRequest().Code != 200 && watch.Elapsed < TimeSpan.FromSeconds(20))
                    Thread.Sleep(200);

                var checkId = Guid.NewGuid();
                uploader.OpenTableCheck("room-1", "T4", checkId, emp, "POS1");
                uploader.AddUpdateItems(checkId, new List<PriraRex.BDPInterface.Item>
                    { new PriraRex.BDPInterface.Item { ItemId = "12", ItemName = "Caña", Price = 2.5m } }, emp, "POS1");

                List<object> received;
                // The stopwatch is not restarted, so this 40 s bound also counts the time spent in
                // the wait above.
                while ((received = server.Received("store-1")).Count < 2 && watch.Elapsed < TimeSpan.FromSeconds(40))
                    Thread.Sleep(200);

                Assert.Equal(2, received.Count);
                // The server hands back each transaction as a Dictionary<string, object>, with
                // nested objects as dictionaries and arrays as object[]; Convert.ToInt32 accepts
                // whichever numeric type the parsed Type value holds.
                var open = (Dictionary<string, object>)received[0];
                Assert.Equal((int)BDPAgent.TransactionModel.TransType.OpenTableCheck, Convert.ToInt32(open["Type"]));
                Assert.Equal("T4", open["TableId"]);
                Assert.Equal(checkId.ToString(), open["CheckId"]);
                Assert.Equal("Ana", ((Dictionary<string, object>)open["Emp"])["EmpName"]);
                var items = (Dictionary<string, object>)received[1];
                Assert.Equal((int)BDPAgent.TransactionModel.TransType.AddUpdateItems, Convert.ToInt32(items["Type"]));
                Assert.Equal("Caña", ((Dictionary<string, object>)((object[])items["Items"])[0])["ItemName"]);
                Assert.Equal(200, uploader.GetLastServerOpStatus().Code);

                // A newer library met while it is still being copied in fails to load; once it is whole, the
                // next check loads it and the uploader sends again.
                var library = File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BDPAgent.dll"));
                // The newer file now exists but stays empty and held with FileShare.None while the
                // facade finds it, so loading it fails.
                using (var copying = new FileStream("BDPAgent_2.dll", FileMode.Create, FileAccess.Write, FileShare.None))
                {
                    watch.Restart();
                    // Waits for the log to name BDPAgent_2.dll, showing the facade has met the
                    // newer file, before checking that sends now fail rather than staying on
                    // BDPAgent_1.
                    while (!ReadLog().Contains("BDPAgent: BDPAgent_2.dll") && watch.Elapsed < TimeSpan.FromSeconds(20))
                        Thread.Sleep(200);
                    Assert.NotEqual(200, uploader.PostTestRequest().Code);
                    // Writing all the bytes, then closing the stream at the end of this block,
                    // makes the file whole and readable for the next check.
                    copying.Write(library, 0, library.Length);
                }
                watch.Restart();
                while (uploader.PostTestRequest().Code != 200 && watch.Elapsed < TimeSpan.FromSeconds(20))
                    Thread.Sleep(200);
                Assert.Equal(200, uploader.PostTestRequest().Code);

                var nextCheckId = Guid.NewGuid();
                // The T5 check must arrive as the third entry, showing that sends resumed through
                // the newly loaded library.
                uploader.OpenTableCheck("room-1", "T5", nextCheckId, emp, "POS1");
                while ((received = server.Received("store-1")).Count < 3 && watch.Elapsed < TimeSpan.FromSeconds(40))
                    Thread.Sleep(200);
                Assert.Equal(3, received.Count);
                Assert.Equal(nextCheckId.ToString(), ((Dictionary<string, object>)received[2])["CheckId"]);
            }
        }

        /// <summary>
        /// Reads the whole log with the same sharing mode as above, so it works while the facade is
        /// writing.
        /// </summary>
        static string ReadLog()
        {
            using (var stream = new FileStream("PriraRexLog.txt", FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            using (var reader = new StreamReader(stream))
                return reader.ReadToEnd();
        }
    }
}

namespace Backend.Tests
{
    using DominioCustomerAndFood.Almacenamiento.Entidades.Carta;
    using DominioCustomerAndFood.Almacenamiento.Estructuras;
    using DominioCustomerAndFood.Almacenamiento.Transporte;
    using DominioCustomerAndFood.Factories;
    using PasarelasModel.GlobalPayments;

    // PasarelasModel: the payment gateway's request and response models, as the gateway
    // client (CapaDatosProcesos) reads and writes them with System.Text.Json and web options.
    public class PasarelasModelTests
    {
        /// <summary>
        /// The model's Additional and TransData properties are named differently from
        /// additionalData and transactionData in the JSON, so the model's own name mapping must
        /// carry them; otherwise Additional stays null and the IsDCC assert throws.
        /// </summary>
        [Fact]
        public void GatewayResponseIsReadFromJson()
        {
            var json = "{\"amount\":1250,\"transactionId\":\"T-77\",\"transactionType\":\"SALE\",\"result\":0,\"status\":1," +
                       "\"currencyCode\":\"EUR\",\"transactionNumber\":\"240101000123\"," +
                       "\"additionalData\":{\"transactionData\":{\"isDCC\":true,\"type\":\"Sale\"}}}";

            var response = System.Text.Json.JsonSerializer.Deserialize<PaymentResponse>(json, System.Text.Json.JsonSerializerOptions.Web);

            Assert.Equal(1250, response.Amount);
            Assert.Equal("T-77", response.TransactionId);
            // transactionNumber is a JSON string, so its digits come back exactly as written.
            Assert.Equal("240101000123", response.TransactionNumber);
            Assert.True(response.Additional.TransData.IsDCC);
            Assert.Equal("Sale", response.Additional.TransData.Type);
        }

        [Fact]
        public void PaymentRequestIsWrittenWithTheGatewayNames()
        {
            // Only Amount and TransactionId are set; the paymentApp and currencyCode values
            // asserted below must come from the request model's own defaults.
            var request = new PaymentRequestParams { Amount = 990, TransactionId = "T-78" };

            // Web options write property names in camelCase, which is what the Contains checks
            // expect.
            var json = System.Text.Json.JsonSerializer.Serialize(request, System.Text.Json.JsonSerializerOptions.Web);

            Assert.Contains("\"amount\":990", json);
            Assert.Contains("\"transactionId\":\"T-78\"", json);
            Assert.Contains("\"paymentApp\":\"comercia\"", json);
            Assert.Contains("\"currencyCode\":\"EUR\"", json);
        }
    }

    // DominioCustomerAndFood: the carta travels between point of sale and web app packed by
    // Paqueteria (JSON with type names, optionally zipped); it must come back whole.
    public class DominioCustomerAndFoodTests
    {
        [Fact]
        public void CartaSurvivesPackingAndUnpacking()
        {
            // The factory's test carta holds one department node with one article under it, priced
            // 9.5, with three comments in its grouping profile.
            var carta = FactoryDatosCarta_Test.DameEstructuraConfiguracionCartaTest();
            var paqueteria = new Paqueteria(true);

            var paquete = paqueteria.EmpaquetarToString(carta);
            // Only the root type is given; the IsType checks pass only if each node's Entidad
            // comes back as its concrete type, which the packed type names carry.
            var vuelta = paqueteria.DesempaquetarFromString<EstructuraConfiguracionCarta>(paquete);

            var departamento = Assert.Single(vuelta.DatosConfiguracionCarta.DatosNodos);
            Assert.Equal("Hamburguesas", Assert.IsType<DatosConfiguracionDepartamento>(departamento.Entidad).Nombre);
            var articulo = Assert.IsType<DatosConfiguracionArticulo>(Assert.Single(departamento.Subnodos).Entidad);
            Assert.Equal(9.5, articulo.Precio);
            Assert.Equal(3, articulo.PerfilAgrupacionesComentarios.Comentarios.Count);
        }

        [Fact]
        public void ElNumeroDeTarjetaDeDieciseisCifrasLlegaEntero()
        {
            // 9999999999999995 is above 2^53, so any pass through a double would change it;
            // comparing after a cast to long catches that.
            var consulta = new DominioCustomerAndFood.Conexion.Consultas.InPagarComanda
            {
                Tarjeta = new DominioCustomerAndFood.PasarelaDePago.DatosTarjeta { NumeroTarjeta = 9999999999999995L }
            };
            var paqueteria = new Paqueteria(true);

            var vuelta = paqueteria.DesempaquetarFromString<DominioCustomerAndFood.Conexion.Consultas.InPagarComanda>(paqueteria.EmpaquetarToString(consulta));

            Assert.Equal(9999999999999995L, (long)vuelta.Tarjeta.NumeroTarjeta);
        }

        [Fact]
        public void LosTextosDeTerminosYCondicionesSeTraducenComoLosDemasDelPago()
        {
            // Each entry gives an id, a key, a language and a text; every key is tied here to one
            // property, so a property that reads the wrong key or language fails its assert.
            var traducciones = DominioCustomerAndFood.Configuraciones.Traducciones.ConfiguracionTraducciones.New(new[]
            {
                DominioCustomerAndFood.Configuraciones.Traducciones.ConfiguracionTraduccion.New("1", "415", "en", "Payment refunded"),
                DominioCustomerAndFood.Configuraciones.Traducciones.ConfiguracionTraduccion.New("2", "416", "en", "Please accept the terms"),
                DominioCustomerAndFood.Configuraciones.Traducciones.ConfiguracionTraduccion.New("3", "417", "en", "I accept the terms"),
            });
            var recursos = new DominioCustomerAndFood.Recursos.RecursosPasarelaDePago();

            recursos.CargarTraducciones(traducciones, "en");

            Assert.Equal("Payment refunded", recursos.TextoPagoReembolsado);
            Assert.Equal("Please accept the terms", recursos.TextoAcepteLosTerminosYCondiciones);
            Assert.Equal("I accept the terms", recursos.TextoAceptoLosTerminosYCondiciones);
        }
    }
}

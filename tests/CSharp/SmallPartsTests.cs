using System;
using System.Collections.Generic;
using System.Configuration;
using System.Diagnostics;
using System.IO;
using System.Threading;
using Xunit;

namespace Backend.Tests
{
    // 001_BDPAgent: the data uploader logs each transaction to its trans-log and exports it over HTTP
    // to the upload server (here the stand-in in stubs/BDPExportServer on loopback, address from App.config).
    public class BDPAgentTests
    {
        static readonly BDPExportServer.ExportServer Server =
            new BDPExportServer.ExportServer(ConfigurationManager.AppSettings["BDPAgent.ExportUrl"]);

        static readonly Lazy<BDPAgent.BDPInterface.INCRDataUploader> Uploader =
            new Lazy<BDPAgent.BDPInterface.INCRDataUploader>(() =>
            {
                File.Delete("TransLog.txt");
                File.Delete("BatchId.txt");
                GC.KeepAlive(Server);
                return BDPAgent.FENVIVIADataUploaderFactory.CreateUploader("company-1", "store-1");
            });

        [Fact]
        public void TransactionIsLoggedAndExported()
        {
            var checkId = Guid.NewGuid();
            var emp = new PriraRex.BDPInterface.EmpInfo { EmpName = "Ana", EmpId = 7 };

            Uploader.Value.OpenTableCheck("room-1", "T4", checkId, emp, "POS1");

            Assert.Contains(checkId.ToString(), File.ReadAllText("TransLog.txt"));

            var watch = Stopwatch.StartNew();
            List<object> received;
            while ((received = Server.Received("store-1")).Count == 0 && watch.Elapsed < TimeSpan.FromSeconds(20))
                Thread.Sleep(200);

            var trans = Assert.IsType<Dictionary<string, object>>(Assert.Single(received));
            Assert.Equal((int)BDPAgent.TransactionModel.TransType.OpenTableCheck, Convert.ToInt32(trans["Type"]));
            Assert.Equal("T4", trans["TableId"]);
            Assert.Equal("store-1", trans["StoreId"]);
            Assert.Equal("Ana", ((Dictionary<string, object>)trans["Emp"])["EmpName"]);
            Assert.Equal(200, Uploader.Value.GetLastServerOpStatus().Code);
        }

        [Fact]
        public void TestRequestReachesServer()
        {
            var result = Uploader.Value.PostTestRequest();

            Assert.Equal(200, result.Code);
        }
    }

    // 039_PriraRex: the facade that loads the newest BDPAgent_<n>.dll; with none present, calls are
    // logged (log4net, PriraRexLog.txt) as failed instead of reaching the caller as exceptions.
    public class PriraRexTests
    {
        [Fact]
        public void CallWithoutAgentLibraryIsLogged()
        {
            var uploader = PriraRex.FENVIVIADataUploaderFactory.CreateUploader("company-1", "store-1", "term-1");
            Assert.NotNull(uploader);

            uploader.OpenTableCheck("room-1", "T1", Guid.NewGuid(), new PriraRex.BDPInterface.EmpInfo { EmpName = "Ana" }, "POS1");

            string log;
            using (var stream = new FileStream("PriraRexLog.txt", FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            using (var reader = new StreamReader(stream))
                log = reader.ReadToEnd();
            Assert.Contains("No BDPAgent library present", log);
            Assert.Contains("OpenTableCheck failed", log);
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

    // 044_PasarelasModel: the payment gateway's request and response models, as the gateway
    // client (008) reads and writes them with System.Text.Json and web options.
    public class PasarelasModelTests
    {
        [Fact]
        public void GatewayResponseIsReadFromJson()
        {
            var json = "{\"amount\":1250,\"transactionId\":\"T-77\",\"transactionType\":\"SALE\",\"result\":0,\"status\":1," +
                       "\"currencyCode\":\"EUR\",\"transactionNumber\":\"240101000123\"," +
                       "\"additionalData\":{\"transactionData\":{\"isDCC\":true,\"type\":\"Sale\"}}}";

            var response = System.Text.Json.JsonSerializer.Deserialize<PaymentResponse>(json, System.Text.Json.JsonSerializerOptions.Web);

            Assert.Equal(1250, response.Amount);
            Assert.Equal("T-77", response.TransactionId);
            Assert.Equal("240101000123", response.TransactionNumber);
            Assert.True(response.Additional.TransData.IsDCC);
            Assert.Equal("Sale", response.Additional.TransData.Type);
        }

        [Fact]
        public void PaymentRequestIsWrittenWithTheGatewayNames()
        {
            var request = new PaymentRequestParams { Amount = 990, TransactionId = "T-78" };

            var json = System.Text.Json.JsonSerializer.Serialize(request, System.Text.Json.JsonSerializerOptions.Web);

            Assert.Contains("\"amount\":990", json);
            Assert.Contains("\"transactionId\":\"T-78\"", json);
            Assert.Contains("\"paymentApp\":\"comercia\"", json);
            Assert.Contains("\"currencyCode\":\"EUR\"", json);
        }
    }

    // 015_DominioCustomerAndFood: the carta travels between point of sale and web app packed by
    // Paqueteria (JSON with type names, optionally zipped); it must come back whole.
    public class DominioCustomerAndFoodTests
    {
        [Fact]
        public void CartaSurvivesPackingAndUnpacking()
        {
            var carta = FactoryDatosCarta_Test.DameEstructuraConfiguracionCartaTest();
            var paqueteria = new Paqueteria(true);

            var paquete = paqueteria.EmpaquetarToString(carta);
            var vuelta = paqueteria.DesempaquetarFromString<EstructuraConfiguracionCarta>(paquete);

            var departamento = Assert.Single(vuelta.DatosConfiguracionCarta.DatosNodos);
            Assert.Equal("Hamburguesas", Assert.IsType<DatosConfiguracionDepartamento>(departamento.Entidad).Nombre);
            var articulo = Assert.IsType<DatosConfiguracionArticulo>(Assert.Single(departamento.Subnodos).Entidad);
            Assert.Equal(9.5, articulo.Precio);
            Assert.Equal(3, articulo.PerfilAgrupacionesComentarios.Comentarios.Count);
        }
    }
}

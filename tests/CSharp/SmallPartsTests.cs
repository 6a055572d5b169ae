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

/*
 * Runs the RenverelNet bridge as a separate process under script and talks to it over its named
 * pipes, as its host does. Bridge starts the program with a fresh key, collects its output for
 * assert messages and opens the host end of the pipe pair. Its Send method retries until the
 * program answers. HostDatabase registers handlers on that same host end for the database commands
 * the bridge sends back, keeping the chain and the records in memory. The tests cover echo and
 * finalize, configuration gating invoice registration, and registration followed by cloud sync to
 * a local tax agency service.
 */
using System.Diagnostics;
using VellaLio.Taxes;
using VellaLio.Taxes.ES;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.SharedRenverelNet;
using VellaLio.Taxes.SharedRenverelNet.DTOs;
using VellaLio.Taxes.SharedRenverelNet.DTO2s;
using System.Security.Cryptography.X509Certificates;
using VeriFactuServiceStandIn;
using VellaLio.Taxes.SharedRenverelNet.LogUtils;
using VellaLio.Taxes.SharedRenverelNet.NamedPipe;
using Xunit;

namespace Backend.Tests.Net
{
    public class RenverelNetTests
    {
        /// <summary>
        /// Newtonsoft-based serialization for the host end and the database handlers.
        /// </summary>
        class JsonSerialization : ICmdSerialization
        {
            public string SerializeObject(object obj) => Newtonsoft.Json.JsonConvert.SerializeObject(obj);
            public T DeserializeObject<T>(string value) => Newtonsoft.Json.JsonConvert.DeserializeObject<T>(value);
        }

        // The bridge program started as its host starts it: with a pipe key and a log path. It waits on the
        // console's keys, so it runs under a terminal (script), as the host's console gives it.
        sealed class Bridge : IDisposable
        {
            readonly Process process;
            /// <summary>
            /// Collects the stdout and stderr lines of script and the bridge, used only to explain
            /// failed asserts.
            /// </summary>
            readonly System.Text.StringBuilder output = new System.Text.StringBuilder();
            readonly string log;
            public readonly NamedPipeDuplexCMD Host;

            /// <summary>
            /// Optional extra environment for the child, applied after DOTNET_ROOT so it can
            /// override it.
            /// </summary>
            public Bridge(IDictionary<string, string> environment = null)
            {
                string dir = AppContext.BaseDirectory;
                // A fresh key per bridge, t plus eight hex digits of a GUID, gives each bridge its
                // own pipes and log file.
                string key = "t" + Guid.NewGuid().ToString("N").Substring(0, 8);
                log = Path.Combine(Path.GetTempPath(), "renverel-" + key + ".log");
                string runtimeDir = System.Runtime.InteropServices.RuntimeEnvironment.GetRuntimeDirectory();

                // script runs the command on a pseudo-terminal: -q quiet, -f flush, -e pass on the
                // child's exit code, -c the command, and /dev/null discards the typescript.
                var psi = new ProcessStartInfo("script")
                {
                    UseShellExecute = false,
                    RedirectStandardInput = true,
                    RedirectStandardOutput = true,
                    RedirectStandardError = true,
                    WorkingDirectory = dir,
                };
                // The command is one shell string with each argument single-quoted: the program,
                // the key argument it reads its pipe key from, and its log path.
                foreach (var a in new[] { "-qfec", $"'{Path.Combine(dir, "RenverelNet")}' 'One->Net<-->{key}' 'Log= {log}'", "/dev/null" })
                    psi.ArgumentList.Add(a);
                // The runtime directory is <root>/shared/Microsoft.NETCore.App/<version>, so three
                // levels up is the install root that the RenverelNet apphost needs to find the
                // runtime.
                psi.Environment["DOTNET_ROOT"] = Path.GetFullPath(Path.Combine(runtimeDir, "..", "..", ".."));
                foreach (var e in environment ?? new Dictionary<string, string>()) psi.Environment[e.Key] = e.Value;

                process = Process.Start(psi);
                // Both handlers append under the same lock that Output takes, since they run on
                // other threads.
                process.OutputDataReceived += (_, e) => { lock (output) output.AppendLine(e.Data); };
                process.ErrorDataReceived += (_, e) => { lock (output) output.AppendLine(e.Data); };
                // Reading both streams asynchronously keeps the child's output pipes from filling
                // and blocking it.
                process.BeginOutputReadLine();
                process.BeginErrorReadLine();

                // The program names its pipes from the key as it reads it from the first argument.
                string pipeKey = "Net" + key;
                // The host end is built before the program is up; Send retries until the program's
                // side answers.
                Host = new NamedPipeDuplexCMD(CommandInfo.PipeOneToNet(pipeKey), CommandInfo.PipeNetToOne(pipeKey), new JsonSerialization(), new LogNeutro());
            }

            public string Output { get { lock (output) return output.ToString(); } }
            public bool HasExited => process.HasExited;
            public bool WaitForExit(int ms) => process.WaitForExit(ms);

            // Sends a command, retrying while the program is still starting (bounded).
            public (R, string) Send<R, T>(T cmd, string id) where R : class
            {
                (R answer, string error) = (null, "");
                // Up to 30 s in all: each try waits 5 s for an answer, then pauses 300 ms, and the
                // loop stops early once the process has exited.
                var until = DateTime.UtcNow.AddSeconds(30);
                while (answer == null && DateTime.UtcNow < until && !process.HasExited)
                {
                    (answer, error) = Host.EjecutaComandoRemoto<R, T>(cmd, id, 5000);
                    if (answer == null) Thread.Sleep(300);
                }
                // The output is appended even on success, since the error text serves only as an
                // assert message.
                return (answer, error + " / " + Output);
            }

            public void Dispose()
            {
                // The pipe end closes first, then the whole process tree is killed, taking script
                // and the bridge under it.
                Host.Dispose();
                if (!process.HasExited) process.Kill(entireProcessTree: true);
                process.WaitForExit(5000);
                process.Dispose();
                // A starting bridge ends any other one still running: wait until this one is gone (bounded).
                for (int i = 0; i < 50 && Process.GetProcessesByName("RenverelNet").Length > 0; i++) Thread.Sleep(200);
                File.Delete(log);
            }
        }

        // RenverelNet: the bridge answers a command sent through its pipe, and a finalize command ends it.
        [Fact]
        public void BridgeAnswersThroughItsPipeAndEndsOnFinalize()
        {
            using var bridge = new Bridge();

            var (answer, error) = bridge.Send<CmdEcho_OUT, CmdEcho_IN>(new CmdEcho_IN { EchoIn = "hola" }, CommandInfo.ID_ComandoEcho);
            // A null answer means no reply came within Send's bounds; the error then carries the
            // program's output.
            Assert.True(answer != null, error);
            Assert.Equal("hola", answer.EchoOut);
            Assert.Equal("", answer.ErrorCodigo);

            var (done, doneError) = bridge.Send<CmdFinalizar_OUT, CmdFinalizar_IN>(
                new CmdFinalizar_IN { Finalizar = true, AccionDebug = false }, CommandInfo.ID_ComandoFinalizar);
            Assert.True(done != null, doneError);
            Assert.Equal("", done.ErrorCodigo);
            // The finalize reply comes back before the program exits; the process must then end
            // within 15 s.
            Assert.True(bridge.WaitForExit(15000), "the bridge did not end: " + bridge.Output);
        }

        // RenverelNet: configured with a seller, the bridge registers the seller's invoices; before configuration it
        // refuses to.
        [Fact]
        public void BridgeRegistersInvoicesOnceConfigured()
        {
            using var bridge = new Bridge();
            var invoice = Invoice(7);

            // Before configuration the bridge still replies, so the answer is not null, but it
            // carries a non-empty ErrorCodigo.
            var (refused, refusedError) = bridge.Send<CmdRegistroAlta_OUT, CmdRegistroAlta_IN>(invoice, CommandInfo.ID_ComandoRegistroAlta);
            Assert.True(refused != null, refusedError);
            Assert.NotEqual("", refused.ErrorCodigo);

            var (config, configError) = bridge.Send<CmdConfig_OUT, CmdConfig_IN>(new CmdConfig_IN
            {
                VersionRenverelNet = "1.0", OwnerID = "OWNER", InstallationID = "INST1",
                SellerConfigs = new List<SellerConfig>
                {
                    new SellerConfig
                    {
                        // Tax control is off for this seller, so the later registration reports
                        // ConControlFiscal false.
                        TaxRegionID = TaxRegionID.AEAT_PENINSULA_BALEARES, SellerNIF = "12345678Z", Name = "EMISOR DE PRUEBAS",
                        Type = InvoiceIssuerType.LegalEntity, RegimenIvaID = RegimenIvaID.T01_RegimenGeneral,
                        TaxControlEnabled = false, TaxControlStartDate = new DateTime(2025, 1, 1), TaxSendingMode = TaxSendingMode.Pruebas,
                    },
                },
            }, CommandInfo.ID_ComandoConfig);
            Assert.True(config != null, configError);
            Assert.True(config.ErrorCodigo == "", config.ErrorCodigo + " " + config.ErrorDescripcion);

            var (registered, registeredError) = bridge.Send<CmdRegistroAlta_OUT, CmdRegistroAlta_IN>(invoice, CommandInfo.ID_ComandoRegistroAlta);
            Assert.True(registered != null, registeredError);
            Assert.True(registered.ErrorCodigo == "", registered.ErrorCodigo + " " + registered.ErrorDescripcion);
            Assert.False(registered.ConControlFiscal);
        }
            // What the host keeps for the bridge in its database: the chain and the records, answered through the pipe.
        class HostDatabase
        {
            /// <summary>
            /// Records and Chain are read and written from the pipe's handler threads, so every
            /// handler takes the lock on Records for both.
            /// </summary>
            public readonly List<TaxRegistryDTO> Records = new List<TaxRegistryDTO>();
            public ChainingDTO Chain;

            /// <summary>
            /// Adapts a lambda into a pipe command handler under the given command id, with JSON
            /// serialization.
            /// </summary>
            class Handler<R, T> : CmdFunction<R, T> where R : class
            {
                readonly string name; readonly Func<T, R> run;
                public Handler(string name, Func<T, R> run) { this.name = name; this.run = run; }
                public override string Name => name;
                protected override ICmdSerialization CmdSerialization { get; } = new JsonSerialization();
                public override R Execute(T cmd) => run(cmd);
            }

            public void Serve(NamedPipeDuplexCMD host)
            {
                host.AddProcesadorComandoRemoto(new Handler<CmdChainingInfoGET_OUT, CmdChainingInfoGET_IN>(CommandInfo.ID_ComandoChainingInfoGET, c =>
                {
                    // Until the bridge sets a chain, the answer is a new one with ID 0 for the
                    // installation and seller asked about.
                    lock (Records) return new CmdChainingInfoGET_OUT { ChainingDTO = Chain ?? new ChainingDTO { ID = 0, InstallationID = c.InstallationID, SellerNIF = c.SellerNIF } };
                }));
                host.AddProcesadorComandoRemoto(new Handler<CmdSimple_OUT, ChainingDTO>(CommandInfo.ID_ComandoChainingInfoSET, c =>
                {
                    // The stored chain gets ID 1 and is the very object received, so later reads
                    // return it exactly as set.
                    lock (Records) { c.ID = 1; Chain = c; }
                    return new CmdSimple_OUT();
                }));
                host.AddProcesadorComandoRemoto(new Handler<CmdSimple_OUT, TaxRegistryDTO>(CommandInfo.ID_ComandoTaxRegistry_DB_Add, r =>
                {
                    // IDs follow the list length, 1 for the first record, so the save handler
                    // below can find each record by ID.
                    lock (Records) { r.ID = Records.Count + 1; Records.Add(r); }
                    return new CmdSimple_OUT();
                }));
                host.AddProcesadorComandoRemoto(new Handler<CmdTaxRegistry_DB_Load_OUT, CmdTaxRegistry_DB_Load_IN>(CommandInfo.ID_ComandoTaxRegistry_DB_Load, q =>
                {
                    // A pending value of 1 asks only for pending records; any other value returns
                    // all records of the seller.
                    lock (Records) return new CmdTaxRegistry_DB_Load_OUT { Lista = Records.Where(r => r.SellerNIF == q.sellerNIF && (q.pending != 1 || r.Pending)).ToList() };
                }));
                host.AddProcesadorComandoRemoto(new Handler<CmdTaxRegistry_DB_Save_OUT, CmdTaxRegistry_DB_Save_IN>(CommandInfo.ID_ComandoTaxRegistry_DB_Save, q =>
                {
                    lock (Records)
                        foreach (var r in q.Lista) Records[Records.FindIndex(x => x.ID == r.ID)] = r;
                    return new CmdTaxRegistry_DB_Save_OUT();
                }));
            }
        }

        // RenverelNet: configured for a seller under VERI*FACTU (its certificate in the user's store), the bridge registers an
        // invoice (the record goes to the host's database, chained) and on cloud sync submits the pending records to
        // the tax agency (the stand-in), saving each record with the agency's answer.
        [Fact]
        public void BridgeSubmitsRegisteredInvoicesOnCloudSync()
        {
            // On Unix, .NET keeps the user's personal certificate store as PFX files named by
            // thumbprint under ~/.dotnet/corefx/cryptography/x509stores/my, so pointing the
            // bridge's HOME here puts the test certificate in its store.
            string home = Path.Combine(Path.GetTempPath(), "renverel-home-" + Guid.NewGuid().ToString("N").Substring(0, 8));
            var cert = VellaLioTaxesTests.Certificate();
            string store = Path.Combine(home, ".dotnet", "corefx", "cryptography", "x509stores", "my");
            Directory.CreateDirectory(store);
            File.WriteAllBytes(Path.Combine(store, cert.Thumbprint + ".pfx"), cert.Export(X509ContentType.Pfx));

            using var agency = new VeriFactuService(VellaLioTaxesTests.FreePort());
            try
            {
                // The bridge gets the temporary HOME, the local agency's URL and a system id
                // through its environment.
                using var bridge = new Bridge(new Dictionary<string, string> { ["HOME"] = home, ["VELLALIO_VERIFACTU_URL"] = agency.Url, ["VELLALIO_VERIFACTU_SYSTEM_ID"] = "01" });
                var db = new HostDatabase();
                // The database handlers go on before configuration, so the bridge's database
                // commands are answered from the start.
                db.Serve(bridge.Host);

                var (config, configError) = bridge.Send<CmdConfig_OUT, CmdConfig_IN>(new CmdConfig_IN
                {
                    VersionRenverelNet = "1.0", OwnerID = "OWNER", InstallationID = "INST1",
                    SellerConfigs = new List<SellerConfig>
                    {
                        new SellerConfig
                        {
                            TaxRegionID = TaxRegionID.AEAT_PENINSULA_BALEARES, SellerNIF = "12345678Z", Name = "EMISOR DE PRUEBAS",
                            Type = InvoiceIssuerType.LegalEntity, RegimenIvaID = RegimenIvaID.T01_RegimenGeneral,
                            TaxControlEnabled = true, TaxControlTestMode = true, TaxControlStartDate = new DateTime(2025, 1, 1),
                            TaxSendingMode = TaxSendingMode.Pruebas, DefaultCertSerialNumber = cert.SerialNumber,
                        },
                    },
                }, CommandInfo.ID_ComandoConfig);
                Assert.True(config != null, configError);
                Assert.True(config.ErrorCodigo == "", config.ErrorCodigo + " " + config.ErrorDescripcion);

                var (registered, registeredError) = bridge.Send<CmdRegistroAlta_OUT, CmdRegistroAlta_IN>(Invoice(7), CommandInfo.ID_ComandoRegistroAlta);
                Assert.True(registered != null, registeredError);
                Assert.True(registered.ErrorCodigo == "", registered.ErrorCodigo + " " + registered.ErrorDescripcion);
                // With tax control on, the reply carries a QR text and the record reaches the host
                // as pending.
                Assert.True(registered.ConControlFiscal);
                Assert.NotEqual("", registered.QR);
                var record = Assert.Single(db.Records);
                Assert.True(record.Pending);
                // The chain the bridge stored has the new record's hash as its previous document
                // hash, so the next invoice chains onto this one.
                Assert.Equal(record.Hash, db.Chain.PreviousDocHash);

                var (synced, syncError) = bridge.Send<CmdCloudSync_OUT, CmdCloudSync_IN>(
                    new CmdCloudSync_IN { SellerNIF = "12345678Z", TaxSendingMode = TaxSendingMode.None }, CommandInfo.ID_ComandoCloudSync);
                Assert.True(synced != null, syncError);
                Assert.True(synced.ErrorCodigo == "", synced.ErrorCodigo + " " + synced.ErrorDescripcion);

                // Cloud sync sends one request, and it holds the pending record's hash.
                Assert.Single(agency.Requests);
                Assert.Contains(record.Hash, agency.Requests[0]);
                // There is still one record, because the save replaced it by ID; it is no longer
                // pending and carries the agency's tracking code.
                var saved = Assert.Single(db.Records);
                Assert.False(saved.Pending);
                Assert.StartsWith("SI", saved.CloudTrackingCode);
            }
            finally
            {
                // The bridge is declared inside try, so it is disposed, and its process gone,
                // before the temporary home is deleted.
                Directory.Delete(home, true);
            }
        }

        /// <summary>
        /// A simplified, unidentified invoice with one line of 2 × 1.50, VAT included at 10 %: 3.00
        /// / 1.10 = 2.727…, which rounds to a base of 2.73 and leaves 0.27 VAT.
        /// </summary>
        static CmdRegistroAlta_IN Invoice(int number) => new CmdRegistroAlta_IN
        {
            FacturaInfo = new FraCoreInfo
            {
                NIF_Emisor = "12345678Z",
                TipoDocumento = FiscalDocumentTypeID.FacturaSimplificadaNoIdentificada,
                Serie = "T", Numero = number, Descripcion = "Venta",
                FechaEmision = DateTimeOffset.Now, FechaOperacion = DateTimeOffset.Now,
                Lineas =
                {
                    new FraCoreInfo_Linea
                    {
                        Descripcion = "Café", Cantidad = 2, Precio = 1.50m, IVA_Incluido = true, PorcentajeIVA = 10,
                        Total_Sin_Dto_Linea = 3m, Total_Real_Linea = 3m, ProductoServicio = ProductOrService.Product,
                        IvaModo = ModoOperacionIvaID.T00_NoExentaSinInversionSujetoPasivo, IvaRegimen = RegimenIvaID.T01_RegimenGeneral,
                    },
                },
                DesgloseIva = { new FraCoreInfo_DesgloseIva { BaseImponible = 2.73m, PorcentajeIVA = 10, CuotaIVA = 0.27m } },
                ImporteTotal = 3m,
            },
        };
    }
}

/*
 * Tests VellaLio pieces inside one process. The pipe tests build two NamedPipeDuplexCMD ends on a
 * fresh pair of pipe names, giving the names to each end in opposite order. They register an echo
 * handler on one end and call it from the other, once normally and once with the handler held past
 * the caller's timeout. The remaining tests check how results gather messages, that the HTTP
 * client config can turn certificate checks off, and how invoice types are classified.
 */
using System;
using System.Diagnostics;
using System.IO;
using VellaLio.Infrastructure;
using VellaLio.Taxes;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.SharedRenverelNet;
using VellaLio.Taxes.SharedRenverelNet.DTOs;
using VellaLio.Taxes.SharedRenverelNet.NamedPipe;
using Xunit;

namespace Backend.Tests
{
    public class VellaLioTests
    {
        /// <summary>
        /// Newtonsoft-based serialization given to both pipe ends and to the handler, so every side
        /// reads what the others write.
        /// </summary>
        class JsonSerialization : ICmdSerialization
        {
            public string SerializeObject(object obj) => Newtonsoft.Json.JsonConvert.SerializeObject(obj);
            public T DeserializeObject<T>(string value) => Newtonsoft.Json.JsonConvert.DeserializeObject<T>(value);
        }

        /// <summary>
        /// Answers the echo command with its input upper-cased, so an answer of HOLA shows this
        /// handler ran.
        /// </summary>
        class EchoFunction : CmdFunction<CmdEcho_OUT, CmdEcho_IN>
        {
            readonly ICmdSerialization serialization = new JsonSerialization();
            public override string Name => CommandInfo.ID_ComandoEcho;
            protected override ICmdSerialization CmdSerialization => serialization;
            public override CmdEcho_OUT Execute(CmdEcho_IN cmd) => new CmdEcho_OUT { EchoOut = cmd.EchoIn.ToUpperInvariant() };
        }

        /// <summary>
        /// Each call gives vl plus the first ten hex digits of a new GUID, so no two tests share
        /// pipe names.
        /// </summary>
        static string PipeKey() => "vl" + Guid.NewGuid().ToString("N").Substring(0, 10);

        // VellaLioTaxesSharedRenverelNet: a command goes through the named-pipe client to the other side's server and is answered.
        [Fact]
        public void NamedPipeCommandIsAnswered()
        {
            var key = PipeKey();
            var a = CommandInfo.PipeNetToOne(key);
            var b = CommandInfo.PipeOneToNet(key);
            var log = new VellaLio.Taxes.SharedRenverelNet.LogUtils.LogNeutro();
            // The two ends get the same names in opposite order, so each end's sending pipe is the
            // other end's receiving pipe.
            using (var server = new NamedPipeDuplexCMD(a, b, new JsonSerialization(), log))
            using (var client = new NamedPipeDuplexCMD(b, a, new JsonSerialization(), log))
            {
                // The handler is registered before any call; the running flag is checked with the
                // end's own error text as the assert message.
                server.AddProcesadorComandoRemoto(new EchoFunction());
                Assert.True(server.ServerEnFuncionamiento, server.ServerMensajeError);

                var (answer, error) = client.EjecutaComandoRemoto<CmdEcho_OUT, CmdEcho_IN>(
                    new CmdEcho_IN { EchoIn = "hola" }, CommandInfo.ID_ComandoEcho, CommandInfo.Timeout_ComandoEcho);

                Assert.Equal("", error);
                Assert.Equal("HOLA", answer.EchoOut);

                // An id that no handler serves yields a null answer and a non-empty error rather
                // than an exception.
                var (none, unknown) = client.EjecutaComandoRemoto<CmdEcho_OUT, CmdEcho_IN>(
                    new CmdEcho_IN { EchoIn = "x" }, "CmdNoSuch", CommandInfo.Timeout_ComandoEcho);
                Assert.Null(none);
                Assert.NotEqual("", unknown);
            }
        }

        // VellaLioTaxesSharedRenverelNet: a command whose answer doesn't come within the caller's time ends with the response-timeout error.
        [Fact]
        public void NamedPipeCommandNotAnsweredInTimeTimesOut()
        {
            var key = PipeKey();
            var a = CommandInfo.PipeNetToOne(key);
            var b = CommandInfo.PipeOneToNet(key);
            var log = new VellaLio.Taxes.SharedRenverelNet.LogUtils.LogNeutro();
            using (var answering = new System.Threading.ManualResetEventSlim())
            using (var server = new NamedPipeDuplexCMD(a, b, new JsonSerialization(), log))
            using (var client = new NamedPipeDuplexCMD(b, a, new JsonSerialization(), log))
            {
                server.AddProcesadorComandoRemoto(new SlowEchoFunction(answering));
                Assert.True(server.ServerEnFuncionamiento, server.ServerMensajeError);

                var (answer, error) = client.EjecutaComandoRemoto<CmdEcho_OUT, CmdEcho_IN>(
                    new CmdEcho_IN { EchoIn = "hola" }, CommandInfo.ID_ComandoEcho, 1000);
                // Releasing the handler after the call lets it return now instead of holding its
                // thread for up to 10 s while the ends are disposed.
                answering.Set();

                Assert.Null(answer);
                Assert.Equal(NamedPipeClient.ErrorTimeoutRespuesta, error);
            }
        }

        // An echo that answers only when let (at most after 10 s).
        class SlowEchoFunction : EchoFunction
        {
            readonly System.Threading.ManualResetEventSlim answering;
            public SlowEchoFunction(System.Threading.ManualResetEventSlim answering) { this.answering = answering; }
            public override CmdEcho_OUT Execute(CmdEcho_IN cmd)
            {
                // Wait returns false after 10 s and the echo is answered anyway, so the handler
                // always ends.
                answering.Wait(10000);
                return base.Execute(cmd);
            }
        }
        // VellaLioInfrastructure: a result gathers the messages of several steps; warnings are no errors, an exception stops validation.
        [Fact]
        public void ResultGathersMessagesAndTellsErrors()
        {
            var step1 = new ResultBuilder().Add(Message.NewWarning("W1", "aviso"));
            Assert.True(step1.IsOK);

            var step2 = new ResultBuilder().Add(Message.NewUserError("E1", "error de usuario"));
            // Adding two builders merges their messages, one warning and one user error, so Count
            // is 2 and CountErrors is 1.
            var all = new ResultBuilder().Add(step1, step2);

            Assert.Equal(2, all.Count);
            Assert.Equal(1, all.CountErrors);
            Assert.True(all.HasErrors);
            // A user error counts as an error yet does not stop validation; only the exception
            // error added next does.
            Assert.False(all.StopsValidation());
            Assert.Equal("E1", all.GetErrors().Messages[0].Id);

            all.Add(Message.NewExceptionError("X1", new InvalidOperationException("fallo", new Exception("interno"))));
            Assert.True(all.StopsValidation());
            // The exception message's description joins the outer exception's message and its
            // inner one with an arrow.
            Assert.Equal("fallo -> interno", all.Messages[2].Description);
        }

        // VellaLioInfrastructure: a client that asks to disable certificate validation accepts a server certificate with errors.
        [Fact]
        public void DisabledCertificateValidationAcceptsACertificateWithErrors()
        {
            var config = new VellaLio.Infrastructure.Web.RenverelHttpClientConfig();
            config.DisableCertificateValidation();
            // Calls the handler's callback directly with null request, certificate and chain and a
            // chain-error flag; it must still return true.
            Assert.True(config.HttpClientHandler.ServerCertificateCustomValidationCallback(null, null, null, System.Net.Security.SslPolicyErrors.RemoteCertificateChainErrors));
        }

        // VellaLioTaxesBase: the invoice types are told apart as the tax rules need (simplified, complete, rectifying).
        [Fact]
        public void InvoiceTypesAreClassified()
        {
            // A complete invoice is not rectifying, and a rectifying invoice of a simplified one
            // is neither complete nor identified.
            Assert.True(FiscalDocumentTypeID.FacturaCompleta.EsFraCompleta());
            Assert.False(FiscalDocumentTypeID.FacturaCompleta.EsRectificativa());

            Assert.True(FiscalDocumentTypeID.FacturaSimplificadaNoIdentificada.EsFraSimplificada());
            Assert.False(FiscalDocumentTypeID.FacturaSimplificadaNoIdentificada.EsFraIdentificada());
            Assert.True(FiscalDocumentTypeID.FacturaSimplificadaIdentificada.EsFraIdentificada());

            Assert.True(FiscalDocumentTypeID.FacturaRectifDeFraSimplif.EsRectificativa());
            Assert.False(FiscalDocumentTypeID.FacturaRectifDeFraSimplif.EsFraCompleta());
            Assert.False(FiscalDocumentTypeID.FacturaRectifDeFraSimplif.EsFraIdentificada());
        }
    }
}

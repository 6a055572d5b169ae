using System.Diagnostics;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.SharedRenverelNet;
using VellaLio.Taxes.SharedRenverelNet.DTOs;
using VellaLio.Taxes.SharedRenverelNet.LogUtils;
using VellaLio.Taxes.SharedRenverelNet.NamedPipe;
using Xunit;

namespace Backend.Tests.Net
{
    public class RenverelNetTests
    {
        class JsonSerialization : ICmdSerialization
        {
            public string SerializeObject(object obj) => Newtonsoft.Json.JsonConvert.SerializeObject(obj);
            public T DeserializeObject<T>(string value) => Newtonsoft.Json.JsonConvert.DeserializeObject<T>(value);
        }

        // 056: the bridge program, started with a pipe key and a log path, answers a command sent through its
        // pipe, and a finalize command ends it. It waits on the console's keys, so it runs under a terminal
        // (script) as the host's console gives it.
        [Fact]
        public void BridgeAnswersThroughItsPipeAndEndsOnFinalize()
        {
            string dir = AppContext.BaseDirectory;
            string key = "t" + Guid.NewGuid().ToString("N").Substring(0, 8);
            string log = Path.Combine(Path.GetTempPath(), "renverel-" + key + ".log");
            string runtimeDir = System.Runtime.InteropServices.RuntimeEnvironment.GetRuntimeDirectory();
            string dotnetRoot = Path.GetFullPath(Path.Combine(runtimeDir, "..", "..", ".."));

            var psi = new ProcessStartInfo("script")
            {
                UseShellExecute = false,
                RedirectStandardInput = true,
                RedirectStandardOutput = true,
                RedirectStandardError = true,
                WorkingDirectory = dir,
            };
            foreach (var a in new[] { "-qfec", $"'{Path.Combine(dir, "RenverelNet")}' 'One->Net<-->{key}' 'Log= {log}'", "/dev/null" })
                psi.ArgumentList.Add(a);
            psi.Environment["DOTNET_ROOT"] = dotnetRoot;

            using var bridge = Process.Start(psi);
            var output = new System.Text.StringBuilder();
            bridge.OutputDataReceived += (_, e) => { lock (output) output.AppendLine(e.Data); };
            bridge.ErrorDataReceived += (_, e) => { lock (output) output.AppendLine(e.Data); };
            bridge.BeginOutputReadLine();
            bridge.BeginErrorReadLine();
            try
            {
                // The program names its pipes from the key as it reads it from the first argument.
                string pipeKey = "Net" + key;
                using var host = new NamedPipeDuplexCMD(CommandInfo.PipeOneToNet(pipeKey), CommandInfo.PipeNetToOne(pipeKey), new JsonSerialization(), new LogNeutro());

                (CmdEcho_OUT answer, string error) = (null, "");
                var until = DateTime.UtcNow.AddSeconds(30);
                while (answer == null && DateTime.UtcNow < until && !bridge.HasExited)
                {
                    (answer, error) = host.EjecutaComandoRemoto<CmdEcho_OUT, CmdEcho_IN>(
                        new CmdEcho_IN { EchoIn = "hola" }, CommandInfo.ID_ComandoEcho, 2000);
                    if (answer == null) Thread.Sleep(300);
                }
                Assert.True(answer != null, error + " / " + output);
                Assert.Equal("hola", answer.EchoOut);
                Assert.Equal("", answer.ErrorCodigo);

                var (done, doneError) = host.EjecutaComandoRemoto<CmdFinalizar_OUT, CmdFinalizar_IN>(
                    new CmdFinalizar_IN { Finalizar = true, AccionDebug = false }, CommandInfo.ID_ComandoFinalizar, 5000);
                Assert.True(done != null, doneError);
                Assert.Equal("", done.ErrorCodigo);
                Assert.True(bridge.WaitForExit(15000), "the bridge did not end: " + output);
            }
            finally
            {
                if (!bridge.HasExited) bridge.Kill(entireProcessTree: true);
                bridge.WaitForExit(5000);
                File.Delete(log);
            }
        }
    }
}

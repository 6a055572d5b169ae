/*
 * Processor that returns each message unchanged after an optional sleep; a delay longer than the
 * client's wait (100 ms by default) makes EnviarComando report ErrorTimeoutRespuesta.
 */
using System.Threading;

namespace VellaLio.Taxes.SharedRenverelNet.NamedPipe
{
    public class ServerMsgProcessorEcho : IAgrupadorComandosEntrantes
    {
        private int TimeoutDelay;
        public ServerMsgProcessorEcho(int timeoutDelay = 0)
        {
            this.TimeoutDelay = timeoutDelay;
        }

        public string Procesa(string mensajeIn)
        {
            if (this.TimeoutDelay > 0)
                Thread.Sleep(this.TimeoutDelay);

            return mensajeIn;
        }
    }
}

/*
 * Pairs a NamedPipeServer listening on one pipe name with a NamedPipeClient sending on another, so
 * a process can both answer and issue commands. Incoming messages go to the given processor, which
 * NamedPipeServer replaces with its echo processor when it is null; outgoing ones pass straight to
 * EnviarComando. Disposing the pair stops the server and disposes the client.
 */
using System;
using System.Collections.Concurrent;
using VellaLio.Taxes.SharedRenverelNet.Log;

namespace VellaLio.Taxes.SharedRenverelNet.NamedPipe
{
    public class NamedPipeDuplex : IDisposable
    {
        protected const int TimeoutDefecto = 100;

        protected string ServerName;
        protected string ClientName;

        protected NamedPipeServer NamedPipeServer;
        protected NamedPipeClient NamedPipeClient;

        #region Constructor: NamedPipeDuplex
        /// <summary>
        /// The server is created first, and its constructor starts the listening task and waits up
        /// to 3 seconds for it, so this call can block briefly; ServerEnFuncionamiento and
        /// ServerMensajeError then report how that start went.
        /// </summary>
        public NamedPipeDuplex(string serverName, string clientName, IAgrupadorComandosEntrantes serverMsgProcessor = null, ILog log = null)
        {
            this.ServerName = serverName;
            this.ClientName = clientName;
            this.NamedPipeServer = new NamedPipeServer(serverName, serverMsgProcessor, log);
            this.NamedPipeClient = new NamedPipeClient(clientName, log);
        }
        #endregion

        #region Public methods

        public bool ServerEnFuncionamiento
        {
            get { return this.NamedPipeServer.EnFuncionamiento; }
        }

        public string ServerMensajeError
        {
            get { return this.NamedPipeServer.MensajeError; }
        }

        public (string, string) EnviarComando(string sComando, int timeoutEsperaRespuesta = TimeoutDefecto)
        {
            return this.NamedPipeClient.EnviarComando(sComando, timeoutEsperaRespuesta);
        }

        /// <summary>
        /// Stops only the server's listening loop; the client side keeps sending.
        /// </summary>
        public void AccionDebug()
        {
            this.NamedPipeServer.AccionDebug();
        }
        #endregion

        #region IDisposable Support
        private bool disposedValue = false; // Para detectar llamadas redundantes

        protected virtual void Dispose(bool disposing)
        {
            if (!disposedValue)
            {
                disposedValue = true;
                this.NamedPipeServer.Dispose();
                this.NamedPipeClient.Dispose();
            }
        }

        // Este código se incluye para implementar correctamente el patrón descartable.
        public void Dispose()
        {
            // No cambie este código. Coloque el código de limpieza en Dispose (bool disposing) arriba.
            Dispose(true);
            GC.SuppressFinalize(this);
        }
        #endregion
    }
}

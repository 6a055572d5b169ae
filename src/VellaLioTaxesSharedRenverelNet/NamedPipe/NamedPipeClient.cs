/*
 * Sends one command per connection to a local named pipe and waits for the reply. EnviarComando
 * opens a fresh client stream with a 5-second connect timeout, writes the command as a
 * length-prefixed UTF-8 frame through UtilsCadena, reads the framed reply on a worker task bounded
 * by the caller's timeout, and disposes the stream on every path. No step throws to the caller:
 * each one reports through a (reply, error) tuple whose second item is empty on success and
 * otherwise holds one of the static error texts or an exception message.
 */
using System;
using System.Collections.Concurrent;
using System.IO;
using System.IO.Pipes;
using System.Threading.Tasks;
using VellaLio.Taxes.SharedRenverelNet.Log;
using VellaLio.Taxes.SharedRenverelNet.LogUtils;

namespace VellaLio.Taxes.SharedRenverelNet.NamedPipe
{
    public class NamedPipeClient : IDisposable
    {
        public static string ErrorNoFuncionamiento = "NO ESTÁ EN FUNCIONAMIENTO";
        public static string ErrorTimeoutConectar = "ERROR DE TIMEOUT AL CONECTAR";
        public static string ErrorTimeoutInicioOperacion = "ERROR DE TIMEOUT AL INICIAR LA OPERACIÓN. EL SERVIDOR NO ACEPTA MÁS CONEXIONES ENTRANTES";
        public static string ErrorTimeoutRespuesta = "ERROR DE TIMEOUT EN LA RESPUESTA";

        /// <summary>
        /// Checked at the start of each step; the constructor sets it to true, and a subclass can
        /// clear it so that every call returns ErrorNoFuncionamiento.
        /// </summary>
        public bool EnFuncionamiento { get; protected set; }

        private string PipeName;
        /// <summary>
        /// Wait for the reply, in milliseconds, used when EnviarComando gets no explicit timeout.
        /// </summary>
        private const int TimeoutDefecto = 100;
        private int connectTimeout = 5000;
        /// <summary>
        /// Replaced on every call and disposed at the end of that call, so one stream never carries
        /// two commands.
        /// </summary>
        private NamedPipeClientStream PipeClient;
        protected ILog Log;

        #region Constructor: NamedPipeClient(...)
        public NamedPipeClient(string pipeName, ILog log = null)
        {
            this.PipeName = pipeName;

            this.Log = log;
            if (this.Log == null)
                this.Log = new LogNeutro();

            this.EnFuncionamiento = true;
        }
        #endregion

        #region Métodos públicos: EnviarComando
        /// <summary>
        /// Returns (reply, "") on success or (null, error) on failure. Example: with the default
        /// 100 ms wait, a server that takes 150 ms to answer yields (null, ErrorTimeoutRespuesta)
        /// even though the connect and write both succeeded.
        /// </summary>
        public (string, string) EnviarComando(string sComando, int timeoutEsperaRespuesta = TimeoutDefecto)
        {
            if (this.EnFuncionamiento == false)
                return (null, ErrorNoFuncionamiento);

            try
            {
                var mensajeError = ConexionConServerRealizar();
                if (mensajeError != "")
                    return (null, mensajeError);

                mensajeError = EnviarMensajeAlServer(this.PipeClient, sComando);
                if (mensajeError != "")
                    return (null, mensajeError);

                // The read task captures this call's stream in a local variable, so it keeps
                // reading the right stream even if the field is later reassigned.
                var pipe = this.PipeClient;
                var tarea = Task.Run(() => LeerRespuesta(pipe));
                // WaitAny returns -1 when the timeout elapses first; the read task is not
                // cancelled, and the finally block then disposes the stream it reads from.
                if (Task.WaitAny(new Task[] { tarea }, timeoutEsperaRespuesta) < 0)
                    return (null, ErrorTimeoutRespuesta);

                var par = tarea.GetAwaiter().GetResult();
                if (par.Item2 != "")
                    return (null, par.Item2);

                return (par.Item1, "");
            }
            catch (Exception ex)
            {
                var mensajeError = "NamedPipeClient/EnviarComando/" + ex.Message;
                this.Log.Add(mensajeError);

                return (null, mensajeError);
            }
            finally
            {
                // Runs on every return path, timeouts and errors included, so each command
                // releases its connection.
                ConexionConServerLiberar();
            }
        }
        #endregion

        #region Métodos privados: Conexión con el servidor
        /// <summary>
        /// Returns "" once connected, otherwise an error text; timeouts, I/O errors and other
        /// exceptions each map to their own message, which is also logged.
        /// </summary>
        private string ConexionConServerRealizar()
        {
            try
            {
                // Create the connection and wait for 5 seconds if no one listens in that pipe name
                PipeClient = new NamedPipeClientStream(// NamedPipeClientStream is IDisposable                
                   ".", // Local Computer
                   this.PipeName, // Name of pipe
                   PipeDirection.InOut, // InOut Pipe
                   PipeOptions.Asynchronous
                   );
                // Blocks for up to connectTimeout (5000 ms) waiting for the server to offer a pipe
                // instance; if none appears in that time a TimeoutException is thrown.
                PipeClient.Connect(this.connectTimeout);

                return "";
            }
            catch (TimeoutException)
            {
                this.Log.Add("NamedPipeClient/AsegurarConexionConServer/" + ErrorTimeoutConectar);
                return ErrorTimeoutConectar;
            }
            catch (IOException)
            {
                // Error in Connect
                this.Log.Add("NamedPipeClient/ConectarConServidorRemoto/" + ErrorTimeoutInicioOperacion);
                return ErrorTimeoutInicioOperacion;
            }
            catch (Exception ex)
            {
                this.Log.Add("NamedPipeClient/ConectarConServidorRemoto/" + ex.Message);
                return ex.Message;
            }
        }
        

        /// <summary>
        /// Disposal errors are only logged, so they cannot replace the result EnviarComando
        /// returns; this also covers a null PipeClient when the stream constructor threw on the
        /// first call.
        /// </summary>
        private void ConexionConServerLiberar()
        {
            try
            {
                // Cerramos la conexión con el server.
                this.PipeClient.Dispose();
            }
            catch (Exception ex)
            {
                this.Log.Add("NamedPipeClient/ConexionConServerLiberar/" + ex.Message);
            }
        }
        #endregion

        #region Métodos privados: EnviarMensajeAlServer(...)
        private string EnviarMensajeAlServer(NamedPipeClientStream pipeClient, string sComando)
        {
            if (this.EnFuncionamiento == false)
                return ErrorNoFuncionamiento;

            var error = UtilsCadena.EscribirCadenaConPrefijo(pipeClient, sComando);
            if (error != "")
                this.Log.Add("NamedPipeClient/EnviarMensajeAlServer/" + error);

            return error;
        }
        #endregion

        #region Métodos privados: LeerRespuesta(...)
        /// <summary>
        /// Runs on the worker task started by EnviarComando and blocks until a whole frame arrives
        /// or the stream fails.
        /// </summary>
        private (string, string) LeerRespuesta(NamedPipeClientStream pipeClient)
        {
            if (this.EnFuncionamiento == false)
                return (null, ErrorNoFuncionamiento);

            var par = UtilsCadena.LeerCadenaConPrefijo(pipeClient);
            if (par.Item2 != "")
                this.Log.Add("NamedPipeClient/LeerRespuesta/" + par.Item2);

            return (par.Item1, par.Item2);
        }                
        #endregion

        #region IDisposable Support
        private bool disposedValue = false; // Para detectar llamadas redundantes

        /// <summary>
        /// Only records that Dispose ran; no pipe is held between commands, because each one is
        /// released at the end of EnviarComando.
        /// </summary>
        protected virtual void Dispose(bool disposing)
        {
            if (!disposedValue)
            {
                disposedValue = true;
            }
        }
        

        public void Dispose()
        {
            Dispose(true);
            GC.SuppressFinalize(this);
        }
        #endregion
    }
}

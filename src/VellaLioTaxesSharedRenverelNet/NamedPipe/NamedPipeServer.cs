/*
 * Serves one request per connection on a local named pipe from a long-running background task. The
 * constructor starts the task and waits up to 3 seconds for it to signal that it started. The task
 * then loops: it creates a single-instance pipe, awaits a client, reads one length-prefixed
 * message, passes it to the processor and writes the reply before disposing the instance.
 * EnFuncionamiento, the cancellation source and the task are shared by the constructor, the loop
 * and BackgroundWorkerStop, which Dispose and AccionDebug both call. Errors are logged and kept in
 * MensajeError rather than thrown.
 */
using System;
using System.Collections.Concurrent;
using System.IO;
using System.IO.Pipes;
using System.Threading;
using System.Threading.Tasks;
using VellaLio.Taxes.SharedRenverelNet.Log;
using VellaLio.Taxes.SharedRenverelNet.LogUtils;

namespace VellaLio.Taxes.SharedRenverelNet.NamedPipe
{
    public class NamedPipeServer : IDisposable
    {
        public static string ErrorLeerMensaje = "ERROR AL LEER MENSAJE";
        public static string ErrorEscribirMensaje = "ERROR AL ESCRIBIR MENSAJE";

        private readonly string PipeName;
        private readonly int InBufferSize = 50000;
        private readonly int OutBufferSize = 50000;

        public bool EnFuncionamiento { get; protected set; }
        /// <summary>
        /// Last error text from the constructor or the loop; it stays empty until something fails,
        /// and each later error overwrites the earlier one.
        /// </summary>
        public string MensajeError { get; protected set; }

        /// <summary>
        /// Set by the background task as its first action; the constructor polls it to learn that
        /// the task began running.
        /// </summary>
        protected bool ProcesoArrancado;
        protected Task BackgroundWorkerTask;
        protected CancellationTokenSource BackgroundWorkerCancelator;

        protected ILog Log;
        protected IAgrupadorComandosEntrantes ServerMsgProcessor;

        #region Constructores NamedPipeServer
        public NamedPipeServer(string pipeName, IAgrupadorComandosEntrantes serverMsgProcessor = null, ILog log = null)
        {
            // These start false before the task is launched, so the true values the task writes
            // once it runs are not overwritten afterwards.
            this.ProcesoArrancado = false;
            this.EnFuncionamiento = false;
            this.MensajeError = "";

            this.PipeName = pipeName;

            this.ServerMsgProcessor = serverMsgProcessor;
            if (this.ServerMsgProcessor == null)
                this.ServerMsgProcessor = new ServerMsgProcessorEcho();

            this.Log = log;
            if (this.Log == null)
                this.Log = new LogNeutro();

            try
            {
                // Creamos nuevo contexto de cancelacion y lo pasamos a la tarea de escucha.
                // De esta forma podremos pararla desde elexterior.
                this.BackgroundWorkerCancelator = new CancellationTokenSource();
                // LongRunning tells the scheduler to use a dedicated thread rather than a pool
                // thread.
                this.BackgroundWorkerTask = Task.Factory.StartNew(() => BackgroundWorkerSub(), TaskCreationOptions.LongRunning);

                // Esperamos a que el Task arranque, con un timeout.
                var timeout = DateTime.Now.AddMilliseconds(3000);
                // Polls every millisecond for up to 3000 ms; if the task has not flagged itself
                // started by then, the server is marked not running with a timeout message,
                // although the task may still start later.
                while (this.ProcesoArrancado == false && DateTime.Now <= timeout)
                    Thread.Sleep(1);
                if (this.ProcesoArrancado == false)
                {
                    this.EnFuncionamiento = false;
                    this.MensajeError = "Error Timeout NamedPipeServerStream";
                }
            }
            catch (Exception o)
            {
                this.EnFuncionamiento = false;
                this.MensajeError = o.Message;
                this.Log.Add("NamedPipeServer/Ctor/" + this.MensajeError);
            }
        }
        #endregion

        #region Public methods: AccionDebug
        public void AccionDebug()
        {
            BackgroundWorkerStop();
        }
        #endregion

        #region Protected methods: BackgroundWorkerSub(...)
        /// <summary>
        /// Loops until EnFuncionamiento is cleared, the cancellation source is nulled or
        /// cancellation is requested, which are the three things BackgroundWorkerStop changes.
        /// </summary>
        async private Task BackgroundWorkerSub()
        {
            // El proceso ha arrancado, pero no paramos la espera.
            this.ProcesoArrancado = true;
            this.EnFuncionamiento = true;

            // Encauzamos salida informacion del proceso.
            NamedPipeServerStream pipeServer = null;

            while (this.EnFuncionamiento == true && 
                   this.BackgroundWorkerCancelator != null && 
                   this.BackgroundWorkerCancelator.Token.IsCancellationRequested == false )
            {
                try
                {
                    // With at most one instance, and a new one created only after the previous one
                    // is disposed, clients are served one after another.
                    pipeServer = new NamedPipeServerStream(
                        this.PipeName,
                        PipeDirection.InOut,
                        1,
                        PipeTransmissionMode.Byte,
                        PipeOptions.Asynchronous,
                        this.InBufferSize,
                        this.OutBufferSize);

                    // Wait for the client to connect.
                    await pipeServer.WaitForConnectionAsync(this.BackgroundWorkerCancelator.Token);

                    // Cancelada la tarea durante el aceptar una nueva conexión de cliente, salgo.
                    if (this.BackgroundWorkerCancelator.Token.IsCancellationRequested == true)
                        break;

                    // Exactly one message is read and answered per connection; the finally block
                    // then closes this instance and the next pass creates a new one.
                    var par = LeerMensajeEntrada(pipeServer);
                    var cmdMensaje = par.Item1;
                    var mensajeError = par.Item2;
                    // If the read failed, no reply is written; LeerMensajeEntrada has already
                    // logged the error.
                    if (mensajeError == "")
                    {
                        var cmdSalida = this.ServerMsgProcessor.Procesa(cmdMensaje);

                        EscribirMensajeSalida(pipeServer, cmdSalida);
                    }
                }
                // Descartamos..., lo lanzamos al cerrar
                catch (TaskCanceledException)
                {
                    // Cancellation during the wait surfaces here; continue returns to the loop
                    // condition, which then sees the cancellation and exits.
                    continue;
                }
                // Descartamos..., lo lanzamos al cerrar aplicativo.
                catch (OperationCanceledException)
                {
                    continue;
                }
                // De momento continuamos.
                catch (Exception ex)
                {
                    // Any other failure, such as an error creating the instance, is recorded and
                    // logged, and the loop keeps serving.
                    this.MensajeError = ex.Message;
                    this.Log.Add("NamedPipeServer/BackgroundWorkerSub_A/" + this.MensajeError);

                    // Pausa antes de reintentar; se interrumpe al cancelar.
                    this.BackgroundWorkerCancelator?.Token.WaitHandle.WaitOne(1000);

                    continue;
                }
                finally
                {
                    try
                    {
                        //Una vez procesado todo, limpiamos y aceptamos la próxima conexión.
                        if (pipeServer != null)
                        {
                            // Flush and, on Windows, WaitForPipeDrain block until the client has
                            // read the reply, so disposing the instance does not discard unread
                            // bytes.
                            if (pipeServer.IsConnected == true)
                            {
                                pipeServer.Flush();
                                if (Environment.OSVersion.Platform == PlatformID.Win32NT) // Mono en Unix no implementa WaitForPipeDrain
                                    pipeServer.WaitForPipeDrain();
                            }
                            pipeServer.Dispose();

                            // Nulling the field stops the next pass's finally block from disposing
                            // a stale instance if creating the new one throws.
                            pipeServer = null;
                        }
                    }
                    catch (Exception ex)
                    {
                        this.MensajeError = ex.Message;
                        this.Log.Add("NamedPipeServer/BackgroundWorkerSub_B/" + this.MensajeError);
                    }
                }                
            }

            // Reached once the loop ends, so ServerEnFuncionamiento reports false afterwards.
            this.EnFuncionamiento = false;
        }

        private bool EsperarDatosEntradaConTimeout(StreamReader reader, int msTimeout)
        {
            // Esperamos a que el cliente nos envié algún mensaje, de momento con un timeout.
            var ahora = DateTime.Now;
            var timeout = ahora.AddMilliseconds(msTimeout);
            while (reader.Peek() == -1 && DateTime.Now <= timeout)
                Thread.Sleep(1);
            if (reader.Peek() == -1)
            {
                this.Log.Add("NamedPipeServer/EsperarDatosEntradaConTimeout/" + "Error Timeout");

                return false;
            }

            return true;
        }

        /// <summary>
        /// Reads one frame through UtilsCadena and returns (text, "") or ("", error), logging any
        /// error.
        /// </summary>
        private (string, string) LeerMensajeEntrada(NamedPipeServerStream pipeServer)
        {
            var par = UtilsCadena.LeerCadenaConPrefijo(pipeServer);
            var s = par.Item1;
            var error = par.Item2;
            if (error != "")
                this.Log.Add("NamedPipeServer/LeerMensajeEntrada/" + error);

            return (s, error);
        }

        /// <summary>
        /// Writes the reply as one frame; a null reply is sent as an empty string, and any error
        /// text is logged and returned.
        /// </summary>
        private string EscribirMensajeSalida(NamedPipeServerStream pipeServer, string mensaje)
        {
            var error = UtilsCadena.EscribirCadenaConPrefijo(pipeServer, mensaje);
            if (error != "")
                this.Log.Add("NamedPipeServer/EscribirMensajeSalida/" + error);

            return error;
        }

        /// <summary>
        /// Clearing the flag and cancelling the token both end the loop: the loop sees the flag at
        /// its next check, and the token aborts a pending WaitForConnectionAsync. If the task had
        /// not yet completed, this then waits up to 10 seconds for it, disposes the task and the
        /// token source, and nulls both.
        /// </summary>
        private void BackgroundWorkerStop()
        {
            this.EnFuncionamiento = false;
            this.BackgroundWorkerCancelator?.Cancel();

            if (this.BackgroundWorkerTask != null &&
                this.BackgroundWorkerCancelator != null &&
                this.BackgroundWorkerTask.IsCompleted == false)
            {
                try
                {
                    // Al hacer cancel, tambien disparo el wait.
                    this.BackgroundWorkerCancelator.Cancel();
                    this.BackgroundWorkerTask.Wait(10000);
                }
                catch (Exception ex)
                {
                    this.Log.Add("NamedPipeServer/BackgroundWorkerStop/" + ex.Message);
                }
                finally
                {
                    try
                    {
                        this.BackgroundWorkerTask.Dispose();
                        this.BackgroundWorkerTask = null;
                        this.BackgroundWorkerCancelator.Dispose();
                        this.BackgroundWorkerCancelator = null;
                    }
                    catch (Exception ex)
                    {
                        this.Log.Add("NamedPipeServer/BackgroundWorkerStop/" + ex.Message);
                    }
                }
            }
        }
        #endregion

        #region IDisposable Support
        private bool disposedValue = false; // Para detectar llamadas redundantes

        protected virtual void Dispose(bool disposing)
        {
            if (!disposedValue)
            {
                disposedValue = true;

                // Stops the loop on the first Dispose only; later calls do nothing.
                BackgroundWorkerStop();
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

/*
 * Runs a named command protocol over a NamedPipeDuplex. To send, EjecutaComandoRemoto serializes a
 * typed request, sends the command ID, a newline and the body, and deserializes the body of the
 * reply. On receipt, the duplex server hands each message to Procesa, which splits off the ID,
 * runs the CmdFunction registered under it and returns a newline followed by that function's
 * output. Handlers must be registered before the peer sends their commands; unknown IDs get
 * ErrorComandoNoReconocido.
 */
using System;
using System.Collections.Concurrent;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.SharedRenverelNet.Log;
using VellaLio.Taxes.SharedRenverelNet.LogUtils;

namespace VellaLio.Taxes.SharedRenverelNet.NamedPipe
{
    public class NamedPipeDuplexCMD : IAgrupadorComandosEntrantes, IDisposable
    {
        public static string ErrorRespuestaIncorrecta = "ERROR: FORMATO INCORRECTO EN LA RESPUESTA";

        public static string ErrorConsultaIncorrecta = "ERROR: FORMATO INCORRECTO EN LA CONSULTA";

        public static string ErrorComandoNoReconocido = "ERROR: COMANDO NO RECONOCIDO";        

        protected NamedPipeDuplex NamedPipeDuplex;
        /// <summary>
        /// Keyed by CmdFunction.Name; it is concurrent because Procesa reads it on the server's
        /// background task while handlers may be registered from another thread.
        /// </summary>
        protected ConcurrentDictionary<string, CmdFunction> ProcesadoresComandosRemotos = new ConcurrentDictionary<string, CmdFunction>();

        protected ICmdSerialization CmdSerialization;
                
        protected ILog Log;

        #region Constructores: NamedPipeDuplex
        /// <summary>
        /// A null log means console logging in this class, but the raw argument is passed on, so
        /// the inner server and client then fall back to discarding their messages.
        /// </summary>
        public NamedPipeDuplexCMD(string serverName, string clientName, ICmdSerialization cmdSerialization, ILog log = null)
        {
            this.Log = log;
            if (this.Log == null)
                this.Log = new LogConsola();

            this.CmdSerialization = cmdSerialization;
            this.NamedPipeDuplex = new NamedPipeDuplex(serverName, clientName, this, log);
        }
        #endregion

        #region Public methods: Properties
        public bool ServerEnFuncionamiento
        {
            get { return this.NamedPipeDuplex.ServerEnFuncionamiento; }
        }

        public string ServerMensajeError
        {
            get { return this.NamedPipeDuplex.ServerMensajeError; }
        }
        #endregion

        #region Public methods: Agrupador Comandos
        public void AddProcesadorComandoRemoto(CmdFunction function)
        {
            // TryAdd keeps the first handler registered under a name; a later handler with the
            // same Name is ignored without error.
            this.ProcesadoresComandosRemotos.TryAdd(function.Name, function);
        }

        /// <summary>
        /// Returns (response, "") or (default, error). Example: a request for CmdEcho is sent as
        /// "CmdEcho" + NewLine + serialized body; a reply of NewLine + body splits into header ""
        /// and that body, which is deserialized as R.
        /// </summary>
        public (R, string) EjecutaComandoRemoto<R, T>(T cmdRequest, string idComando, int msTimeout)
            where R : class
        {
            try
            {
                var sCabecera = idComando + Environment.NewLine;
                var sCuerpo = this.CmdSerialization.SerializeObject(cmdRequest);
                var sMsg = sCabecera + sCuerpo;

                var parComando = this.NamedPipeDuplex.EnviarComando(sMsg, msTimeout);
                if (parComando.Item2 != "")
                    return (default(R), parComando.Item2);

                var msgComando = parComando.Item1;
                var parSplit = UtilsCadena.SeparaCabeceraCuerpo(msgComando);
                // A reply without any newline splits into a null header and is reported as
                // ErrorRespuestaIncorrecta.
                if (parSplit.Item1 == null || parSplit.Item2 == null)
                    return (default(R), ErrorRespuestaIncorrecta);
                // Text before the first newline is taken as an error message from the peer.
                if (parSplit.Item1 != "")
                    return (default(R), parSplit.Item1);

                var r = this.CmdSerialization.DeserializeObject<R>(parSplit.Item2);

                return (r, "");
            }
            catch (Exception ex)
            {
                var mensajeError = "CmdTaxesNamedPipeDuplex/EjecutaComandoRemoto/" + idComando + "/ERROR: " + ex.Message;
                this.Log.Add(mensajeError);

                return (default(R), mensajeError);
            }
        }
        #endregion

        public void AccionDebug()
        {
            this.NamedPipeDuplex.AccionDebug();
        }

        #region Agrupador Comandos, Invocado por NamedPipeServer
        /// <summary>
        /// Called by NamedPipeServer once per connection; the returned text is written back as the
        /// reply frame.
        /// </summary>
        string IAgrupadorComandosEntrantes.Procesa(string mensajeIn)
        {
            try
            {
                (var cabecera, var cuerpo) = UtilsCadena.SeparaCabeceraCuerpo(mensajeIn);

                if (cabecera == null || cuerpo == null)
                    return ErrorConsultaIncorrecta;

                var sComando = cabecera;
                var cmdIn = cuerpo;

                CmdFunction funcion;
                if (this.ProcesadoresComandosRemotos.TryGetValue(sComando, out funcion) == false)
                    return ErrorComandoNoReconocido;

                var msgOut = funcion.Execute(cmdIn);

                // The leading newline gives the reply an empty header, which EjecutaComandoRemoto
                // on the other side reads as success; the error texts returned above carry no such
                // newline.
                var salida = Environment.NewLine + msgOut;

                return salida;
            }
            catch (Exception ex)
            {
                var mensajeError = "CmdTaxesNamedPipeDuplex/IAgrupadorComandosEntrantes.Procesa/ERROR: " + ex.Message;
                this.Log.Add(mensajeError);

                return mensajeError;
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

                this.NamedPipeDuplex.Dispose();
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

// Stand-in for the kitchen monitor's REST client to the point-of-sale terminals, which is not
// among the files (nor is the terminals' REST API it talks to). Only what the kitchen calls:
// built on the monitor's active connections, it sends a message to the terminals of type
// RESTAvisosTPV (1). Here no terminal API can be reached, so each such terminal is logged as not
// reached and the send reports False; with no terminal connection there is nothing to send and
// it reports True.
using System;
using System.Data;
using CapaUtil;

namespace ClienteRESTCocina
{
    public class ClienteRestAPIAdapter
    {
        private const int TIPO_CONEXION_REST_AVISOS_TPV = 1;

        private readonly DataTable mDtConexiones;
        private readonly ILog mLog;

        public ClienteRestAPIAdapter(DataTable dtConexiones, ILog log)
        {
            mDtConexiones = dtConexiones;
            mLog = log;
        }

        /// <summary>A message about an order, for one employee.</summary>
        public bool EmitirMensajeSimple(DataRow drComanda, string msg, int codEmpleadoDestino)
        {
            return Enviar(string.Format("{0} (empleado {1})", msg, codEmpleadoDestino));
        }

        /// <summary>A free message for one employee.</summary>
        public bool EmitirMensajeSimple(int codEmpleadoDestino, string msg)
        {
            return Enviar(string.Format("{0} (empleado {1})", msg, codEmpleadoDestino));
        }

        private bool Enviar(string texto)
        {
            if (mDtConexiones == null) return true;
            DataRow[] terminales = mDtConexiones.Select(string.Format("TipoConexion = {0} AND Activa = true", TIPO_CONEXION_REST_AVISOS_TPV));
            foreach (DataRow dr in terminales)
            {
                if (mLog != null)
                    mLog.AnyadirMensaje("No se ha podido enviar a '{0}' ({1}): {2}", dr["Descripcion"], dr["Direccion"], texto);
            }
            return terminales.Length == 0;
        }
    }
}

namespace ClienteRESTCocina
{
    /// <summary>
    /// Stand-in for the messaging client of one point-of-sale terminal (its REST API isn't among
    /// the files): the connection test can't reach it, says so in the log and reports False.
    /// </summary>
    public class ClienteRESTMensajesCocina : System.IDisposable
    {
        private readonly string mDireccion, mDescripcion;
        private readonly CapaUtil.ILog mLog;

        public ClienteRESTMensajesCocina(string direccion, CapaUtil.ILog log, string descripcionConexion)
        {
            mDireccion = direccion; mLog = log;
            mDescripcion = string.IsNullOrEmpty(descripcionConexion) ? direccion : descripcionConexion;
        }

        public bool ProbarConexion()
        {
            if (mLog != null) mLog.AnyadirMensaje("Sin acceso al API de mensajes de '{0}' ({1})", mDescripcion, mDireccion);
            return false;
        }

        public void Dispose() { }
    }
}

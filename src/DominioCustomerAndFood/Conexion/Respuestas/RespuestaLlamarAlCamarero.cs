/*
 * Holds the outcome of a call-the-waiter request and turns it into the text shown to the user,
 * including a confirmation when the call went through.
 */
using DominioCustomerAndFood.Recursos;
using System;

namespace DominioCustomerAndFood.Conexion.Respuestas
{
    [Serializable]
    public class RespuestaLlamarAlCamarero
    {
        public enum EnumEstadoProceso
        {
            Desconocido = -1,
            ProcesadoCorrectamente = 0,
            ErrorConectandoConElTPV = 1,
            ErrorConectandoConLaApi = 2,
        }

        /// <summary>
        /// Unset, this reads as ProcesadoCorrectamente (value 0).
        /// </summary>
        public EnumEstadoProceso EstadoProceso { get; set; }

        /// <summary>
        /// Success also returns a message here, unlike in the order replies. Both connection
        /// failures, TPV and API, share the server-connection text, and a value outside the enum
        /// returns empty.
        /// </summary>
        public static string DameMensaProceso(EnumEstadoProceso estadoComanda, RecursosApp Recursos)
        {
            string resultadoMensaje = "";
            switch (estadoComanda)
            {
                case EnumEstadoProceso.ProcesadoCorrectamente:
                    resultadoMensaje = Recursos.Carta.TextoCamareroHaSidoLlamado;
                    break;

                case EnumEstadoProceso.ErrorConectandoConElTPV:
                    resultadoMensaje = Recursos.Conexiones.ErrorConectandoConElServidor;
                    break;

                case EnumEstadoProceso.Desconocido:
                    resultadoMensaje = "Error desconocido llamando al camarero.";
                    break;

                case EnumEstadoProceso.ErrorConectandoConLaApi:
                    resultadoMensaje = Recursos.Conexiones.ErrorConectandoConElServidor;
                    break;
            }
            return resultadoMensaje;
        }
    }
}

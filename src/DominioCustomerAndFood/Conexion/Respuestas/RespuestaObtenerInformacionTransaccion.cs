/*
 * Response of a transaction information query: the transaction data and a process state. A helper
 * converts the state into user text taken from RecursosApp.
 */
using System;
using DominioCustomerAndFood.Almacenamiento.Entidades.Transacciones;
using DominioCustomerAndFood.Recursos;

namespace DominioCustomerAndFood.Conexion.Respuestas
{
    [Serializable()]
    public class RespuestaObtenerInformacionTransaccion
    {
        public DatosTransaccion Transaccion { get; set; }

        public EnumEstadoProceso EstadoProceso { get; set; }

        /// <summary>
        /// The only negative value is ParametrosDeConexionNoPublicados (-1), so a numeric failure
        /// test must treat every non-zero value as failure, not only positive ones.
        /// </summary>
        public enum EnumEstadoProceso
        {
            ParametrosDeConexionNoPublicados = -1,
            ProcesadoCorrectamente = 0, 
            PasarelaDePagoNoImplementada = 1, 
            ErrorObteniendoLosDatosDeLaTransaccion = 2, 
            ErrorConectandoConElTPV = 3,
            ErrorConectandoConLaApi = 4,
        };

        /// <summary>
        /// Every declared state has a case. Success returns an empty string, and each failure reads
        /// a resource text; for example, ErrorConectandoConLaApi gives
        /// Recursos.Conexiones.ErrorConectandoConElServidor. A value outside the enum also yields
        /// an empty string. Recursos is dereferenced only for failure states, so a null Recursos
        /// throws only then.
        /// </summary>
        public static String DameMensajeError(EnumEstadoProceso estadoProceso, RecursosApp Recursos)
        {
            String texto = "";

            switch (estadoProceso)
            {
                case EnumEstadoProceso.ProcesadoCorrectamente:
                    texto = "";
                    break;
                case EnumEstadoProceso.ParametrosDeConexionNoPublicados:
                    texto = Recursos.Conexiones.ParametrosDeConexionNoPublicados;
                    break;
                case EnumEstadoProceso.PasarelaDePagoNoImplementada:
                    texto = Recursos.PasarelaDePago.TextoPasarelaNoImplementada;
                    break;
                case EnumEstadoProceso.ErrorObteniendoLosDatosDeLaTransaccion:
                    texto = Recursos.PasarelaDePago.TextoErrorObteniendoLosDatosDeLaTransaccion;
                    break;
                case EnumEstadoProceso.ErrorConectandoConElTPV:
                    texto = Recursos.Comanda.TextoComandaNoAccesible;
                    break;
                case EnumEstadoProceso.ErrorConectandoConLaApi:
                    texto = Recursos.Conexiones.ErrorConectandoConElServidor;
                    break;
            }

            return texto;
        }
    }
}

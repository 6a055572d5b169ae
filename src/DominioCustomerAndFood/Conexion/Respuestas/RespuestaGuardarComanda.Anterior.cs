/*
 * Result of saving an order: a process state, the order id and the order total. A helper converts
 * a state from the get-order response into this enum.
 */
using System;

namespace DominioCustomerAndFood.Conexion.Respuestas
{
    [Serializable()]
    public class RespuestaGuardarComanda
    {
        public EnumEstadoProceso EstadoComanda { get; set; }

        public Int64 IDComanda { get; set; }

        public Double ImporteTotalComanda { get; set; }

        public enum EnumEstadoProceso
        {
            /// <summary>
            /// Values 7 to 9 carry get-order failures through this save-order enum.
            /// </summary>
            ProcesadoCorrectamente = 0, ErrorConectandoConElTPV = 1, ErrorConectandoConLaApi = 2, LaCajaDelTerminalEstaCerrada = 3, NumeroDeSalonIncorrecto = 4, ComandaBloqueada = 5, ProcesadaCorrectamente_TotalComandaModificado = 6,
            ObtenerComanda_ComandaNoAccesible = 7, ObtenerComanda_ComandaNoEditable = 8, ObtenerComanda_ParametrosDeConexionNoPublicados = 9

        };

        /// <summary>
        /// Maps three get-order states. ErrorConectandoConElTPV becomes
        /// ObtenerComanda_ComandaNoAccesible (7), ErrorConectandoConLaApi becomes
        /// ObtenerComanda_ParametrosDeConexionNoPublicados (9), and success stays
        /// ProcesadoCorrectamente (0). Any other input falls through to the initial
        /// ProcesadoCorrectamente.
        /// </summary>
        public static EnumEstadoProceso DameEnumEstadoProceso(RespuestaObtenerComanda.EnumEstadoProceso estadoObtener)
        {
            EnumEstadoProceso estado = EnumEstadoProceso.ProcesadoCorrectamente;

            switch (estadoObtener)
            {
                case RespuestaObtenerComanda.EnumEstadoProceso.ErrorConectandoConElTPV:
                    estado = EnumEstadoProceso.ObtenerComanda_ComandaNoAccesible;
                    break;
                case RespuestaObtenerComanda.EnumEstadoProceso.ProcesadoCorrectamente:
                    estado = EnumEstadoProceso.ProcesadoCorrectamente;
                    break;
                case RespuestaObtenerComanda.EnumEstadoProceso.ErrorConectandoConLaApi:
                    estado = EnumEstadoProceso.ObtenerComanda_ParametrosDeConexionNoPublicados;
                    break;
            }

            return estado;
        }
    }
}

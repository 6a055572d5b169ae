/*
 * Response of a transaction validation: the order payment state from WebLink_Comandos_InOut and a
 * process state. A helper converts the process state into user text taken from RecursosApp.
 */
using BrabeRo;
using System;
using DominioCustomerAndFood.Recursos;

namespace DominioCustomerAndFood.Conexion.Respuestas
{
    public class RespuestaValidarTransaccion
    {
        public WebLink_Comandos_InOut.EnumOrderPaymentState EstadoTransaccion { get; set; }

        public EnumEstadoProceso EstadoProceso { get; set; }

        /// <summary>
        /// Same values as RespuestaObtenerInformacionTransaccion's enum except
        /// ErrorConectandoConLaApi. Success is 0 and the only negative value is -1.
        /// </summary>
        public enum EnumEstadoProceso
        {
            ParametrosDeConexionNoPublicados = -1,
            ProcesadoCorrectamente = 0,            
            PasarelaDePagoNoImplementada = 1,
            ErrorObteniendoLosDatosDeLaTransaccion = 2,
            ErrorConectandoConElTPV = 3,
        };

        /// <summary>
        /// All five declared states are covered. Success gives an empty string and each failure
        /// reads a RecursosApp text; for example, ErrorConectandoConElTPV gives
        /// Recursos.Comanda.TextoComandaNoAccesible. A value outside the enum also gives an empty
        /// string, and Recursos is dereferenced only for failures.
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
            }

            return texto;
        }
    }
}

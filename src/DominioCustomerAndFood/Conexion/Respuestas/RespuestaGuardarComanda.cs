/*
 * Holds the result of saving an order: an outcome state plus an optional configuration-error text,
 * with static helpers that turn a state into user-facing text from RecursosApp. The enum also
 * holds ObtenerComanda_ states so a fetch result can take the same path. DameEnumEstadoProceso
 * converts the fetch state, then DameMensajeError gives the text.
 */
using DominioCustomerAndFood.Recursos;
using System;

namespace DominioCustomerAndFood.Conexion.Respuestas
{
    [Serializable]
    public class RespuestaGuardarComanda
    {
        /// <summary>
        /// States 7 to 10 are what DameEnumEstadoProceso produces from a fetch result.
        /// ErrorConectandoConLaApi is what ClienteApi sets locally when the save POST returns an
        /// error status.
        /// </summary>
        public enum EnumEstadoProceso
        {
            Desconocido = -1,
            ProcesadoCorrectamente = 0,
            ProcesadaCorrectamente_TotalComandaModificado = 1,
            ErrorConectandoConLaApi = 2,
            ErrorConectandoConElTPV = 3,
            LaCajaDelTerminalEstaCerrada = 4,
            NumeroDeSalonIncorrecto = 5,
            ComandaBloqueada = 6,
            ObtenerComanda_ProcesadaCorrectamente = 7,
            ObtenerComanda_ComandaNoAccesible = 8,
            ObtenerComanda_ComandaNoEditable = 9,
            ObtenerComanda_ParametrosDeConexionNoPublicados = 10,
            ArticuloDeMenuInexistente = 11,
            ErroresDeConfiguracion = 12,
            LicenciaDemo = 13,
            GuardarComanda_ComandaConImporteSuperiorAlPermitido = 14,
        }

        /// <summary>
        /// Defaults to ProcesadoCorrectamente (value 0) when not assigned, so a reply built without
        /// a state reads as success.
        /// </summary>
        public EnumEstadoProceso EstadoProceso { get; set; }
        /// <summary>
        /// Starts empty rather than null, so passing it to DameMensajeError never hands a null to
        /// the ErroresDeConfiguracion text.
        /// </summary>
        public string MensajeErrorConfiguracion { get; set; } = "";

        /// <summary>
        /// Maps all sixteen states to a message. Both plain success states give an empty string,
        /// meaning nothing to show, but a success with a changed total still gets text. Desconocido
        /// and LicenciaDemo use fixed Spanish text and the rest read from Recursos. A value outside
        /// the enum falls through and returns empty.
        /// </summary>
        public static string DameMensajeError(EnumEstadoProceso estadoComanda, RecursosApp Recursos, string mensajeErrorConfiguracion)
        {
            string resultadoMensaje = "";
            switch (estadoComanda)
            {
                case EnumEstadoProceso.ErrorConectandoConLaApi:
                    resultadoMensaje = Recursos.Conexiones.ErrorConectandoConElServidor;
                    break;

                case EnumEstadoProceso.ProcesadoCorrectamente:
                case EnumEstadoProceso.ObtenerComanda_ProcesadaCorrectamente:
                    resultadoMensaje = "";
                    break;

                case EnumEstadoProceso.ErrorConectandoConElTPV:
                    // Shares its text with ObtenerComanda_ComandaNoAccesible, so a TPV connection
                    // failure is shown as the order not being reachable.
                    resultadoMensaje = Recursos.Comanda.TextoComandaNoAccesible;
                    break;

                case EnumEstadoProceso.LaCajaDelTerminalEstaCerrada:
                    resultadoMensaje = Recursos.Comanda.TextoCajaCerrada;
                    break;

                case EnumEstadoProceso.NumeroDeSalonIncorrecto:
                    resultadoMensaje = Recursos.Comanda.TextoSalonIncorrecto;
                    break;

                case EnumEstadoProceso.ComandaBloqueada:
                    resultadoMensaje = Recursos.Comanda.TextoComandaBloqueada;
                    break;

                case EnumEstadoProceso.ProcesadaCorrectamente_TotalComandaModificado:
                    // The order was saved, but its total changed, so the user still gets a message
                    // here.
                    resultadoMensaje = Recursos.Comanda.TextoComandaHaCambiado;
                    break;

                case EnumEstadoProceso.ObtenerComanda_ComandaNoAccesible:
                    resultadoMensaje = Recursos.Comanda.TextoComandaNoAccesible;
                    break;

                case EnumEstadoProceso.ObtenerComanda_ComandaNoEditable:
                    resultadoMensaje = Recursos.Comanda.TextoComandaNoEditable;
                    break;

                case EnumEstadoProceso.ObtenerComanda_ParametrosDeConexionNoPublicados:
                    resultadoMensaje = Recursos.Conexiones.ParametrosDeConexionNoPublicados;
                    break;

                case EnumEstadoProceso.Desconocido:
                    resultadoMensaje = "Error desconocido guardando la comanda.";
                    break;

                case EnumEstadoProceso.ArticuloDeMenuInexistente:
                    resultadoMensaje = Recursos.Conexiones.ArticuloDeMenuInexistente;
                    break;

                case EnumEstadoProceso.ErroresDeConfiguracion:
                    // The only case that uses mensajeErrorConfiguracion; the resources build the
                    // message around it.
                    resultadoMensaje = Recursos.Generales.ErroresDeConfiguracion(mensajeErrorConfiguracion);
                    break;

                case EnumEstadoProceso.LicenciaDemo:
                    resultadoMensaje = "En versión demostración solo se permite abrir la mesa 1 del salón 1";
                    break;

                case EnumEstadoProceso.GuardarComanda_ComandaConImporteSuperiorAlPermitido:
                    resultadoMensaje = Recursos.Comanda.TextoComandaConImporteSuperiorAlPermitido;
                    break;
            }
            return resultadoMensaje;
        }

        /// <summary>
        /// Converts a fetch state so fetch and save failures share DameMensajeError. Four states
        /// map to their ObtenerComanda_ counterparts; LicenciaDemo, MesaConSubmesas and
        /// ComandaConRecargoDeMesa match no case and become Desconocido. Example: ComandaNoEditable
        /// (1) becomes ObtenerComanda_ComandaNoEditable (9), whose message is
        /// TextoComandaNoEditable.
        /// </summary>
        public static EnumEstadoProceso DameEnumEstadoProceso(RespuestaObtenerComanda.EnumEstadoProceso estadoObtener)
        {
            // The result for any fetch state not listed below.
            var estado = EnumEstadoProceso.Desconocido;
            switch (estadoObtener)
            {
                case RespuestaObtenerComanda.EnumEstadoProceso.ParametrosDeConexionNoPublicados:
                    estado = EnumEstadoProceso.ObtenerComanda_ParametrosDeConexionNoPublicados;
                    break;

                case RespuestaObtenerComanda.EnumEstadoProceso.ProcesadoCorrectamente:
                    estado = EnumEstadoProceso.ObtenerComanda_ProcesadaCorrectamente;
                    break;

                case RespuestaObtenerComanda.EnumEstadoProceso.ComandaNoEditable:
                    estado = EnumEstadoProceso.ObtenerComanda_ComandaNoEditable;
                    break;

                case RespuestaObtenerComanda.EnumEstadoProceso.ComandaNoAccesible:
                    estado = EnumEstadoProceso.ObtenerComanda_ComandaNoAccesible;
                    break;
            }
            return estado;
        }
    }
}

/*
 * Response to a pay-order request: a process state, the data for starting the gateway transaction,
 * and an error text from the server. DameMensajeError turns the state into text for the user. The
 * DameEnumEstadoProceso overloads convert get-order and save-order states into this enum, and the
 * get-order overload chains through RespuestaGuardarComanda.
 */
using System;
using DominioCustomerAndFood.Almacenamiento.Entidades.Transacciones;
using DominioCustomerAndFood.Recursos;

namespace DominioCustomerAndFood.Conexion.Respuestas
{
    [Serializable()]
    public class RespuestaPagarComanda
    {
        /// <summary>
        /// Holds this class's EnumEstadoProceso, which DameMensajeError reads to choose the
        /// message.
        /// </summary>
        public EnumEstadoProceso EstadoComanda { get; set; }
        public DatosInicioTransaccion Resultado { get; set; }
        /// <summary>
        /// Used by DameMensajeError only for Desconocido, where it is placed before a fixed suffix.
        /// </summary>
        public String MensajeErrorSalida { get; set; }

        /// <summary>
        /// Values 9 to 18 mirror RespuestaGuardarComanda states under GuardarComanda_ and
        /// ObtenerComanda_ prefixes, and 22 is one more save-order state. Desconocido (-1) is what
        /// DameEnumEstadoProceso returns for an unmapped input. Three values mean success: 0, 10
        /// and 15.
        /// </summary>
        public enum EnumEstadoProceso
        {
            Desconocido = -1,
            ProcesadoCorrectamente = 0, 
            ErrorConectandoConElTPV = 1, 
            ErrorConectandoConLaApi = 2, 
            ImporteIncorrecto = 3, 
            PasarelaNoImplementada = 4, 
            PasarelaNoConfigurada = 5, 
            ErrorAlIniciarTransaccion = 6, 
            DatosTarjetaIncorrectos = 7, 
            EstadoComandaIncorrecto = 8,
            GuardarComanda_ProcesadaCorrectamente_TotalComandaModificado = 9, 
            GuardarComanda_ProcesadoCorrectamente = 10, 
            GuardarComanda_ErrorConectandoConLaApi = 11, 
            GuardarComanda_LaCajaDelTerminalEstaCerrada = 12, 
            GuardarComanda_NumeroDeSalonIncorrecto = 13, 
            GuardarComanda_ComandaBloqueada = 14,
            ObtenerComanda_ProcesadoCorrectamente = 15, 
            ObtenerComanda_ComandaNoAccesible = 16, 
            ObtenerComanda_ComandaNoEditable = 17, 
            ObtenerComanda_ParametrosDeConexionNoPublicados = 18,
            FormaDePagoMalConfigurada = 19,
            LicenciaDemo = 20,
            LaCajaDelTerminalEstaCerrada = 21,
            GuardarComanda_ComandaConImporteSuperiorAlPermitido = 22,

        };

        /// <summary>
        /// Each of the 24 declared states has a case. The three success states return an empty
        /// string, and so does a value outside the enum. Failures read localized text from Recursos
        /// where a resource exists and use fixed Spanish sentences otherwise, so Recursos is
        /// dereferenced only in the resource cases. Several states share a text:
        /// ErrorConectandoConElTPV with ObtenerComanda_ComandaNoAccesible, the two API connection
        /// errors, and both LaCajaDelTerminalEstaCerrada states.
        /// </summary>
        public static String DameMensajeError(EnumEstadoProceso estadoComanda, RecursosApp Recursos, String mensajeErrorSalida)
        {
            String texto = "";

            switch (estadoComanda)
            {
                case EnumEstadoProceso.ErrorConectandoConElTPV:
                    texto = Recursos.Comanda.TextoComandaNoAccesible;
                    break;
                case EnumEstadoProceso.ProcesadoCorrectamente:
                case EnumEstadoProceso.GuardarComanda_ProcesadoCorrectamente:
                case EnumEstadoProceso.ObtenerComanda_ProcesadoCorrectamente:
                    texto = "";
                    break;
                case EnumEstadoProceso.GuardarComanda_ErrorConectandoConLaApi:
                    texto = Recursos.Conexiones.ErrorConectandoConElServidor;
                    break;
                case EnumEstadoProceso.GuardarComanda_LaCajaDelTerminalEstaCerrada:
                    texto = Recursos.Comanda.TextoCajaCerrada;
                    break;
                case EnumEstadoProceso.GuardarComanda_NumeroDeSalonIncorrecto:
                    texto = Recursos.Comanda.TextoSalonIncorrecto;
                    break;
                case EnumEstadoProceso.GuardarComanda_ComandaBloqueada:
                    texto = Recursos.Comanda.TextoComandaBloqueada;
                    break;
                case EnumEstadoProceso.GuardarComanda_ProcesadaCorrectamente_TotalComandaModificado:
                    texto = Recursos.Comanda.TextoComandaHaCambiado;
                    break;
                case EnumEstadoProceso.ObtenerComanda_ComandaNoAccesible:
                    texto = Recursos.Comanda.TextoComandaNoAccesible;
                    break;
                case EnumEstadoProceso.ObtenerComanda_ComandaNoEditable:
                    texto = Recursos.Comanda.TextoComandaNoEditable;
                    break;
                case EnumEstadoProceso.ObtenerComanda_ParametrosDeConexionNoPublicados:
                    texto = Recursos.Conexiones.ParametrosDeConexionNoPublicados;
                    break;
                case EnumEstadoProceso.ErrorConectandoConLaApi:
                    texto = Recursos.Conexiones.ErrorConectandoConElServidor;
                    break;
                case EnumEstadoProceso.ImporteIncorrecto:
                    texto = Recursos.PasarelaDePago.TextoImporteIncorrecto;
                    break;
                case EnumEstadoProceso.DatosTarjetaIncorrectos:
                    texto = Recursos.PasarelaDePago.DatosTarjetaIncorrectos;
                    break;
                case EnumEstadoProceso.ErrorAlIniciarTransaccion:
                    // Fixed Spanish text that, unlike the resource cases, is not localized through
                    // RecursosApp.
                    texto = "Error iniciando la transacción.";
                    break;
                case EnumEstadoProceso.EstadoComandaIncorrecto:
                    texto = "Estado de comanda incorrecto, sólo se permite pagar comandas que hayan sido enviadas a cocina";
                    break;
                case EnumEstadoProceso.PasarelaNoImplementada:
                    texto = "Pasarela de pago no implementada.";
                    break;
                // The server message leads the text. With mensajeErrorSalida "Timeout" the result
                // is "Timeout. Error pagando la comanda."; a null message concatenates as empty
                // and gives ". Error pagando la comanda."
                case EnumEstadoProceso.Desconocido:
                    texto = mensajeErrorSalida + ". Error pagando la comanda.";
                    break;
                case EnumEstadoProceso.FormaDePagoMalConfigurada:
                    texto = "Forma de pago mal configurada, por favor revise la configuración y vuelva a publicar los datos.";
                    break;
                case EnumEstadoProceso.PasarelaNoConfigurada:
                    texto = "Pasarela web no configurada.";
                    break;
                case EnumEstadoProceso.LicenciaDemo:
                    texto = "En versión demostración solo se permite abrir la mesa 1 del salón 1";
                    break;
                case EnumEstadoProceso.LaCajaDelTerminalEstaCerrada:
                    texto = Recursos.Comanda.TextoCajaCerrada;
                    break;
                case EnumEstadoProceso.GuardarComanda_ComandaConImporteSuperiorAlPermitido:
                    texto = Recursos.Comanda.TextoComandaConImporteSuperiorAlPermitido;
                    break;
            }

            return texto;
        }

        /// <summary>
        /// Two-step mapping through the save-order enum. Get-order ErrorConectandoConElTPV becomes
        /// save-order ObtenerComanda_ComandaNoAccesible (7) and then
        /// ObtenerComanda_ComandaNoAccesible (16) here. Get-order success becomes
        /// GuardarComanda_ProcesadoCorrectamente (10), not ObtenerComanda_ProcesadoCorrectamente
        /// (15).
        /// </summary>
        public static EnumEstadoProceso DameEnumEstadoProceso(RespuestaObtenerComanda.EnumEstadoProceso estadoObtener)
        {
            return DameEnumEstadoProceso(RespuestaGuardarComanda.DameEnumEstadoProceso(estadoObtener));
        }

        /// <summary>
        /// All ten save-order states have a case, so the initial Desconocido (-1) comes back only
        /// for a value outside that enum. Each state maps to its prefixed counterpart except
        /// ErrorConectandoConElTPV, which maps to the unprefixed ErrorConectandoConElTPV (1).
        /// </summary>
        public static EnumEstadoProceso DameEnumEstadoProceso(RespuestaGuardarComanda.EnumEstadoProceso estadoObtener)
        {
            EnumEstadoProceso estado = EnumEstadoProceso.Desconocido;

            switch (estadoObtener)
            {
                case RespuestaGuardarComanda.EnumEstadoProceso.ProcesadaCorrectamente_TotalComandaModificado:
                    estado = EnumEstadoProceso.GuardarComanda_ProcesadaCorrectamente_TotalComandaModificado;
                    break;
                case RespuestaGuardarComanda.EnumEstadoProceso.ProcesadoCorrectamente:
                    estado = EnumEstadoProceso.GuardarComanda_ProcesadoCorrectamente;
                    break;
                case RespuestaGuardarComanda.EnumEstadoProceso.ErrorConectandoConLaApi:
                    estado = EnumEstadoProceso.GuardarComanda_ErrorConectandoConLaApi;
                    break;
                case RespuestaGuardarComanda.EnumEstadoProceso.ErrorConectandoConElTPV:
                    estado = EnumEstadoProceso.ErrorConectandoConElTPV;
                    break;
                case RespuestaGuardarComanda.EnumEstadoProceso.LaCajaDelTerminalEstaCerrada:
                    estado = EnumEstadoProceso.GuardarComanda_LaCajaDelTerminalEstaCerrada;
                    break;
                case RespuestaGuardarComanda.EnumEstadoProceso.NumeroDeSalonIncorrecto:
                    estado = EnumEstadoProceso.GuardarComanda_NumeroDeSalonIncorrecto;
                    break;
                case RespuestaGuardarComanda.EnumEstadoProceso.ComandaBloqueada:
                    estado = EnumEstadoProceso.GuardarComanda_ComandaBloqueada;
                    break;
                case RespuestaGuardarComanda.EnumEstadoProceso.ObtenerComanda_ComandaNoAccesible:
                    estado = EnumEstadoProceso.ObtenerComanda_ComandaNoAccesible;
                    break;
                case RespuestaGuardarComanda.EnumEstadoProceso.ObtenerComanda_ComandaNoEditable:
                    estado = EnumEstadoProceso.ObtenerComanda_ComandaNoEditable;
                    break;
                case RespuestaGuardarComanda.EnumEstadoProceso.ObtenerComanda_ParametrosDeConexionNoPublicados:
                    estado = EnumEstadoProceso.ObtenerComanda_ParametrosDeConexionNoPublicados;
                    break;
            }

            return estado;
        }        
    }
}

/*
 * Holds the payment-form texts (card field labels, pay and order button names, diner-split and
 * invoice-email prompts) as Spanish defaults that CargarTraducciones can replace for one language.
 * Each public property only returns its backing field, so a text changes only when
 * CargarTraducciones runs; that method looks up keys 300 to 319 through
 * ConfiguracionTraducciones.DameTraduccion and overwrites the fields. Code that reads the
 * properties before that call gets the initial Spanish strings.
 */
using DominioCustomerAndFood.Configuraciones.Traducciones;

namespace DominioCustomerAndFood.Recursos
{
    /// <summary>
    /// Implements IRecursosTraducidos, as the other Recursos classes do, so callers can load
    /// translations into each group through the same CargarTraducciones signature.
    /// </summary>
    public class RecursosFormasDePago : IRecursosTraducidos
    {
        public string Titulo { get { return _Titulo; } }
        public string LabelNombreTitular { get { return _LabelNombreTitular; } }
        public string LabelNumeroTarjeta { get { return _LabelNumeroTarjeta; } }
        public string LabelFechaExpiracion { get { return _LabelFechaExpiracion; } }
        public string LabelCVC { get { return _LabelCVC; } }
        public string NombreBotonPagar { get { return _NombreBotonPagar; } }
        public string NombreBotonPagarPorPartes { get { return _NombreBotonPagarPorPartes; } }
        public string NombreBotonDivisionPorImporte { get { return _NombreBotonDivisionPorImporte; } }
        public string NombreBotonDivisionPorComensales { get { return _NombreBotonDivisionPorComensales; } }
        public string NombreBotonPagarTodo { get { return _NombreBotonPagarTodo; } }

        public string NombreBotonPagarPedir { get { return _NombreBotonPagarPedir; } }
        public string NombreBotonPedir { get { return _NombreBotonPedir; } }
        public string NombreBotonPedirPagar { get { return _NombreBotonPedirPagar; } }

        /// <summary>
        /// The "Largo" variants carry a longer explanatory sentence for the same field as their
        /// short counterpart and have their own keys, so each must be translated separately.
        /// </summary>
        public string TextoNumeroDeComensales { get { return _TextoNumeroDeComensales; } }
        public string TextoNumeroDeComensalesLargo { get { return _TextoNumeroDeComensalesLargo; } }
        public string TextoPartesAPagar { get { return _TextoPartesAPagar; } }
        public string TextoPartesAPagarLargo { get { return _TextoPartesAPagarLargo; } }
        public string TextoEmailEnvioFactura { get { return _TextoEmailEnvioFactura; } }
        public string TextoEmailEnvioFacturaLargo { get { return _TextoEmailEnvioFacturaLargo; } }
        public string TextoRelleneDatosTarjeta { get { return _TextoRelleneDatosTarjeta; } }

        /// <summary>
        /// Each line hands DameTraduccion the current field value, a fixed key and the language
        /// code, and stores whatever comes back in that same field. Because the field is
        /// overwritten, a second call for another language passes the previously loaded text as the
        /// first argument rather than the Spanish initial value.
        /// </summary>
        public void CargarTraducciones(ConfiguracionTraducciones config, string codigoIdioma)
        {
            // Keys run in sequence from "300" for Titulo to "319" for TextoRelleneDatosTarjeta; a
            // new text needs an unused key in the translation data and a matching line here, or it
            // keeps its initial value.
            _Titulo = config.DameTraduccion(_Titulo, "300", codigoIdioma);
            _LabelNombreTitular = config.DameTraduccion(_LabelNombreTitular, "301", codigoIdioma);
            _LabelNumeroTarjeta = config.DameTraduccion(_LabelNumeroTarjeta, "302", codigoIdioma);
            _LabelFechaExpiracion = config.DameTraduccion(_LabelFechaExpiracion, "303", codigoIdioma);
            _LabelCVC = config.DameTraduccion(_LabelCVC, "304", codigoIdioma);
            _NombreBotonPagar = config.DameTraduccion(_NombreBotonPagar, "305", codigoIdioma);
            _NombreBotonPagarPorPartes = config.DameTraduccion(_NombreBotonPagarPorPartes, "306", codigoIdioma);
            _NombreBotonDivisionPorImporte = config.DameTraduccion(_NombreBotonDivisionPorImporte, "307", codigoIdioma);
            _NombreBotonDivisionPorComensales = config.DameTraduccion(_NombreBotonDivisionPorComensales, "308", codigoIdioma);
            _NombreBotonPagarTodo = config.DameTraduccion(_NombreBotonPagarTodo, "309", codigoIdioma);
            // Keys 310 to 312 cover the combined pay-and-order buttons; the key order matches the
            // order of the property declarations, so each field's key can be read off by position.
            _NombreBotonPagarPedir = config.DameTraduccion(_NombreBotonPagarPedir, "310", codigoIdioma);
            _NombreBotonPedir = config.DameTraduccion(_NombreBotonPedir, "311", codigoIdioma);
            _NombreBotonPedirPagar = config.DameTraduccion(_NombreBotonPedirPagar, "312", codigoIdioma);
            _TextoNumeroDeComensales = config.DameTraduccion(_TextoNumeroDeComensales, "313", codigoIdioma);
            _TextoNumeroDeComensalesLargo = config.DameTraduccion(_TextoNumeroDeComensalesLargo, "314", codigoIdioma);
            _TextoPartesAPagar = config.DameTraduccion(_TextoPartesAPagar, "315", codigoIdioma);
            _TextoPartesAPagarLargo = config.DameTraduccion(_TextoPartesAPagarLargo, "316", codigoIdioma);
            _TextoEmailEnvioFactura = config.DameTraduccion(_TextoEmailEnvioFactura, "317", codigoIdioma);
            _TextoEmailEnvioFacturaLargo = config.DameTraduccion(_TextoEmailEnvioFacturaLargo, "318", codigoIdioma);
            _TextoRelleneDatosTarjeta = config.DameTraduccion(_TextoRelleneDatosTarjeta, "319", codigoIdioma);
        }

        /// <summary>
        /// Initial values serve as the text shown until CargarTraducciones runs and as the first
        /// argument given to DameTraduccion on the first load.
        /// </summary>
        private string _Titulo = "Formulario de pago";
        private string _LabelNombreTitular = "Nombre Completo";
        private string _LabelNumeroTarjeta = "Número Tarjeta";
        private string _LabelFechaExpiracion = "Fecha Expiración (MM/AA)";
        private string _LabelCVC = "CVC";
        private string _NombreBotonPagar = "Pagar";
        private string _NombreBotonPagarPorPartes = "Pagar por partes";
        private string _NombreBotonDivisionPorImporte = "Importe parcial";
        private string _NombreBotonDivisionPorComensales = "División por comensales";
        private string _NombreBotonPagarTodo = "Pagar todo";
        private string _NombreBotonPagarPedir = "Pagar y Pedir";
        private string _NombreBotonPedir = "Pedir";
        private string _NombreBotonPedirPagar = "Pedir y Pagar";
        private string _TextoNumeroDeComensales = "Número de comensales";
        private string _TextoNumeroDeComensalesLargo = "Número de comensales entre los que se va a partir el pago de la comanda.";
        private string _TextoPartesAPagar = "Partes a pagar";
        private string _TextoPartesAPagarLargo = "Número de comensales de los cuales usted va a efectuar el pago.";
        private string _TextoEmailEnvioFactura = "Email envío factura";
        private string _TextoEmailEnvioFacturaLargo = "Escriba una dirección de correo electrónico donde desee que le enviemos una copia de la factura.";
        private string _TextoRelleneDatosTarjeta = "Por favor, rellene los datos de la tarjeta antes de continuar.";

    }
}

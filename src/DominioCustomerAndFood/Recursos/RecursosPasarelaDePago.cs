/*
 * Holds the payment-gateway texts (amount and card errors, progress and redirect messages, payment
 * states, terms acceptance) and, in the nested RecursosReciboBancario, the labels of a payment
 * receipt. The constructor creates the receipt group, and CargarTraducciones first overwrites this
 * group's fields with keys 400 to 417 and then forwards the same configuration and language code
 * to the receipt, which uses keys 450 to 459. One call on the outer object therefore localizes
 * both groups; properties return backing fields only, so texts read before that call are the
 * Spanish initial values.
 */
using DominioCustomerAndFood.Configuraciones.Traducciones;

namespace DominioCustomerAndFood.Recursos
{
    public class RecursosPasarelaDePago : IRecursosTraducidos
    {
        /// <summary>
        /// Get-only and assigned once in the constructor, so every caller reaches the same receipt
        /// instance, and that instance is the one CargarTraducciones updates.
        /// </summary>
        public RecursosReciboBancario ReciboBancario { get; }


        public string TextoImporteIncorrecto { get { return _TextoImporteIncorrecto; } }
        public string TextoPasarelaNoImplementada { get { return _TextoPasarelaNoImplementada; } }
        public string TextoErrorObteniendoLosDatosDeLaTransaccion { get { return _TextoErrorObteniendoLosDatosDeLaTransaccion; } }
        public string TextoObteniendoLosDatosDeLaTransaccion { get { return _TextoObteniendoLosDatosDeLaTransaccion; } }
        public string DatosTarjetaIncorrectos { get { return _DatosTarjetaIncorrectos; } }
        public string TextoPagoRealizadoCorrectamente { get { return _TextoPagoRealizadoCorrectamente; } }
        public string TextoErrorRealizandoElPago { get { return _TextoErrorRealizandoElPago; } }
        public string TextoPagoPendienteDeValidacion { get { return _TextoPagoPendienteDeValidacion; } }
        /// <summary>
        /// Longer message for a payment still in progress, asking whoever started it to call the
        /// waiter; it has its own key, 412, separate from the short pending text at key 407.
        /// </summary>
        public string TextoPagoPendienteDeValidacion_LlameAlCamarero { get { return _TextoPagoPendienteDeValidacion_LlameAlCamarero; } }

        public string TextoIdentificadorDelPago { get { return _TextoIdentificadorDelPago; } }
        public string TextoPagosRealizados { get { return _TextoPagosRealizados; } }
        public string TextoAlPulsarBotonPagar { get { return _TextoAlPulsarBotonPagar; } }
        public string TextoRedirigiendo { get { return _TextoRedirigiendo; } }
        public string TextoValidandoPago { get { return _TextoValidandoPago; } }
        public string TextoEstamosRedirigiendoleALaPasarela { get { return _TextoEstamosRedirigiendoleALaPasarela; } }
        public string TextoPagoReembolsado { get { return _TextoPagoReembolsado; } }
        public string TextoAcepteLosTerminosYCondiciones { get { return _TextoAcepteLosTerminosYCondiciones; } }
        public string TextoAceptoLosTerminosYCondiciones { get { return _TextoAceptoLosTerminosYCondiciones; } }

        /// <summary>
        /// Initial Spanish texts, used until a translation load and passed to DameTraduccion as the
        /// first argument on the first load. _TextoRedirigiendo and
        /// _TextoEstamosRedirigiendoleALaPasarela hold almost the same sentence but are loaded from
        /// different keys, 411 and 414.
        /// </summary>
        private string _TextoImporteIncorrecto = "Importe incorrecto: El importe no puede ser cero ni mayor que el importe pendiente a pagar.";
        private string _TextoPasarelaNoImplementada = "Pasarela de pago no implementada.";
        private string _TextoErrorObteniendoLosDatosDeLaTransaccion = "Error obteniendo los datos de la transacción.";
        private string _TextoObteniendoLosDatosDeLaTransaccion = "Obteniendo los datos de la transacción, un momento por favor.";
        private string _DatosTarjetaIncorrectos = "Datos de la tarjeta bancaria incompletos o incorrectos.";
        private string _TextoPagoRealizadoCorrectamente = "Pago realizado correctamente";
        private string _TextoErrorRealizandoElPago = "Ha ocurrido algún error durante el proceso de pago";
        private string _TextoPagoPendienteDeValidacion = "Pago pendiente de validación";
        private string _TextoPagoPendienteDeValidacion_LlameAlCamarero = "El pago se encuentra en proceso. Si usted es quien inició el pago, por favor, llame al camarero para poder finalizar la operación.";
        private string _TextoIdentificadorDelPago = "Identificador del pago";
        private string _TextoPagosRealizados = "Pagos realizados";
        private string _TextoAlPulsarBotonPagar = "Al pulsar el botón \"Pagar\" será redirigido a la pasarela de pago";
        private string _TextoRedirigiendo = "Estamos redirigiéndole a la pasarela de pago, un momento por favor ....";
        private string _TextoValidandoPago = "Validando su pago, un momento por favor ....";
        private string _TextoEstamosRedirigiendoleALaPasarela = "Estamos redirigiendole a la pasarela de pago, un momento por favor ....";
        private string _TextoPagoReembolsado = "Pago anulado, consulte con el camarero";
        private string _TextoAcepteLosTerminosYCondiciones = "Para poder continuar, acepte los Términos y Condiciones";
        private string _TextoAceptoLosTerminosYCondiciones = "Acepto los Términos y Condiciones";

        /// <summary>
        /// ReciboBancario must exist before CargarTraducciones runs, since that method calls into
        /// it at the end; creating it here means it is never null after construction.
        /// </summary>
        public RecursosPasarelaDePago()
        {
            ReciboBancario = new RecursosReciboBancario();
        }


        /// <summary>
        /// Keys do not follow declaration order everywhere: "402" feeds the "obteniendo datos"
        /// field and "403" the error field, and "412" goes to the call-the-waiter message after
        /// "411", so match keys by the field named in each line, not by position.
        /// </summary>
        public void CargarTraducciones(ConfiguracionTraducciones config, string codigoIdioma)
        {
            _TextoImporteIncorrecto = config.DameTraduccion(_TextoImporteIncorrecto, "400", codigoIdioma);
            _TextoPasarelaNoImplementada = config.DameTraduccion(_TextoPasarelaNoImplementada, "401", codigoIdioma);
            _TextoObteniendoLosDatosDeLaTransaccion = config.DameTraduccion(_TextoObteniendoLosDatosDeLaTransaccion, "402", codigoIdioma);
            _TextoErrorObteniendoLosDatosDeLaTransaccion = config.DameTraduccion(_TextoErrorObteniendoLosDatosDeLaTransaccion, "403", codigoIdioma);
            _DatosTarjetaIncorrectos = config.DameTraduccion(_DatosTarjetaIncorrectos, "404", codigoIdioma);
            _TextoPagoRealizadoCorrectamente = config.DameTraduccion(_TextoPagoRealizadoCorrectamente, "405", codigoIdioma);
            _TextoErrorRealizandoElPago = config.DameTraduccion(_TextoErrorRealizandoElPago, "406", codigoIdioma);
            _TextoPagoPendienteDeValidacion = config.DameTraduccion(_TextoPagoPendienteDeValidacion, "407", codigoIdioma);
            _TextoIdentificadorDelPago = config.DameTraduccion(_TextoIdentificadorDelPago, "408", codigoIdioma);
            _TextoPagosRealizados = config.DameTraduccion(_TextoPagosRealizados, "409", codigoIdioma);
            _TextoAlPulsarBotonPagar = config.DameTraduccion(_TextoAlPulsarBotonPagar, "410", codigoIdioma);
            _TextoRedirigiendo = config.DameTraduccion(_TextoRedirigiendo, "411", codigoIdioma);
            _TextoPagoPendienteDeValidacion_LlameAlCamarero = config.DameTraduccion(_TextoPagoPendienteDeValidacion_LlameAlCamarero, "412", codigoIdioma);
            _TextoValidandoPago = config.DameTraduccion(_TextoValidandoPago, "413", codigoIdioma);
            _TextoEstamosRedirigiendoleALaPasarela = config.DameTraduccion(_TextoEstamosRedirigiendoleALaPasarela, "414", codigoIdioma);
            _TextoPagoReembolsado = config.DameTraduccion(_TextoPagoReembolsado, "415", codigoIdioma);
            _TextoAcepteLosTerminosYCondiciones = config.DameTraduccion(_TextoAcepteLosTerminosYCondiciones, "416", codigoIdioma);
            _TextoAceptoLosTerminosYCondiciones = config.DameTraduccion(_TextoAceptoLosTerminosYCondiciones, "417", codigoIdioma);

            // Runs after the outer fields so that one call on RecursosPasarelaDePago also loads
            // the receipt texts in the same language; without it the receipt would keep its
            // Spanish defaults.
            ReciboBancario.CargarTraducciones(config, codigoIdioma);
        }

        /// <summary>
        /// Receipt labels grouped as a nested type; it implements the same interface, so it can be
        /// loaded on its own, but here the outer CargarTraducciones loads it.
        /// </summary>
        public class RecursosReciboBancario : IRecursosTraducidos
        {
            /// <summary>
            /// Returns the translated title without a placeholder, for places that show it as plain
            /// text.
            /// </summary>
            public string Titulo_AntesStringFormat { get { return _Titulo; } }
            /// <summary>
            /// Appends " {0}" to the title so the result can be used as a string.Format pattern:
            /// string.Format(Titulo, "A1") with the defaults gives "Recibo de pago de la operación
            /// A1". A translated title containing braces would change how that pattern is parsed.
            /// </summary>
            public string Titulo { get { return Titulo_AntesStringFormat + " {0}"; } }

            public string TituloDatosDeLaOperacion { get { return _TituloDatosDeLaOperacion; } }
            public string LabelDescripcionDelProducto { get { return _LabelDescripcionDelProducto; } }
            public string LabelFechaHoraDeLaOperacion { get { return _LabelFechaHoraDeLaOperacion; } }
            public string LabelImporteDeLaOperacion { get { return _LabelImporteDeLaOperacion; } }
            public string LabelCodigoTransaccion { get { return _LabelCodigoTransaccion; } }

            public string TituloDatosDelComercio { get { return _TituloDatosDelComercio; } }
            public string LabelIdComercio { get { return _LabelIdComercio; } }
            public string LabelNombreComercio { get { return _LabelNombreComercio; } }
            public string LabelUrlComercio { get { return _LabelUrlComercio; } }

            /// <summary>
            /// Follows the same pattern as the outer method: each field is passed with its key to
            /// DameTraduccion and replaced by the result, with key 450 for the title, 451 to 455
            /// for the operation block and 456 to 459 for the merchant block.
            /// </summary>
            public void CargarTraducciones(ConfiguracionTraducciones config, string codigoIdioma)
            {
                _Titulo = config.DameTraduccion(_Titulo, "450", codigoIdioma);

                _TituloDatosDeLaOperacion = config.DameTraduccion(_TituloDatosDeLaOperacion, "451", codigoIdioma);
                _LabelDescripcionDelProducto = config.DameTraduccion(_LabelDescripcionDelProducto, "452", codigoIdioma);
                _LabelFechaHoraDeLaOperacion = config.DameTraduccion(_LabelFechaHoraDeLaOperacion, "453", codigoIdioma);
                _LabelImporteDeLaOperacion = config.DameTraduccion(_LabelImporteDeLaOperacion, "454", codigoIdioma);
                _LabelCodigoTransaccion = config.DameTraduccion(_LabelCodigoTransaccion, "455", codigoIdioma);

                _TituloDatosDelComercio = config.DameTraduccion(_TituloDatosDelComercio, "456", codigoIdioma);
                _LabelIdComercio = config.DameTraduccion(_LabelIdComercio, "457", codigoIdioma);
                _LabelNombreComercio = config.DameTraduccion(_LabelNombreComercio, "458", codigoIdioma);
                _LabelUrlComercio = config.DameTraduccion(_LabelUrlComercio, "459", codigoIdioma);
            }

            /// <summary>
            /// Spanish defaults for the receipt, grouped as title, operation data and merchant data
            /// in the same order as their keys.
            /// </summary>
            private string _Titulo = "Recibo de pago de la operación";

            private string _TituloDatosDeLaOperacion = "Datos de la operación";
            private string _LabelDescripcionDelProducto = "Descripción del producto";
            private string _LabelFechaHoraDeLaOperacion = "Fecha / hora de la operación";
            private string _LabelImporteDeLaOperacion = "Importe de la operación";
            private string _LabelCodigoTransaccion = "Identificador de la transacción";

            private string _TituloDatosDelComercio = "Datos del comercio";
            private string _LabelIdComercio = "ID del comercio";
            private string _LabelNombreComercio = "Nombre del comercio";
            private string _LabelUrlComercio = "URL del comercio";
        }
    }
}

/*
 * Holds the Spanish texts for the order, cart, payment, tip and line-editing screens, following
 * the same field-plus-getter pattern as the other resource classes. Every text starts as a
 * literal, is exposed through a get-only property, and can be replaced by CargarTraducciones. That
 * method asks ConfiguracionTraducciones.DameTraduccion for each text, using keys "50" to "93"
 * together with the language code. No getter in this class adds logic of its own: each returns its
 * field as it stands.
 */
using DominioCustomerAndFood.Configuraciones.Traducciones;

namespace DominioCustomerAndFood.Recursos
{
    public class RecursosComanda : IRecursosTraducidos
    {

        /// <summary>
        /// Until CargarTraducciones runs, every property here returns these Spanish literals.
        /// Afterwards each returns what DameTraduccion gave back for its key.
        /// </summary>
        private string _LabelComantarioLibre = "¿Desea alguna modificación adicional?";
        private string _TextoComandaNoEditable = "Ya no es posible continuar, su pedido está siendo gestionado por un camarero.";
        private string _TextoComandaNoAccesible = "Error conectando con el establecimiento.";
        private string _TextoCajaCerrada = "La caja del terminal se encuentra cerrada, vuelva a intentarlo pasados unos minutos.";
        private string _TextoSalonIncorrecto = "El salón seleccionado no es un salón válido.";
        private string _TextoComandaBloqueada = "El pedido está siendo gestionado por un camarero, vuelva a intentarlo pasados unos minutos.";
        private string _TextoComandaHaCambiado = "Su pedido ha sido modificado, es probable que el total de la comanda haya cambiado.";
        private string _TextoComandaProcesadaCorrectamente = "Su pedido ha sido enviado.";

        private string _TextoSuComanda      = "Ver pedido";
        private string _TextoSeleccionar    = "Seleccionar";
        private string _TextoSeleccionado   = "Seleccionado";
        private string _TextoAgregarAlCarrito = "Agregar al carrito";
        private string _TextoElijaUnaOpcion = "Elija una opción";
        private string _TextoYaDisponeDeUnaMesaAbierta = "Ya dispone de un pedido. ¿Qué desea hacer?";
        private string _TextoComprar = "Comprar";
        private string _TextoTotal = "Total";
        private string _TextoPendienteDePago = "Pendiente de pago";
        private string _TextoTotalPagado = "Pagado";
        /// <summary>
        /// A variant of _TextoPendienteDePago with its own field and key, "68", so the two
        /// pending-payment labels are translated independently.
        /// </summary>
        private string _TextoPendienteDePago_NoEnviadoACocina = "Pendiente de pago (no enviado a cocina)";
        private string _TextoPendienteValidacion = "Pendiente de validación";
        private string _ComandaSinCambios  = "No hay cambios en su pedido.";
        private string _TextoImporteAPagar = "Importe a pagar";

        private string _TextoSuComandaVaASerRevisadaPorUnCamarero = "Su pedido ha sido enviado a un camarero para que lo confirme.";
        private string _TextoPodraPagarCuandoSeConfirme = "Podrá pagar su pedido cuando se confirme.";
        private string _TextoComprobarSiSeHaConfirmadoComanda = "Comprobar si se ha confirmado mi pedido";

        private string _TextoBotonDesglose                      = "Desglose";

        private string _TextoPropina                            = "Propina";
        private string _TextoAgregarPropina                     = "Agregar propina";
        private string _TextoModificarPropina                   = "Modificar propina";
        /// <summary>
        /// Kept apart from _TextoModificarPropina, which is key "78", so the short button label and
        /// this long notice, key "79", can differ per language.
        /// </summary>
        private string _TextoModificarPropinaPorOtroComensal    = "Parece que otro comensal ha agregado una propina a la mesa. El total de la comanda ha cambiado.";

        private string _TextoProcesandoPeticion = "Estamos procesando su petición, un momento por favor...";

        private string _TextoSeVanAElinimarLineasNoEnviadas = "Se van a eliminar todas aquellas líneas que no se hayan enviado previamente.";

        private string _TextoOpcionesSeleccionables = "Opciones seleccionables";

        private string _TextoDecrementar = "Decrementar";
        private string _TextoIncrementar = "Incrementar";
        /// <summary>
        /// The short form of the unit label is a separate entry, key "85", alongside the singular
        /// and plural forms under keys "86" and "87".
        /// </summary>
        private string _AbreviacionUnidades = "uni.";
        private string _TextoUnidad = "Unidad";
        private string _TextoUnidades = "Unidades";
        private string _TextoTotalLinea = "Total Línea";
        private string _TextoPrecio = "Precio";
        private string _TextoEliminarLinea = "Eliminar Línea";
        /// <summary>
        /// This field does not appear in CargarTraducciones, so TextoInvita keeps this Spanish
        /// literal whatever language is loaded.
        /// </summary>
        private string _TextoInvita = "Invita";

        /// <summary>
        /// Both table errors below are translated, under keys "91" and "92".
        /// </summary>
        private string _ErrorMesasConSumbmesas = "Esta mesa tiene una división por submesas y no se puede obtener. Llame a un camarero.";
        private string _ErrorMesasConRecargo = "Esta mesa tiene un recargo asignado y no se puede obtener. Llame a un camarero.";

        private string _TextoComandaConImporteSuperiorAlPermitido = "La comanda supera el importe máximo permitido.";

        /// <summary>
        /// Each property returns its field with no formatting or fallback, so whatever string
        /// DameTraduccion returned reaches callers unchanged.
        /// </summary>
        public string LabelComantarioLibre { get { return _LabelComantarioLibre; } }
        public string TextoComandaNoEditable { get { return _TextoComandaNoEditable; } }
        public string TextoComandaNoAccesible { get { return _TextoComandaNoAccesible; } }
        public string TextoCajaCerrada { get { return _TextoCajaCerrada; } }
        public string TextoSalonIncorrecto { get { return _TextoSalonIncorrecto; } }
        public string TextoComandaBloqueada { get { return _TextoComandaBloqueada; } }
        public string TextoComandaHaCambiado { get { return _TextoComandaHaCambiado; } }
        public string TextoComandaProcesadaCorrectamente { get { return _TextoComandaProcesadaCorrectamente; } }

        public string TextoSuComanda { get { return _TextoSuComanda; } }
        public string TextoSeleccionar { get { return _TextoSeleccionar; } }
        public string TextoSeleccionado { get { return _TextoSeleccionado; } }
        public string TextoAgregarAlCarrito { get { return _TextoAgregarAlCarrito; } }
        public string TextoElijaUnaOpcion { get { return _TextoElijaUnaOpcion; } }
        public string TextoYaDisponeDeUnaMesaAbierta { get { return _TextoYaDisponeDeUnaMesaAbierta; } }
        public string TextoComprar { get { return _TextoComprar; } }
        public string TextoTotal { get { return _TextoTotal; } }
        public string TextoPendienteDePago { get { return _TextoPendienteDePago; } }
        public string TextoTotalPagado { get { return _TextoTotalPagado; } }
        public string TextoPendienteDePago_NoEnviadoACocina { get { return _TextoPendienteDePago_NoEnviadoACocina; } }
        public string TextoPendienteValidacion { get { return _TextoPendienteValidacion; } }
        public string ComandaSinCambios { get { return _ComandaSinCambios; } }

        public string TextoImporteAPagar { get { return _TextoImporteAPagar; } }

        public string TextoSuComandaVaASerRevisadaPorUnCamarero { get { return _TextoSuComandaVaASerRevisadaPorUnCamarero; } }
        public string TextoPodraPagarCuandoSeConfirme { get { return _TextoPodraPagarCuandoSeConfirme; } }
        public string TextoComprobarSiSeHaConfirmadoComanda { get { return _TextoComprobarSiSeHaConfirmadoComanda; } }


        public string TextoBotonDesglose { get { return _TextoBotonDesglose; } }

        public string TextoPropina                            { get { return _TextoPropina; } }
        public string TextoAgregarPropina                     { get { return _TextoAgregarPropina; } }
        public string TextoModificarPropina                   { get { return _TextoModificarPropina; } }
        public string TextoModificarPropinaPorOtroComensal    { get { return _TextoModificarPropinaPorOtroComensal; } }

        public string TextoProcesandoPeticion { get { return _TextoProcesandoPeticion; } }

        public string TextoSeVanAElinimarLineasNoEnviadas { get { return _TextoSeVanAElinimarLineasNoEnviadas; } }

        public string TextoOpcionesSeleccionables { get { return _TextoOpcionesSeleccionables; } }

        public string TextoDecrementar        { get { return _TextoDecrementar; } }
        public string TextoIncrementar        { get { return _TextoIncrementar; } }
        public string AbreviacionUnidades     { get { return _AbreviacionUnidades; } }
        public string TextoUnidad             { get { return _TextoUnidad; } }
        public string TextoUnidades           { get { return _TextoUnidades; } }
        public string TextoTotalLinea         { get { return _TextoTotalLinea; } }
        public string TextoPrecio             { get { return _TextoPrecio; } }
        public string TextoEliminarLinea      { get { return _TextoEliminarLinea; } }
        /// <summary>
        /// Reads a field that CargarTraducciones never reassigns, unlike its neighbours.
        /// </summary>
        public string TextoInvita             { get { return _TextoInvita; } }

        public string ErrorMesasConSumbmesas   { get { return _ErrorMesasConSumbmesas; } }
        public string ErrorMesasConRecargo     { get { return _ErrorMesasConRecargo; } }

        public string TextoComandaConImporteSuperiorAlPermitido { get { return _TextoComandaConImporteSuperiorAlPermitido; } }

        /// <summary>
        /// Overwrites each translatable field with the result of DameTraduccion, passing the
        /// field's current value, its key and codigoIdioma. Because the fields are rewritten in
        /// place, calling this a second time sends the previous call's output as the first argument
        /// rather than the original literal. Keys "50" to "93" are used here, so they do not
        /// overlap with the ranges used in the other resource classes ("1" to "30" and "200" to
        /// "202").
        /// </summary>
        public void CargarTraducciones(ConfiguracionTraducciones config
                                    , string codigoIdioma)
        {
            // Each key is bound to its field only on this line, so swapping two keys would swap
            // the texts shown for two different labels.
            _LabelComantarioLibre                = config.DameTraduccion(_LabelComantarioLibre, "50", codigoIdioma);
            _TextoComandaNoEditable              = config.DameTraduccion(_TextoComandaNoEditable, "51", codigoIdioma);
            _TextoComandaNoAccesible             = config.DameTraduccion(_TextoComandaNoAccesible, "52", codigoIdioma);
            _TextoCajaCerrada                    = config.DameTraduccion(_TextoCajaCerrada, "53", codigoIdioma);
            _TextoSalonIncorrecto                = config.DameTraduccion(_TextoSalonIncorrecto, "54", codigoIdioma);
            _TextoComandaBloqueada               = config.DameTraduccion(_TextoComandaBloqueada, "55", codigoIdioma);
            _TextoComandaHaCambiado              = config.DameTraduccion(_TextoComandaHaCambiado, "56", codigoIdioma);
            _TextoComandaProcesadaCorrectamente  = config.DameTraduccion(_TextoComandaProcesadaCorrectamente, "57", codigoIdioma);
            _TextoSuComanda                      = config.DameTraduccion(_TextoSuComanda, "58", codigoIdioma);
            _TextoSeleccionar                    = config.DameTraduccion(_TextoSeleccionar, "59", codigoIdioma);
            _TextoSeleccionado                   = config.DameTraduccion(_TextoSeleccionado, "60", codigoIdioma);
            _TextoAgregarAlCarrito               = config.DameTraduccion(_TextoAgregarAlCarrito, "61", codigoIdioma);
            _TextoElijaUnaOpcion                 = config.DameTraduccion(_TextoElijaUnaOpcion, "62", codigoIdioma);
            _TextoYaDisponeDeUnaMesaAbierta      = config.DameTraduccion(_TextoYaDisponeDeUnaMesaAbierta, "63", codigoIdioma);
            _TextoComprar                        = config.DameTraduccion(_TextoComprar, "64", codigoIdioma);
            _TextoTotal                          = config.DameTraduccion(_TextoTotal, "65", codigoIdioma);
            _TextoPendienteDePago                = config.DameTraduccion(_TextoPendienteDePago, "66", codigoIdioma);
            _TextoTotalPagado                    = config.DameTraduccion(_TextoTotalPagado, "67", codigoIdioma);
            _TextoPendienteDePago_NoEnviadoACocina = config.DameTraduccion(_TextoPendienteDePago_NoEnviadoACocina, "68", codigoIdioma);
            _TextoPendienteValidacion            = config.DameTraduccion(_TextoPendienteValidacion, "69", codigoIdioma);
            _ComandaSinCambios                   = config.DameTraduccion(_ComandaSinCambios, "70", codigoIdioma);
            _TextoImporteAPagar                  = config.DameTraduccion(_TextoImporteAPagar, "71", codigoIdioma);

            // Keys "72" to "74" cover the flow in which a waiter confirms the order before
            // payment.
            _TextoSuComandaVaASerRevisadaPorUnCamarero = config.DameTraduccion(_TextoSuComandaVaASerRevisadaPorUnCamarero, "72", codigoIdioma);
            _TextoPodraPagarCuandoSeConfirme = config.DameTraduccion(_TextoPodraPagarCuandoSeConfirme, "73", codigoIdioma);
            _TextoComprobarSiSeHaConfirmadoComanda = config.DameTraduccion(_TextoComprobarSiSeHaConfirmadoComanda, "74", codigoIdioma);

            _TextoBotonDesglose                      = config.DameTraduccion(_TextoBotonDesglose, "75", codigoIdioma);

            // Keys "76" to "79" cover the four tip texts, in declaration order.
            _TextoPropina                            = config.DameTraduccion(_TextoPropina, "76", codigoIdioma);
            _TextoAgregarPropina                     = config.DameTraduccion(_TextoAgregarPropina, "77", codigoIdioma);
            _TextoModificarPropina                   = config.DameTraduccion(_TextoModificarPropina, "78", codigoIdioma);
            _TextoModificarPropinaPorOtroComensal    = config.DameTraduccion(_TextoModificarPropinaPorOtroComensal, "79", codigoIdioma);

            _TextoProcesandoPeticion = config.DameTraduccion(_TextoProcesandoPeticion, "80", codigoIdioma);

            _TextoSeVanAElinimarLineasNoEnviadas = config.DameTraduccion(_TextoSeVanAElinimarLineasNoEnviadas, "81", codigoIdioma);

            _TextoOpcionesSeleccionables = config.DameTraduccion(_TextoOpcionesSeleccionables, "82", codigoIdioma);

            // Keys "83" to "90" cover the line-editing controls. _TextoInvita, declared among
            // them, gets no key.
            _TextoDecrementar = config.DameTraduccion(_TextoDecrementar, "83", codigoIdioma);
            _TextoIncrementar = config.DameTraduccion(_TextoIncrementar, "84", codigoIdioma);
            _AbreviacionUnidades = config.DameTraduccion(_AbreviacionUnidades, "85", codigoIdioma);
            _TextoUnidad = config.DameTraduccion(_TextoUnidad, "86", codigoIdioma);
            _TextoUnidades = config.DameTraduccion(_TextoUnidades, "87", codigoIdioma);
            _TextoTotalLinea = config.DameTraduccion(_TextoTotalLinea, "88", codigoIdioma);
            _TextoPrecio = config.DameTraduccion(_TextoPrecio, "89", codigoIdioma);
            _TextoEliminarLinea = config.DameTraduccion(_TextoEliminarLinea, "90", codigoIdioma);

            _ErrorMesasConSumbmesas = config.DameTraduccion(_ErrorMesasConSumbmesas, "91", codigoIdioma);
            _ErrorMesasConRecargo = config.DameTraduccion(_ErrorMesasConRecargo, "92", codigoIdioma);

            // Key "93" is the highest in this class.
            _TextoComandaConImporteSuperiorAlPermitido = config.DameTraduccion(_TextoComandaConImporteSuperiorAlPermitido, "93", codigoIdioma);
        }
    }
}

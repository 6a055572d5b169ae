/*
 * Holds general dialog texts such as warning and information titles, confirmations and menu words,
 * with Spanish defaults that CargarTraducciones overwrites using keys 250 to 262. Properties only
 * return their backing fields, so values change only through that load. ErroresDeConfiguracion
 * builds a message instead of returning a fixed text, and its prefix is not among the loaded keys.
 */
using DominioCustomerAndFood.Configuraciones.Traducciones;

namespace DominioCustomerAndFood.Recursos
{
    public class RecursosGenerales : IRecursosTraducidos
    {
        public string PalabraAtencion { get { return _PalabraAtencion; } }
        public string PalabraInformacion { get { return _PalabraInformacion; } }
        public string TextoProcesoFinalizadoCorrectamente { get { return _TextoProcesoFinalizadoCorrectamente; } }
        public string TextoSeleccioneUnaOpcion { get { return _TextoSeleccioneUnaOpcion; } }
        public string TextoAccionDesactivada { get { return _TextoAccionDesactivada; } }
        public string TextoDeseaContinuar { get { return _TextoDeseaContinuar; } }
        public string TextoServicioCerradoTemporalmente { get { return _TextoServicioCerradoTemporalmente; } }
        public string TextoInicio { get { return _TextoInicio; } }
        public string TextoValidar { get { return _TextoValidar; } }
        public string TextoOpcional { get { return _TextoOpcional; } }
        public string TextoSalir { get { return _TextoSalir; } }
        public string TextoOpcionNoPermitida { get { return _TextoOpcionNoPermitida; } }
        public string TextoSeguroDeseaContinuar { get { return _TextoSeguroDeseaContinuar; } }

        /// <summary>
        /// Concatenates the fixed prefix, which already ends in a colon and space, with the
        /// caller's message: passing "falta el idioma" returns the prefix followed directly by
        /// "falta el idioma". Because _ErroresDeConfiguracion has no key in CargarTraducciones, the
        /// prefix keeps its initial Spanish text whatever language is loaded. A null mensajeError
        /// yields just the prefix, since string concatenation treats null as empty.
        /// </summary>
        public string ErroresDeConfiguracion(string mensajeError)
        {
            return _ErroresDeConfiguracion + mensajeError;
        }

        /// <summary>
        /// Each call stores DameTraduccion's result back into the field it was given, so a later
        /// load for another language receives the already loaded text as its first argument.
        /// </summary>
        public void CargarTraducciones(ConfiguracionTraducciones config, string codigoIdioma)
        {
            _PalabraAtencion = config.DameTraduccion(_PalabraAtencion, "250", codigoIdioma);
            _PalabraInformacion = config.DameTraduccion(_PalabraInformacion, "251", codigoIdioma);
            _TextoProcesoFinalizadoCorrectamente = config.DameTraduccion(_TextoProcesoFinalizadoCorrectamente, "252", codigoIdioma);
            _TextoSeleccioneUnaOpcion = config.DameTraduccion(_TextoSeleccioneUnaOpcion, "253", codigoIdioma);
            _TextoAccionDesactivada = config.DameTraduccion(_TextoAccionDesactivada, "254", codigoIdioma);
            // TextoDeseaContinuar (key 255) and TextoSeguroDeseaContinuar (key 262) start with
            // identical text but are separate entries, so their translations can differ.
            _TextoDeseaContinuar = config.DameTraduccion(_TextoDeseaContinuar, "255", codigoIdioma);
            _TextoServicioCerradoTemporalmente = config.DameTraduccion(_TextoServicioCerradoTemporalmente, "256", codigoIdioma);
            _TextoInicio = config.DameTraduccion(_TextoInicio, "257", codigoIdioma);
            _TextoValidar = config.DameTraduccion(_TextoValidar, "258", codigoIdioma);
            _TextoOpcional = config.DameTraduccion(_TextoOpcional, "259", codigoIdioma);
            _TextoSalir = config.DameTraduccion(_TextoSalir, "260", codigoIdioma);
            _TextoOpcionNoPermitida = config.DameTraduccion(_TextoOpcionNoPermitida, "261", codigoIdioma);
            _TextoSeguroDeseaContinuar = config.DameTraduccion(_TextoSeguroDeseaContinuar, "262", codigoIdioma);
        }

        private string _PalabraAtencion = "¡Atención!";
        private string _PalabraInformacion = "Información";
        private string _TextoProcesoFinalizadoCorrectamente = "Proceso finalizado correctamente";
        private string _TextoSeleccioneUnaOpcion = "Por favor, seleccione una opción antes de continuar";
        private string _ErroresDeConfiguracion = "Existen errores en la configuración, por favor revíselos antes de continuar: ";
        private string _TextoAccionDesactivada = "Acción desactivada";
        private string _TextoDeseaContinuar = "¿Seguro que desea continuar?";
        private string _TextoServicioCerradoTemporalmente = "Servicio cerrado temporalmente";
        private string _TextoInicio = "Inicio";
        private string _TextoValidar = "Validar";
        private string _TextoOpcional = "Opcional";
        private string _TextoSalir = "Salir";
        private string _TextoOpcionNoPermitida = "Opción no permitida";
        private string _TextoSeguroDeseaContinuar = "¿Seguro que desea continuar?";
    }
}

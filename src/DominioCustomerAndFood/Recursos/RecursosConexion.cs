/*
 * Holds the Spanish texts shown for connection and loading problems, and translates three of them
 * through ConfiguracionTraducciones.DameTraduccion using keys "200" to "202".
 */
using DominioCustomerAndFood.Configuraciones.Traducciones;

namespace DominioCustomerAndFood.Recursos
{
    public class RecursosConexion : IRecursosTraducidos
    {

        private string _ErrorConectandoConElServidor = "Error al conectar con el servidor, por favor inténtelo de nuevo pasados unos minutos.";
        private string _MensajeCargandoDatos = "Cargando datos, un momento por favor ...";
        private string _ArticuloDeMenuInexistente    = "Existen artículos del menú que no pueden procesarse, para poder continuar, póngase en contacto con el camarero.";

        public string ErrorConectandoConElServidor { get { return _ErrorConectandoConElServidor; } }
        public string MensajeCargandoDatos { get { return _MensajeCargandoDatos; } }
        public string ArticuloDeMenuInexistente { get { return _ArticuloDeMenuInexistente; } }
        /// <summary>
        /// Returns a literal on every read instead of a field, so it keeps this Spanish text
        /// whatever CargarTraducciones is given.
        /// </summary>
        public string ParametrosDeConexionNoPublicados { get { return "No se ha podido conectar con el TPV, es posible que no se hayan publicado los parámetros de conexión."; } }

        /// <summary>
        /// Reassigns the three fields in place. As in the other resource classes, each call passes
        /// the field's current value, so repeated calls chain on earlier results.
        /// </summary>
        public void CargarTraducciones(ConfiguracionTraducciones config
                                    , string codigoIdioma)
        {
            _ErrorConectandoConElServidor = config.DameTraduccion(_ErrorConectandoConElServidor, "200", codigoIdioma);
            _MensajeCargandoDatos         = config.DameTraduccion(_MensajeCargandoDatos, "201", codigoIdioma);
            _ArticuloDeMenuInexistente         = config.DameTraduccion(_ArticuloDeMenuInexistente, "202", codigoIdioma);
        }
    }
}

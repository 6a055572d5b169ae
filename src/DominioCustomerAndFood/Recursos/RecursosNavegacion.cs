/*
 * Holds the navigation button names and the navigate-to-venue text, with Spanish defaults that
 * CargarTraducciones replaces using keys 150 to 156 in declaration order. Each property returns
 * its backing field only, so reading it before the load gives the initial text.
 */
using DominioCustomerAndFood.Configuraciones.Traducciones;

namespace DominioCustomerAndFood.Recursos
{
    public class RecursosNavegacion : IRecursosTraducidos
    {
        public string NombreBotonVolver { get { return _NombreBotonVolver; } }
        public string NombreBotonSiguiente { get { return _NombreBotonSiguiente; } }
        public string NombreBotonCerrar { get { return _NombreBotonCerrar; } }
        public string NombreBotonAnterior { get { return _NombreBotonAnterior; } }
        public string NombreBotonAceptar { get { return _NombreBotonAceptar; } }
        public string NombreBotonCancelar { get { return _NombreBotonCancelar; } }

        public string TextoNavegarHaciaElLocal { get { return _TextoNavegarHaciaElLocal; } }

        /// <summary>
        /// Each line passes the current field, its key and the language code to DameTraduccion and
        /// writes the result back, so repeating the call for another language starts from the
        /// previously loaded text rather than the Spanish default. Adding a button means a new
        /// field, property, key and line here.
        /// </summary>
        public void CargarTraducciones(ConfiguracionTraducciones config, string codigoIdioma)
        {
            _NombreBotonVolver = config.DameTraduccion(_NombreBotonVolver, "150", codigoIdioma);
            _NombreBotonSiguiente = config.DameTraduccion(_NombreBotonSiguiente, "151", codigoIdioma);
            _NombreBotonCerrar = config.DameTraduccion(_NombreBotonCerrar, "152", codigoIdioma);
            _NombreBotonAnterior = config.DameTraduccion(_NombreBotonAnterior, "153", codigoIdioma);
            _NombreBotonAceptar = config.DameTraduccion(_NombreBotonAceptar, "154", codigoIdioma);
            _NombreBotonCancelar = config.DameTraduccion(_NombreBotonCancelar, "155", codigoIdioma);
            _TextoNavegarHaciaElLocal = config.DameTraduccion(_TextoNavegarHaciaElLocal, "156", codigoIdioma);
        } 
       
        private string _NombreBotonVolver = "Volver";
        private string _NombreBotonSiguiente = "Siguiente";
        private string _NombreBotonCerrar = "Cerrar";
        private string _NombreBotonAnterior = "Anterior";
        private string _NombreBotonAceptar = "Aceptar";
        private string _NombreBotonCancelar = "Cancelar";
        private string _TextoNavegarHaciaElLocal = "Navegar hacia el local";
    }
}

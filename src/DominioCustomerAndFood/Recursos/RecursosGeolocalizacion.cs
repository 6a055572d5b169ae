/*
 * Holds the single message shown when the user is outside the establishment's area, in Spanish
 * until CargarTraducciones replaces it with the text for key 500.
 */
using DominioCustomerAndFood.Configuraciones.Traducciones;

namespace DominioCustomerAndFood.Recursos
{
    public class RecursosGeolocalizacion : IRecursosTraducidos
    {
        public string TextoSeEncuentraLejos { get { return _TextoSeEncuentraLejos; } }

        public void CargarTraducciones(ConfiguracionTraducciones config, string codigoIdioma)
        {
            _TextoSeEncuentraLejos = config.DameTraduccion(_TextoSeEncuentraLejos, "500", codigoIdioma);
        }

        private string _TextoSeEncuentraLejos = "Se encuentra fuera del ámbito del establecimiento. Solo podrá consultar la carta.";
    }
}

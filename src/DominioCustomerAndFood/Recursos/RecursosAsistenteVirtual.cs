/*
 * Resources for the virtual assistant: a fixed image path, and a CargarTraducciones that changes
 * nothing, so the path is the same in every language.
 */
using DominioCustomerAndFood.Configuraciones.Traducciones;

namespace DominioCustomerAndFood.Recursos
{
    public class RecursosAsistenteVirtual : IRecursosTraducidos
    {
        public string RutaImg => "/img/mayordomo-default.png";

        public void CargarTraducciones(ConfiguracionTraducciones config, string codigoIdioma)
        {
            
        }
    }
}

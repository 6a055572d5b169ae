/*
 * Contract for loading translations from a ConfiguracionTraducciones for one language code.
 */
using DominioCustomerAndFood.Configuraciones.Traducciones;

namespace DominioCustomerAndFood.Recursos
{
    public interface IRecursosTraducidos
    {
        void CargarTraducciones(ConfiguracionTraducciones config, string codigoIdioma);
    }
}

/*
 * Holds the translation configuration. The constructor creates it, and through it an empty list,
 * rather than leaving it null.
 */
using DominioCustomerAndFood.Almacenamiento.Entidades.Traducciones;

namespace DominioCustomerAndFood.Almacenamiento.Estructuras
{
    public class EstructuraConfiguracionTraducciones
    {
        public DatosConfiguracionTraducciones DatosConfiguracionTraducciones { get; set; }

        public EstructuraConfiguracionTraducciones()
        {
            DatosConfiguracionTraducciones = new DatosConfiguracionTraducciones();
        }
    }
}

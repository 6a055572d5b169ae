/*
 * Supplement profile of an article or portion: a list of supplement groupings that starts empty
 * rather than null.
 */
using System.Collections.Generic;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Carta
{
    [System.Serializable]
    public class DatosConfiguracionPerfilAgrupacionesSuplementos
    {
        public List<DatosConfiguracionAgrupacionSuplementos> Suplementos { get; set; }

        public DatosConfiguracionPerfilAgrupacionesSuplementos()
        {
            Suplementos = new List<DatosConfiguracionAgrupacionSuplementos>();
        }
    }
}

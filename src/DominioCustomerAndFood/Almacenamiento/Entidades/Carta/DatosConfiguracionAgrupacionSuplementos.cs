/*
 * A named group of supplement entries that implements IDatosConfiguracionAgrupacionModificadores.
 */
using System.Collections.Generic;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Carta
{
    [System.Serializable]
    public class DatosConfiguracionAgrupacionSuplementos : IDatosConfiguracionAgrupacionModificadores
    {
        public string Codigo { get; set; }
        public string Nombre { get; set; }
        public List<DatosConfiguracionSuplemento> Suplementos { get; set; }

        /// <summary>
        /// Unlike the comment grouping, the supplement list starts empty rather than null, so it
        /// can be filled directly.
        /// </summary>
        public DatosConfiguracionAgrupacionSuplementos()
        {
            Suplementos = new List<DatosConfiguracionSuplemento>();
        }
    }
}

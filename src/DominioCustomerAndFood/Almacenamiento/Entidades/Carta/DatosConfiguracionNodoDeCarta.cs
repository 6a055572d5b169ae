/*
 * A node of the menu tree that wraps one entity, such as an article, menu or department, and holds
 * child nodes.
 */
using System.Collections.Generic;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Carta
{
    [System.Serializable]
    public class DatosConfiguracionNodoDeCarta
    {
        public IDatosConfiguracionEntidadDeCarta Entidad { get; set; }

        public List<DatosConfiguracionNodoDeCarta> Subnodos { get; set; }

        /// <summary>
        /// Subnodos starts empty, so a leaf has an empty list rather than null.
        /// </summary>
        public DatosConfiguracionNodoDeCarta()
        {
            Subnodos = new List<DatosConfiguracionNodoDeCarta>();
        }
    }     
}

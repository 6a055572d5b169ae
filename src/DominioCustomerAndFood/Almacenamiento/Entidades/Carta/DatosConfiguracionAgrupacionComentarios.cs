/*
 * A named group of comment entries, acting as a modifier grouping through
 * IDatosConfiguracionAgrupacionModificadores; Comentarios has no initializer and starts as null.
 */
using System.Collections.Generic;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Carta
{
    [System.Serializable]
    public class DatosConfiguracionAgrupacionComentarios : IDatosConfiguracionAgrupacionModificadores
    {
        public string Codigo { get; set; }
        public string Nombre { get; set; }
        public List<DatosConfiguracionComentario> Comentarios { get; set; }
    }
}

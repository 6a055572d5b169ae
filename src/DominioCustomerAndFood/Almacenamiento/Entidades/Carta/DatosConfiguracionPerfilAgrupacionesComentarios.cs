/*
 * Comment profile of an article or dish: its comment groupings plus the ForzarComentarioLibre
 * flag.
 */
using System.Collections.Generic;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Carta
{
    [System.Serializable]
    public class DatosConfiguracionPerfilAgrupacionesComentarios
    {
        public List<DatosConfiguracionAgrupacionComentarios> Comentarios { get; set; }

        public bool ForzarComentarioLibre { get; set; }

        public DatosConfiguracionPerfilAgrupacionesComentarios()
        {
            Comentarios = new List<DatosConfiguracionAgrupacionComentarios>();
            // The flag is set to false explicitly, and the list starts empty rather than null.
            ForzarComentarioLibre = false;
        }
    }
}

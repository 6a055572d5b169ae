/*
 * Root of a menu configuration: a profile code, the top-level node list, a surcharge and a
 * zero-price flag.
 */
using System.Collections.Generic;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Carta
{
    [System.Serializable]
    public class DatosConfiguracionCarta
    {
        public int CodigoPerfilArticulos { get; set; }

        public List<DatosConfiguracionNodoDeCarta> DatosNodos { get; set; }

        public double RecargoSalon { get; set; }

        public bool PermitirPreciosZero { get; set; }

        /// <summary>
        /// DatosNodos starts as an empty list rather than null.
        /// </summary>
        public DatosConfiguracionCarta()
        {
            DatosNodos = new List<DatosConfiguracionNodoDeCarta>();
        }
    }     
}

/*
 * A supplement chosen on an order line, with its own price, units and line total, and allergens
 * kept as DatosConfiguracionAlergeno entries.
 */
using System.Collections.Generic;
using DominioCustomerAndFood.Almacenamiento.Entidades.Carta;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos
{
    [System.Serializable]
    public class DatosComandaLineaSuplemento
    {
        public decimal Codigo { get; set; }
        public long CodigoArticulo { get; set; }
        public string Descripcion { get; set; }
        public double Precio { get; set; }
        /// <summary>
        /// Units are a double, as on the article and menu lines.
        /// </summary>
        public double Unidades { get; set; }
        public List<DatosConfiguracionAlergeno> Alergenos { get; set; }
        public double TotalLinea { get; set; }
    }
}

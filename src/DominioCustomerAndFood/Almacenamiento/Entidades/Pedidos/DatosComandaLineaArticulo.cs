/*
 * One article line of an order, implementing IDatosComandaLinea: prices, units and total,
 * allergens, the chosen supplement and comment lines, the selected portion, a state and an
 * EsInvita flag.
 */
using System.Collections.Generic;
using DominioCustomerAndFood.Almacenamiento.Entidades.Carta;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos
{
    [System.Serializable]
    public class DatosComandaLineaArticulo : IDatosComandaLinea
    {
        public decimal Codigo { get; set; }
        public long CodigoArticulo { get; set; }
        public string Descripcion { get; set; }
        public double Precio { get; set; }
        public double PrecioSinDescuento { get; set; }
        public double Descuento { get; set; }
        public double Unidades { get; set; }
        public double TotalLinea { get; set; }

        public List<DatosConfiguracionAlergeno> Alergenos { get; set; }

        public List<DatosComandaLineaSuplemento> Suplementos { get; set; }
        public List<DatosComandaLineaComentario> Comentarios { get; set; }

        /// <summary>
        /// The portion is stored as a string, which can hold a DatosConfiguracionProporcion code,
        /// since that code is also a string.
        /// </summary>
        public string ProporcionSeleccionada { get; set; }

        public EnumEstadoLineaComanda Estado { get; set; }

        public bool EsInvita { get; set; }
    }
}

/*
 * An order line for a set menu. The menu line carries price, discount, units, total and state, and
 * lists the chosen dishes grouped per menu group. Each chosen dish keeps its article code,
 * allergens, supplement value, units and comments. Together these mirror
 * DatosConfiguracionMenu_Grupo and DatosConfiguracionMenu_Plato from the menu configuration.
 */
using System.Collections.Generic;
using DominioCustomerAndFood.Almacenamiento.Entidades.Carta;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos
{
    [System.Serializable]
    public class DatosComandaLineaMenu : IDatosComandaLinea
    {
        public decimal Codigo { get; set; }
        public long CodigoArticulo { get; set; }
        public string Descripcion { get; set; }
        public double Precio { get; set; }
        public double Descuento { get; set; }
        public double PrecioSinDescuento { get; set; }
        public double Unidades { get; set; }
        public List<DatosComandaLineaMenu_PlatosPorGrupo> PlatosSeleccionadosPorGrupo { get; set; }
        public List<DatosConfiguracionAlergeno> Alergenos { get; set; }
        public double TotalLinea { get; set; }

        public EnumEstadoLineaComanda Estado { get; set; }

        public bool EsInvita { get; set; }
    }

    [System.Serializable]
    public class DatosComandaLineaMenu_Plato
    {
        /// <summary>
        /// Codigo is a string here, whereas DatosConfiguracionMenu_Plato uses a decimal code, so
        /// copying one into the other needs a conversion.
        /// </summary>
        public string Codigo { get; set; }
        public decimal CodigoArticulo { get; set; }
        public string Descripcion { get; set; }
        public List<DatosConfiguracionAlergeno> Alergenos { get; set; }
        public double Suplemento { get; set; }
        public double Unidades { get; set; }
        public List<DatosComandaLineaComentario> Comentarios { get; set; }
    }

    [System.Serializable]
    public class DatosComandaLineaMenu_PlatosPorGrupo
    {
        public decimal Codigo { get; set; }
        public string Nombre { get; set; }
        public List<DatosComandaLineaMenu_Plato> PlatosSeleccionados { get; set; }
    }
}

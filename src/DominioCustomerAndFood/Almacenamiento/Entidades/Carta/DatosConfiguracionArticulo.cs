/*
 * Configuration of one orderable article as a menu entity through
 * IDatosConfiguracionEntidadDeCarta: prices, allergens, optional supplement and comment profiles,
 * portions and search tags. It holds data only, and no list is initialized, so each may be null
 * until it is assigned.
 */
using System.Collections.Generic;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Carta
{
    [System.Serializable]
    public class DatosConfiguracionArticulo : IDatosConfiguracionEntidadDeCarta
    {
        public long Codigo { get; set; }
        public string Nombre { get; set; }
        public string Descripcion { get; set; }
        public double Precio { get; set; }
        public double PrecioOferta { get; set; }
        public double Descuento { get; set; }
        public string RutaImagen { get; set; }
        public List<DatosConfiguracionAlergeno> Alergenos { get; set; }
        public string InformacionAdicional { get; set; }

        public DatosConfiguracionPerfilAgrupacionesSuplementos PerfilAgrupacionesSuplementos { get; set; }
        public DatosConfiguracionPerfilAgrupacionesComentarios PerfilAgrupacionesComentarios { get; set; }

        /// <summary>
        /// Each portion can carry its own prices and its own supplement profile, alongside the
        /// article-level PerfilAgrupacionesSuplementos.
        /// </summary>
        public List<DatosConfiguracionProporcion> Proporciones { get; set; }

        public List<string> EtiquetasFiltrosBusqueda { get; set; }

        public List<string> EtiquetasFiltrosBusqueda_Exclusion { get; set; }
    }
}

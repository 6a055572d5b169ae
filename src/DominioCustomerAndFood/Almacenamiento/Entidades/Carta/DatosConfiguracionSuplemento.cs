/*
 * A supplement modifier offered within a supplement group: article code, prices, allergens, search
 * tags and the SuplementoIncluido and ActuarComoComentario flags. It implements
 * IDatosConfiguracionModificadorArticulo like the comment entry, so both can be handled as
 * modifiers. No list is initialized.
 */
using System;
using System.Collections.Generic;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Carta
{
    [System.Serializable]
    public class DatosConfiguracionSuplemento : IDatosConfiguracionModificadorArticulo
    {
        public decimal Codigo { get; set; }
        public long CodigoArticulo { get; set; }
        public string Nombre { get; set; }
        public string Descripcion { get; set; }
        public double Precio { get; set; }
        public double PrecioOferta { get; set; }
        public double Descuento { get; set; }
        public string RutaImagen { get; set; }
        public List<DatosConfiguracionAlergeno> Alergenos { get; set; }
        public string InformacionAdicional { get; set; }
        public bool SuplementoIncluido { get; set; }
        public bool ActuarComoComentario { get; set; }
        public List<string> EtiquetasFiltrosBusqueda { get; set; }

        public List<string> EtiquetasFiltrosBusqueda_Exclusion { get; set; }
    }
}

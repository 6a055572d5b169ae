/*
 * Groups and dishes inside a set menu. Each group lists its dishes, and each dish has its own
 * article code, allergens, search tags and an optional comment profile.
 */
using System;
using System.Collections.Generic;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Carta
{
    [System.Serializable]
    public class DatosConfiguracionMenu_Grupo 
    {
        public decimal Codigo { get; set; }
        public string Nombre { get; set; }
        public List<DatosConfiguracionMenu_Plato> Platos { get; set; }
    }

    [System.Serializable]
    public class DatosConfiguracionMenu_Plato
    {
        public decimal Codigo { get; set; }
        /// <summary>
        /// CodigoArticulo is decimal here, while the menu and supplement article codes are long.
        /// </summary>
        public decimal CodigoArticulo { get; set; }
        public string Nombre { get; set; }
        public string Descripcion { get; set; }
        public string RutaImagen { get; set; }
        /// <summary>
        /// Suplemento is a plain double kept on the dish itself, not a link to any supplement
        /// grouping.
        /// </summary>
        public double Suplemento { get; set; }
        public List<DatosConfiguracionAlergeno> Alergenos { get; set; }
        public string InformacionAdicional { get; set; }
        public List<string> EtiquetasFiltrosBusqueda { get; set; }
        public List<string> EtiquetasFiltrosBusqueda_Exclusion { get; set; }
        public DatosConfiguracionPerfilAgrupacionesComentarios PerfilAgrupacionesComentarios { get; set; }
    }
}

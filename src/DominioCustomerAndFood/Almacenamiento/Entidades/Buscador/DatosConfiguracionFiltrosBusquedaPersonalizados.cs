/*
 * Data shapes for configuring the menu search. DatosConfiguracionBuscadorCarta holds the list of
 * custom multiple-choice filters and the list of allergen entries. Each multiple filter carries
 * its own options and the codes currently selected. The classes only hold values; none of them
 * checks or links codes.
 */
using System.Collections.Generic;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Buscador
{
    public class DatosConfiguracionBuscadorCarta
    {
        public List<DatosConfiguracionFiltroBusquedaMultiple> DatosFiltrosPersonalizadosBusqueda { get; set; }

        public List<Carta.DatosConfiguracionAlergeno> DatosFiltroAlergenos { get; set; }

        /// <summary>
        /// Both lists start empty, so callers can add to them or iterate them without a null check.
        /// </summary>
        public DatosConfiguracionBuscadorCarta()
        {
            DatosFiltrosPersonalizadosBusqueda = new List<DatosConfiguracionFiltroBusquedaMultiple>();
            DatosFiltroAlergenos = new List<Carta.DatosConfiguracionAlergeno>();
        }
    }

    [System.Serializable]
    public class DatosConfiguracionFiltroBusqueda
    {
        public string Codigo { get; set; }
        public string Nombre { get; set; }
        public string Valor { get; set; }
        public bool Seleccionado { get; set; }
    }

    [System.Serializable]
    public class DatosConfiguracionFiltroBusquedaMultiple
    {
        public string Codigo { get; set; }
        public string Nombre { get; set; }
        public EnumTipoConfiguracionFiltro TipoFiltro { get; set; }
        /// <summary>
        /// Seleccion holds plain strings while Opciones holds objects, and nothing here ties the
        /// selected strings to option codes or values.
        /// </summary>
        public List<string> Seleccion { get; set; }
        public List<DatosConfiguracionFiltroBusquedaMultiple_Opcion> Opciones { get; set; }
        public string RutaImagen { get; set; }
    }

    [System.Serializable]
    public class DatosConfiguracionFiltroBusquedaMultiple_Opcion
    {
        public string Codigo { get; set; }
        public string Nombre { get; set; }
        public string Valor { get; set; }
        public string RutaImagen { get; set; }
    }
}

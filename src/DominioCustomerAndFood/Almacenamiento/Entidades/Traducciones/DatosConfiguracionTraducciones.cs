/*
 * Translation records: each DatosConfiguracionTraduccion holds a code, a translation code, a
 * language code and the text. DatosConfiguracionTraducciones keeps them in a list that its
 * constructor creates empty.
 */
using System;
using System.Collections.Generic;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Traducciones
{
    [Serializable()]
    public class DatosConfiguracionTraduccion
    {
        public String Codigo { get; set; }
        public String CodigoTraduccion { get; set; }
        public String CodigoIdioma { get; set; }
        public String Traduccion { get; set; }
    }

    [Serializable()]
    public class DatosConfiguracionTraducciones
    {
        public List<DatosConfiguracionTraduccion> Traducciones { get; set; }

        public DatosConfiguracionTraducciones()
        {
            Traducciones = new List<DatosConfiguracionTraduccion>();
        }
    }
}

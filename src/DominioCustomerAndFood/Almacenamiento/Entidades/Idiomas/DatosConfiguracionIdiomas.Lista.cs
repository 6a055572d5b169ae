/*
 * One language entry with code, name and graphic path, and the list of them that
 * DatosConfiguracionIdiomas carries beside a flag for showing descriptions.
 */
using System;
using System.Collections.Generic;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Idiomas
{
    [System.Serializable]
    public class DatosConfiguracionIdioma
    {
        public string Codigo { get; set; }
        public string Nombre { get; set; }
        public string Ruta_Grafico { get; set; }
    }

    public partial class DatosConfiguracionIdiomas
    {
        public List<DatosConfiguracionIdioma> Lista { get; set; }

        public bool MostrarDescripcionIdiomas { get; set; }
    }
}

// The delivery monitor's data layer; written from its
// callers in SelreTia (the view models).
using System.Collections.Generic;

namespace CapaDatosRestEntrega
{
    /// <summary>The monitor's settings, kept by ConfigIO; the defaults are the view models' own.</summary>
    public class ClsConfigModel
    {
        public string Titulo { get; set; } = "";
        public string ColorFondoHtml { get; set; } = "#000000";
        public string ColorLetraHtml { get; set; } = "#FFFFFF";
        public int AnchoItem { get; set; } = 100;
        // ConfigVM takes 3 to 6 characters.
        public int MaxLengthTituloEstados { get; set; } = 3;
        public int IndexPantallaAlEntrar { get; set; }
        public bool VisualizacionAgrupadaPorEstados { get; set; } = true;
        public List<EstadoConfig> EstadosConfig { get; set; } = ConfigIO.CrearEstadosPorDefecto();
    }
}

// The delivery monitor's data layer; written from its
// callers in SelreTia (the view models) and from CapaUtil.ClienteRESTMonitorDeEntrega, the client
// that posts the states.
using LantaZa.WebLink_Enums;

namespace CapaDatosRestEntrega
{
    /// <summary>How the monitor shows the orders of one state.</summary>
    public class EstadoConfig
    {
        public EnumEstadoEntrega IdEstadoEnum { get; set; }
        public string Descripcion { get; set; }
        public string ColorFondoHtml { get; set; }
        public string ColorLetraHtml { get; set; }
    }
}

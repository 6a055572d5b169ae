// The delivery monitor's data layer; written from its
// callers in SelreTia and from the states CapaUtil.ClienteRESTMonitorDeEntrega posts.
using System;
using LantaZa.EstadoEntrega_Comandos_InOut;
using LantaZa.WebLink_Enums;

namespace CapaDatosRestEntrega
{
    /// <summary>One kitchen order's state as the monitor holds it.</summary>
    public class EstadoEntregaModel
    {
        public Guid Id { get; set; }
        public decimal Terminal { get; set; }
        public int NumComanda { get; set; }
        public EnumEstadoEntrega IdEstadoEnum { get; set; }

        public EstadoEntregaModel(wsInOutEstadoVisualEntrega ws)
        {
            Id = ws.Id;
            Terminal = ws.Terminal;
            NumComanda = (int)ws.NumComanda;
            IdEstadoEnum = ws.Estado;
        }

        public wsInOutEstadoVisualEntrega ToWs()
        {
            return new wsInOutEstadoVisualEntrega(Id, Terminal, NumComanda, IdEstadoEnum);
        }
    }

    /// <summary>Told by DataProvider when the states change (the main window's view model).</summary>
    public interface IEstadosModificadosListener
    {
        void RefrescarVisualizacion();
    }
}

// The delivery monitor's data layer; written from its
// callers in SelreTia (the view models) and from the commands of
// CapaUtil.ClienteRESTMonitorDeEntrega, which RestFull_Server hands over.
using System;
using System.Collections.Generic;
using System.Linq;
using LantaZa.EstadoEntrega_Comandos_InOut;

namespace CapaDatosRestEntrega
{
    /// <summary>The monitor's one store: its settings and the orders' current states.</summary>
    public class DataProvider
    {
        static readonly object bloqueoInstancia = new object();
        static DataProvider instancia;

        readonly object bloqueo = new object();
        readonly List<EstadoEntregaModel> estados = new List<EstadoEntregaModel>();
        readonly string rutaConfig;

        public ClsConfigModel Config { get; private set; }
        public IEstadosModificadosListener EstadosModificadosListener { get; set; }

        public static DataProvider Instancia()
        {
            lock (bloqueoInstancia)
            {
                if (instancia == null)
                    instancia = new DataProvider(ConfigIO.RutaConfig);
                return instancia;
            }
        }

        public DataProvider(string rutaConfig)
        {
            this.rutaConfig = rutaConfig;
            Config = ConfigIO.Cargar(rutaConfig);
        }

        /// <summary>A copy of the current states, safe to walk while commands come in.</summary>
        public List<EstadoEntregaModel> ListEstadosActuales
        {
            get { lock (bloqueo) return new List<EstadoEntregaModel>(estados); }
        }

        public void GrabarConfig(ClsConfigModel cm)
        {
            ConfigIO.Grabar(cm, rutaConfig);
            Config = cm;
        }

        // An order is one terminal's order number: the client asks by those two, with an empty Id.
        EstadoEntregaModel Buscar(wsInOutEstadoVisualEntrega ws)
        {
            return estados.FirstOrDefault(x => x.Terminal == ws.Terminal && x.NumComanda == (int)ws.NumComanda);
        }

        public wsInOutEstadoVisualEntrega GetEstado(wsInOutEstadoVisualEntrega ws)
        {
            lock (bloqueo) return Buscar(ws)?.ToWs();
        }

        public List<wsInOutEstadoVisualEntrega> GetAllEstados()
        {
            lock (bloqueo) return estados.Select(x => x.ToWs()).ToList();
        }

        public void SetEstado(wsInOutEstadoVisualEntrega ws)
        {
            lock (bloqueo)
            {
                var actual = Buscar(ws);
                if (actual == null)
                {
                    actual = new EstadoEntregaModel(ws);
                    if (actual.Id == Guid.Empty) actual.Id = Guid.NewGuid();
                    estados.Add(actual);
                }
                else
                {
                    actual.IdEstadoEnum = ws.Estado;
                }
            }
            AvisarModificados();
        }

        public void DeleteEstado(wsInOutEstadoVisualEntrega ws)
        {
            lock (bloqueo)
            {
                var actual = Buscar(ws);
                if (actual != null) estados.Remove(actual);
            }
            AvisarModificados();
        }

        /// <summary>Puts the given states in place of all the current ones.</summary>
        public void ResetEstados(List<wsInOutEstadoVisualEntrega> nuevos)
        {
            lock (bloqueo)
            {
                estados.Clear();
                foreach (var ws in nuevos)
                {
                    var nuevo = new EstadoEntregaModel(ws);
                    if (nuevo.Id == Guid.Empty) nuevo.Id = Guid.NewGuid();
                    estados.Add(nuevo);
                }
            }
            AvisarModificados();
        }

        void AvisarModificados()
        {
            EstadosModificadosListener?.RefrescarVisualizacion();
        }
    }
}

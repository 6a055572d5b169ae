// The delivery monitor's data layer; written from its
// callers in SelreTia (ConfigVM, DataProvider). The state names are those of
// CapaUtil.FormGestorMonitorEntrega.
using System;
using System.Collections.Generic;
using System.IO;
using LantaZa.WebLink_Enums;
using Newtonsoft.Json;

namespace CapaDatosRestEntrega
{
    /// <summary>Reads and writes the monitor's settings as JSON beside the program.</summary>
    public static class ConfigIO
    {
        public static readonly string RutaConfig = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ConfigMonitorEntregas.json");

        public static List<EstadoConfig> CrearEstadosPorDefecto()
        {
            return new List<EstadoConfig>
            {
                new EstadoConfig { IdEstadoEnum = EnumEstadoEntrega.PreparacionIniciada, Descripcion = "En Preparación", ColorFondoHtml = "#FFA500", ColorLetraHtml = "#000000" },
                new EstadoConfig { IdEstadoEnum = EnumEstadoEntrega.PreparacionFinalizada, Descripcion = "Preparado", ColorFondoHtml = "#008000", ColorLetraHtml = "#FFFFFF" },
                new EstadoConfig { IdEstadoEnum = EnumEstadoEntrega.Finalizada, Descripcion = "Entregado", ColorFondoHtml = "#808080", ColorLetraHtml = "#FFFFFF" },
            };
        }

        /// <summary>The saved settings, or the defaults when there is no file yet.</summary>
        public static ClsConfigModel Cargar(string ruta)
        {
            if (!File.Exists(ruta))
                return new ClsConfigModel();
            // Replace, so a saved list of states is not added to the default one.
            var ajustes = new JsonSerializerSettings { ObjectCreationHandling = ObjectCreationHandling.Replace };
            return JsonConvert.DeserializeObject<ClsConfigModel>(File.ReadAllText(ruta), ajustes) ?? new ClsConfigModel();
        }

        public static void Grabar(ClsConfigModel cm, string ruta)
        {
            File.WriteAllText(ruta, JsonConvert.SerializeObject(cm, Formatting.Indented));
        }
    }
}

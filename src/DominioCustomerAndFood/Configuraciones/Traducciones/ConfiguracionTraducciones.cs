/*
 * A lookup of translated texts. NewFromData converts each stored record, drops those that fail,
 * and passes the rest to New. New returns null for a null or empty sequence, so a record set where
 * nothing survives gives null rather than an empty lookup. DameTraduccion then answers queries,
 * falling back to the caller's text.
 */
using System.Collections.Generic;
using System.Linq;
using System.Collections.ObjectModel;
using DominioCustomerAndFood.Almacenamiento.Entidades.Traducciones;

namespace DominioCustomerAndFood.Configuraciones.Traducciones
{
    public class ConfiguracionTraducciones
    {
        private ReadOnlyCollection<ConfiguracionTraduccion> Traducciones { get; }

        public string DameTraduccion(string textoOriginal, string codigoTraduccion, string codigoIdioma)
        {
            // The first entry matching both the translation code and the language wins. Codigo is
            // not compared, so later duplicates for the same pair are shadowed by the earliest.
            var traduccion = Traducciones.FirstOrDefault(c => c.CodigoTraduccion == codigoTraduccion && c.CodigoIdioma == codigoIdioma);

            if(traduccion == null)
            {
                return textoOriginal;
            }
            else
            {
                return traduccion.Traduccion;
            }
        }

        private ConfiguracionTraducciones(IEnumerable<ConfiguracionTraduccion> traducciones)
        {
            // ToList materializes the sequence once, so a lazy source is not re-enumerated on each
            // lookup.
            this.Traducciones = new ReadOnlyCollection<ConfiguracionTraduccion>(traducciones.ToList());
        }

        public static ConfiguracionTraducciones New(IEnumerable<ConfiguracionTraduccion> traducciones)
        {
            if (traducciones == null || !traducciones.Any())
            {
                return null;
            }

            return new ConfiguracionTraducciones(traducciones);
        }

        public static ConfiguracionTraducciones NewFromData(DatosConfiguracionTraducciones datos)
        {
            if(datos == null)
            {
                return null;
            }
            if (datos.Traducciones == null)
            {
                return null;
            }

            var lista = new List<ConfiguracionTraduccion>();

            foreach (var itemDatoTraduccion in datos.Traducciones)
            {
                var unaTraduccion = ConfiguracionTraduccion.NewFromData(itemDatoTraduccion);

                if(unaTraduccion != null)
                {
                    lista.Add(unaTraduccion);
                }
            }

            return New(lista);
        }
    }
}

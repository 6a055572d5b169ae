/*
 * An immutable translation entry built only through factories that return null instead of
 * throwing. New rejects any null or empty field. NewFromData adds a null check on the stored
 * record and then delegates to New.
 */
using DominioCustomerAndFood.Almacenamiento.Entidades.Traducciones;

namespace DominioCustomerAndFood.Configuraciones.Traducciones
{
    public class ConfiguracionTraduccion
    {
        public string Codigo { get; }
        public string CodigoTraduccion { get; }
        public string CodigoIdioma { get; }
        public string Traduccion { get; }

        /// <summary>
        /// The constructor is private so every instance passes the checks in New, and the get-only
        /// properties keep its values fixed after construction.
        /// </summary>
        private ConfiguracionTraduccion(string codigo, string codigoTraduccion, string codigoIdioma, string traduccion)
        {
            Codigo = codigo;
            CodigoTraduccion = codigoTraduccion;
            CodigoIdioma = codigoIdioma;
            Traduccion = traduccion;
        }

        public static ConfiguracionTraduccion New(string codigo, string codigoTraduccion, string codigoIdioma, string traduccion)
        {
            // Each check returns null, so an entry whose translated text is empty, for example, is
            // dropped rather than built.
            if (string.IsNullOrEmpty(codigo))
            {
                return null;
            }
            if (string.IsNullOrEmpty(codigoTraduccion))
            {
                return null;
            }
            if(string.IsNullOrEmpty(codigoIdioma))
            {
                return null;
            }
            if(string.IsNullOrEmpty(traduccion))
            {
                return null;
            }

            return new ConfiguracionTraduccion(codigo, codigoTraduccion, codigoIdioma, traduccion);
        }

        public static ConfiguracionTraduccion NewFromData(DatosConfiguracionTraduccion datos)
        {
            if(datos == null)
            {
                return null;
            }

            return New(datos.Codigo, datos.CodigoTraduccion, datos.CodigoIdioma, datos.Traduccion);
        }
    }
}

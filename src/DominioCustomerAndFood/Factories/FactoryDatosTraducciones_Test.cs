/*
 * Builds a minimal translations configuration for tests holding exactly one translation entry,
 * with every code given as a string. Each call creates a new structure, list and entry, so tests
 * may change the result without affecting other calls.
 */
using DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos;
using DominioCustomerAndFood.Almacenamiento.Entidades.Traducciones;
using DominioCustomerAndFood.Almacenamiento.Estructuras;
using System.Collections.Generic;

namespace DominioCustomerAndFood.Factories
{
    public class FactoryDatosTraducciones_Test
    {
        /// <summary>
        /// Retorna un objeto de tipo EstructuraConfiguracionTraducciones válida
        /// </summary>
        /// <returns></returns>
        public static EstructuraConfiguracionTraducciones DameEstructuraConfiguracionTraducciones_Test()
        {
            //.............Montamos la estructura
            EstructuraConfiguracionTraducciones estructuraTraducciones = new EstructuraConfiguracionTraducciones()
            {
                DatosConfiguracionTraducciones = new DatosConfiguracionTraducciones()
                {
                    Traducciones = new List<DatosConfiguracionTraduccion>()
                    {
                        new DatosConfiguracionTraduccion()
                        {
                            // Codigo, CodigoIdioma and CodigoTraduccion are string literals ("1",
                            // "99", "999"), so any match against them is a string comparison, not
                            // a numeric one.
                            Codigo = "1",
                            CodigoIdioma = "99",
                            CodigoTraduccion = "999",
                            Traduccion = "traducción test"
                        },
                    }
                },
            };

            //.............Retornamos
            return estructuraTraducciones;
        }
    }
}

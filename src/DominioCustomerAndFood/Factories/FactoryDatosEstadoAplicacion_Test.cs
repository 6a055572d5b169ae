/*
 * Builds a sample application state holding one comanda for Mesa 1 in Salon 1. It has two
 * confirmed lines: a drink article with one supplement, and a daily menu with one dish in each of
 * three courses. The lines list is typed by IDatosComandaLinea, which lets article and menu lines
 * sit side by side. The amounts agree with each other: a line total adds its price and its
 * supplements, and the comanda total adds the line totals. Every value is a literal, so each call
 * returns an equal but newly allocated structure.
 */
using DominioCustomerAndFood.Almacenamiento.Entidades.Carta;
using DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos;
using DominioCustomerAndFood.Almacenamiento.Estructuras;
using System.Collections.Generic;

namespace DominioCustomerAndFood.Factories
{
    /// <summary>
    /// Holds only a static builder and no fields, so it is used without creating an instance.
    /// </summary>
    public class FactoryDatosEstadoAplicacion_Test
    {
        #region Attributes Declaration

        #endregion

        #region Properties Declaration

        #endregion

        #region Events Declaration

        #endregion

        #region Public Methods

        /// <summary>
        /// Retorna un objeto de tipo EstructuraDatosEstadoAplicacion válido con datos aleatorios
        /// </summary>
        /// <returns></returns>
        public static EstructuraDatosEstadoAplicacion DameDatosEstadoAplicacion_Test()
        {
            // Totals are literals, not computed values. Changing any price, unit count or
            // supplement below means updating TotalLinea and TotalComanda by hand to keep them
            // matching: 1.05 + 1.80 = 2.85 for the drink, and 2.85 + 9.95 = 12.8 for the comanda.
            EstructuraDatosEstadoAplicacion estructuraDatosEstadoAplicacion = new EstructuraDatosEstadoAplicacion()
            {
                DatosComanda = new DatosComanda()
                {
                    Mesa = 1,
                    Salon = 1,
                    Lineas = new List<IDatosComandaLinea>()
                    {
                        //.........................Articulo 1
                        new DatosComandaLineaArticulo()
                        {
                            // The article line uses 1001 for both Codigo and CodigoArticulo, while
                            // the menu line below keeps them apart (1 and 18001). Precio equals
                            // PrecioSinDescuento and Descuento is 0, so no discount enters its
                            // total. Its comments are coded 0 and 1, and "Sin sal" at 1 shares its
                            // number with "Sin Sal" in the salt comment profile of
                            // FactoryDatosCarta_Test.
                            Codigo = 1001,                            
                            CodigoArticulo = 1001,
                            Descripcion = "Coca - Cola",
                            Unidades = 1,
                            Precio = 1.05,
                            PrecioSinDescuento = 1.05,
                            Descuento = 0,
                            Alergenos = new List<DatosConfiguracionAlergeno>(),
                            Comentarios = new List<DatosComandaLineaComentario>()
                            {
                                new DatosComandaLineaComentario(){ Codigo = 0, Descripcion = "Por favor, que no tenga pepinillos" },
                                new DatosComandaLineaComentario(){ Codigo = 1, Descripcion = "Sin sal" },
                            },
                            Suplementos = new List<DatosComandaLineaSuplemento>()
                            {
                                new DatosComandaLineaSuplemento()
                                {
                                    // The supplement's TotalLinea equals Precio × Unidades, 1.80 ×
                                    // 1. That 1.80 is added to the article's 1.05 to reach the
                                    // line's 2.85.
                                    Codigo = 8001,
                                    CodigoArticulo = 8001,
                                    Precio = 1.80,
                                    Unidades = 1,
                                    Descripcion = "Pistachos",
                                    Alergenos = new List<DatosConfiguracionAlergeno>(),
                                    TotalLinea = 1.80,
                                }
                            },
                            ProporcionSeleccionada = "",
                            TotalLinea = 2.85,
                            Estado = EnumEstadoLineaComanda.Confirmada,
                        },

                        //.........................Menu 01
                        new DatosComandaLineaMenu()
                        {
                            Codigo = 1,
                            CodigoArticulo = 18001,
                            Descripcion = "Menú del día",
                            Precio = 9.95,
                            PrecioSinDescuento = 9.95,
                            Unidades = 1,
                            PlatosSeleccionadosPorGrupo = new List<DatosComandaLineaMenu_PlatosPorGrupo>()
                            {
                                new DatosComandaLineaMenu_PlatosPorGrupo()
                                {
                                    // Each of the three groups (Primeros, Segundos, Postres, coded
                                    // 1 to 3) holds exactly one selected dish. Every dish has
                                    // Suplemento 0, which leaves the menu's TotalLinea equal to
                                    // its 9.95 price.
                                    Codigo = 1,
                                    Nombre = "Primeros",
                                    PlatosSeleccionados = new List<DatosComandaLineaMenu_Plato>()
                                    {
                                        new DatosComandaLineaMenu_Plato()
                                        {
                                            // Dish codes are strings (plato_1 to plato_3), while
                                            // the group codes are numbers and CodigoArticulo
                                            // carries a numeric article code. This starter lists
                                            // two allergens, Apio (3) and Frutos secos (4), and
                                            // two comments coded 0 and 1.
                                            Codigo = "plato_1",
                                            CodigoArticulo = 100001,
                                            Descripcion = "Ensalada verde Menú",
                                            Suplemento = 0,
                                            Alergenos = new List<DatosConfiguracionAlergeno>()
                                            {
                                                new DatosConfiguracionAlergeno() { Codigo = 3, Nombre = "Apio", Icono = "/img/alergenos/apio.png" },
                                                new DatosConfiguracionAlergeno() { Codigo = 4, Nombre = "Frutos secos", Icono = "/img/alergenos/cacahuete.png" },
                                            },
                                            Comentarios = new List<DatosComandaLineaComentario>()
                                            {
                                                new DatosComandaLineaComentario(){ Codigo = 0, Descripcion = "Por favor, que no tenga pepinillos" },
                                                new DatosComandaLineaComentario(){ Codigo = 1, Descripcion = "Sin sal" },
                                            },
                                        }
                                    },
                                },
                                new DatosComandaLineaMenu_PlatosPorGrupo()
                                {
                                    Codigo = 2,
                                    Nombre = "Segundos",
                                    PlatosSeleccionados = new List<DatosComandaLineaMenu_Plato>()
                                    {
                                        new DatosComandaLineaMenu_Plato()
                                        {
                                            // The main course carries one allergen, Cereales con
                                            // gluten (1), and only the Sin sal comment coded 1.
                                            Codigo = "plato_2",
                                            CodigoArticulo = 100032,
                                            Descripcion = "Bistec plancha con patatas",
                                            Alergenos = new List<DatosConfiguracionAlergeno>()
                                            {
                                                new DatosConfiguracionAlergeno() { Codigo = 1, Nombre = "Cereales con gluten", Icono = "/img/alergenos/trigo.png" },
                                            },
                                            Suplemento = 0,
                                            Comentarios = new List<DatosComandaLineaComentario>()
                                            {
                                                new DatosComandaLineaComentario(){ Codigo = 1, Descripcion = "Sin sal" },
                                            }
                                        }
                                    },
                                },
                                new DatosComandaLineaMenu_PlatosPorGrupo()
                                {
                                    Codigo = 3,
                                    Nombre = "Postres",
                                    PlatosSeleccionados = new List<DatosComandaLineaMenu_Plato>()
                                    {
                                        new DatosComandaLineaMenu_Plato()
                                        {
                                            // The dessert has an empty allergen list rather than
                                            // null, and again only the Sin sal comment. Both lines
                                            // end with Estado Confirmada, so no line of this
                                            // comanda is PendienteDeConfirmar.
                                            Codigo = "plato_3",
                                            CodigoArticulo = 100043,
                                            Descripcion = "Macedonia frutas",
                                            Alergenos = new List<DatosConfiguracionAlergeno>(),
                                            Suplemento = 0,
                                            Comentarios = new List<DatosComandaLineaComentario>()
                                            {
                                                new DatosComandaLineaComentario(){ Codigo = 1, Descripcion = "Sin sal" },
                                            }
                                        }
                                    },
                                },
                            },
                            TotalLinea = 9.95,
                            Estado = EnumEstadoLineaComanda.Confirmada,
                        },
                    },
                    TotalComanda = 12.8
                },
            };

            //..... Retornamos la estructura
            return estructuraDatosEstadoAplicacion;
        }

        #endregion
    }
}

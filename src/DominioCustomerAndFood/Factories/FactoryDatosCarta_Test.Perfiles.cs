/*
 * Builds fixed sample card profiles: one ingredient supplement group for a simple beef burger,
 * three comment groups (salt, drink temperature, cooking point), and a helper that returns random
 * GUID strings. Each builder creates all of its objects anew on every call, so callers get
 * independent instances they can change without touching later results. Supplements are numbered
 * 300001 to 300005 with CodigoArticulo equal to Codigo. Comment codes run 1 to 8 across the three
 * comment groups without overlap. No builder reads or keeps any state, so they can be called in
 * any order.
 */
using DominioCustomerAndFood.Almacenamiento.Entidades.Carta;
using DominioCustomerAndFood.Almacenamiento.Estructuras;
using System;
using System.Collections.Generic;

namespace DominioCustomerAndFood.Factories
{
    public partial class FactoryDatosCarta_Test
    {
        #region Attributes Declaration

        #endregion

        #region Properties Declaration

        #endregion

        #region Events Declaration

        #endregion

        #region Private Methods

        /// <summary>
        /// Returns the "Ingredientes" group holding five supplements, every one marked
        /// SuplementoIncluido with PrecioOferta and Descuento at 0. Adding the list prices gives
        /// 0.80 + 3.50 + 0.6 × 3 = 6.10, with the beef patty the costliest at 3.50. Being private
        /// and static, it is callable only from inside this class and needs no instance.
        /// </summary>
        private static DatosConfiguracionAgrupacionSuplementos _damePerfilSuplementosIngredientesHamburguesaSimpleDeRes()
        {
            // The group Codigo is a fixed string rather than a value from _dameCodigoNuevo, so
            // repeated calls return distinct objects that carry equal codes. Both filter tag
            // lists, EtiquetasFiltrosBusqueda and EtiquetasFiltrosBusqueda_Exclusion, are empty
            // but non-null on every supplement, so code can enumerate them directly.
            return new DatosConfiguracionAgrupacionSuplementos()
            {
                Codigo = "suplementos_ingredientes_hamburguesa_simple",
                Nombre = "Ingredientes",
                Suplementos = new System.Collections.Generic.List<DatosConfiguracionSuplemento>()
                {
                    new DatosConfiguracionSuplemento()
                    {
                        // Codigo and CodigoArticulo hold the same number on each of the five
                        // supplements, so a lookup by either field finds the same entry. Only the
                        // first two supplements carry allergens: the cheddar lists Lactosa (6),
                        // and the beef patty lists Lactosa (6) and Dióxido de Azufre y Sulfitos
                        // (2). The lettuce, tomato and onion get empty allergen lists rather than
                        // null. ActuarComoComentario is set to false explicitly only on those last
                        // three, while the first two keep the property's default value.
                        Codigo = 300001,
                        CodigoArticulo = 300001,
                        Nombre = "Queso Cheddar",
                        Descripcion = "El cheddar es un queso pálido de sabor agrio. Su sabor se va haciendo más intenso a medida que transcurre el tiempo de curación. Normalmente se consume blando con una edad de tres meses o se deja madurar hasta doce meses o más",
                        Precio = 0.80,
                        PrecioOferta = 0,
                        Descuento = 0,
                        RutaImagen = "https://s.cornershopapp.com/product-images/447229.jpg?versionId=pweSHzdZv5Sl1pGmJKioYqD9aWXWAgd1",
                        Alergenos = new System.Collections.Generic.List<DatosConfiguracionAlergeno>()
                        {
                            new DatosConfiguracionAlergeno() { Codigo = 6, Nombre  = "Lactosa", Icono = "/img/alergenos/leche.png" }
                        },
                        InformacionAdicional = "La «cheddarización» es un proceso adicional en la producción de quesos tipo cheddar, donde después de la cocción de la masa en la tina, se baja a la máquina para separar el suero; para eliminar el suero y se prensa, o si se elabora en tina chica se pesca con la tela, se corta en cubos de 30 cm de lado y se apilan de 2 o 3 cubos de alto. A los bloques cortados se les da varios volteos y se apilan pasando los cubos de la parte superior a la inferior y viceversa en cada volteo. Durante este proceso pierde el suero contenido en la masa, lo que, unido al desarrollo de la acidez, hace que la cuajada se haga más compacta. Este queso es libre de cuajo. Cuando se obtiene una acidez sustancial, que puede llegar hasta el 0,9% de ácido láctico, se procede a la fragmentación de la cuajada en trozos más pequeños y se añade alrededor de un 2,0 a 2,5% de sal para obtener en el queso de 1,5 a 1,8%. A continuación se mezcla y se moldea. Puede dejarse madurar de tres a doce meses, según la temperatura del almacén y el grado de madurez requerido.",
                        EtiquetasFiltrosBusqueda = new List<string>(),
                        EtiquetasFiltrosBusqueda_Exclusion = new List<string>(),
                        SuplementoIncluido = true
                    },
                    new DatosConfiguracionSuplemento()
                    {
                        Codigo = 300002,
                        CodigoArticulo = 300002,
                        Nombre = "Hamburguesa de Res",
                        Descripcion = "Elaboramos la hamburguera con carne selecta de terneros Charolais",
                        Precio = 3.50,
                        PrecioOferta = 0,
                        Descuento = 0,
                        RutaImagen = "https://jameaperu.com/wp-content/uploads/2020/10/hamburguesa-casera_700x465.jpg",
                        Alergenos = new System.Collections.Generic.List<DatosConfiguracionAlergeno>()
                        {
                            new DatosConfiguracionAlergeno() { Codigo = 6, Nombre  = "Lactosa", Icono = "/img/alergenos/leche.png" },
                            new DatosConfiguracionAlergeno() { Codigo = 2, Nombre  = "Dióxido de Azufre y Sulfitos", Icono = "/img/alergenos/sulfitos.png" },
                        },
                        InformacionAdicional = "Esta raza tiene su origen en Francia, más concretamente en las antiguas provincias de Charolles y Niemen. Se diferencia del resto por un pelaje corto -aunque en las épocas de frío se alarga- y de color blanco. Además, posee una musculatura sumamente desarrollada, que se focaliza en las extremidades y en el lomo de los mejores representantes. En cuanto a sus cualidades culinarias, la raza charolais es conocida por la alta calidad de su carne, ideal para cortes finos y un proceso de engorde excelente, muy presente en la cocina francesa. El único inconveniente es que es muy delicada en lo que al clima, las plagas y las enfermedades se refiere, de ahí que la mayoría de criaderos la crucen con otras especies.",
                        EtiquetasFiltrosBusqueda = new List<string>(),
                        EtiquetasFiltrosBusqueda_Exclusion = new List<string>(),
                        SuplementoIncluido = true
                    },
                    new DatosConfiguracionSuplemento()
                    {
                        Codigo = 300003,
                        CodigoArticulo = 300003,
                        Nombre = "Lechuga romana",
                        Descripcion = "Su sabor es ligeramente amargo, por lo que es una de las lechugas más empleadas en ensaladas. La romana se emplea en la ensalada César. La lechuga romana se emplea en la celebración de la Pascua Judía y es una especie de hierba amarga que simboliza la amargura de los judíos al estar esclavizados en el antiguo Egipto.",
                        Precio = 0.6,
                        PrecioOferta = 0,
                        Descuento = 0,
                        RutaImagen = "https://i.blogs.es/4b2960/romana/1366_2000.jpg",
                        Alergenos = new System.Collections.Generic.List<DatosConfiguracionAlergeno>()
                        {
                        },
                        InformacionAdicional = "A la lechuga romana también se la conoce como lechuga costina, orejona u oreja de burro o mulo. Es una variedad española (la lechuga de toda la vida) y la encontramos en los mercados durante todo el año, muy económica y la más nutritiva de todas. Quizás sea por esto que es una de las preferidas para preparar ensaladas en nuestro país. Se caracteriza por no formar cogollo, poseer hojas alargadas y un acentuado nervio central.",
                        EtiquetasFiltrosBusqueda = new List<string>(),
                        EtiquetasFiltrosBusqueda_Exclusion = new List<string>(),
                        SuplementoIncluido = true,
                        ActuarComoComentario = false
                    },
                    new DatosConfiguracionSuplemento()
                    {
                        Codigo = 300004,
                        CodigoArticulo = 300004,
                        Nombre = "Tomate Gallego",
                        Descripcion = "Un tomate rojo, de gran tamaño, de piel gruesa y carne compacta que lo hace ideal para preparar salsas o para embotar. Si lo usamos para ensaladas notaremos que apenas tiene pepitas y deberemos pelarlo. ",
                        Precio = 0.6,
                        PrecioOferta = 0,
                        Descuento = 0,
                        RutaImagen = "https://frutasdehueso.com/wp-content/uploads/2016/01/tomate-gallego-1.jpeg",
                        Alergenos = new System.Collections.Generic.List<DatosConfiguracionAlergeno>()
                        {
                        },
                        InformacionAdicional = "Con un cultivo tradicional en nuestra tierra, el tomate gallego es una hortaliza imprescindible en cualquier mesa a diario. Con forma esférica, aplastada por ambas caras y de color rojo intenso cuando está maduro. Posee una pulpa suculenta y muy jugosa, alojada en celdas llenas de semillas comestibles.",
                        EtiquetasFiltrosBusqueda = new List<string>(),
                        EtiquetasFiltrosBusqueda_Exclusion = new List<string>(),
                        SuplementoIncluido = true,
                        ActuarComoComentario = false
                    },
                    new DatosConfiguracionSuplemento()
                    {
                        Codigo = 300005,
                        CodigoArticulo = 300005,
                        Nombre = "Cebolla dulce",
                        Descripcion = "La cebolla dulce es un alimento que aporta muy pocas calorías, ya que su componente principal es el agua. Es rica en vitaminas del grupo B, sobretodo folatos (importante para la formación del feto y para la regeneración celular) y B6 (implicada en la producción de glóbulos rojos), y también en vitamina C, que destaca por su propiedad antioxidante. Y minerales como el potasio, el magnesio y el calcio.",
                        Precio = 0.6,
                        PrecioOferta = 0,
                        Descuento = 0,
                        RutaImagen = "https://lh3.googleusercontent.com/proxy/1Sp194U4zJJeL3UwTfYdXrVIHUsz8LlzE0IRpbD7zhxzHiCyfORosQzMZWg2LtQIU3M7xu8WrwxcF4imJ5xupOJnfN1-55771BMwkZeKHk8sfY1rodrv8CkDJFtA-PQ",
                        Alergenos = new System.Collections.Generic.List<DatosConfiguracionAlergeno>() { },
                        InformacionAdicional = "A diferencia de otras variedades de cebolla, al contener menos componentes azufrados, la cebolla dulce no pica ni produce regustos desagradables.  Estas características hacen que la cebolla dulce sea ideal para tomar cruda, tanto en ensaladas o como en forma tropezones en cremas y purés de verduras. Además, al tener un sabor más suave, suele ser más agradable al paladar para los más pequeños.",
                        EtiquetasFiltrosBusqueda = new List<string>(),
                        EtiquetasFiltrosBusqueda_Exclusion = new List<string>(),
                        SuplementoIncluido = true,
                        ActuarComoComentario = false
                    },
                }
            };
        }

        /// <summary>
        /// Returns the "¿Con sal?" group with three choices coded 1 to 3. Unlike the supplement
        /// builder it is public, and like it, it allocates a new group and list on every call.
        /// </summary>
        public static DatosConfiguracionAgrupacionComentarios _damePerfilComentariosSal()
        {
            // The group is identified by the string "comentarios_sal", while each comment inside
            // it carries a numeric Codigo.
            return new DatosConfiguracionAgrupacionComentarios()
            {
                Codigo = "comentarios_sal",
                Nombre = "¿Con sal?",
                Comentarios = new System.Collections.Generic.List<DatosConfiguracionComentario>()
                {
                    new DatosConfiguracionComentario()
                    {
                        // Decimal.One is the value 1, so the three codes read 1, 2, 3. Numbering
                        // continues with 4 and 5 in the temperature group and 6 to 8 in the
                        // cooking group, which keeps every comment code built here distinct.
                        Codigo  = Decimal.One,
                        Nombre = "Sin Sal",
                    },
                    new DatosConfiguracionComentario()
                    {
                        Codigo  = 2,
                        Nombre = "Bajo en Sal",
                    },
                    new DatosConfiguracionComentario()
                    {
                        Codigo  = 3,
                        Nombre = "Con sal",
                    },
                }
            };
        }

        /// <summary>
        /// Returns the drink temperature group, "¿Cómo desea su bebida?", offering two choices
        /// coded 4 and 5 under the group code "comentarios_frio".
        /// </summary>
        public static DatosConfiguracionAgrupacionComentarios _damePerfilComentariosTemperatura()
        {
            return new DatosConfiguracionAgrupacionComentarios()
            {
                Codigo = "comentarios_frio",
                Nombre = "¿Cómo desea su bebida?",
                Comentarios = new System.Collections.Generic.List<DatosConfiguracionComentario>()
                {
                    new DatosConfiguracionComentario()
                    {
                        // Numbering resumes at 4 after the salt group's 3, so among these three
                        // groups a comment code alone is enough to tell which group it belongs to.
                        Codigo  = 4,
                        Nombre = "Del tiempo",
                    },
                    new DatosConfiguracionComentario()
                    {
                        Codigo  = 5,
                        Nombre = "Fria",
                    },
                }
            };
        }

        /// <summary>
        /// Returns the "Tipo de cocción" group with three choices coded 6, 7 and 8, the highest
        /// comment codes these builders produce.
        /// </summary>
        public static DatosConfiguracionAgrupacionComentarios _damePerfilComentariosPuntoCoccion()
        {
            return new DatosConfiguracionAgrupacionComentarios()
            {
                Codigo = "comentarios_tipococcion",
                Nombre = "Tipo de cocción",
                Comentarios = new System.Collections.Generic.List<DatosConfiguracionComentario>()
                {
                    new DatosConfiguracionComentario()
                    {
                        // Codes 6 to 8 follow the temperature group's 5. A new comment group added
                        // to this set would need to start at 9 to keep codes distinct across all
                        // the groups.
                        Codigo  = 6,
                        Nombre = "Al punto",
                    },
                    new DatosConfiguracionComentario()
                    {
                        Codigo  = 7,
                        Nombre = "Poco hecho",
                    },
                    new DatosConfiguracionComentario()
                    {
                        Codigo  = 8,
                        Nombre = "Muy hecho",
                    },
                }
            };
        }

        /// <summary>
        /// Returns Guid.NewGuid() as text, so each call yields a different value. The default
        /// Guid.ToString() format is 36 characters long: 32 hexadecimal digits in five
        /// hyphen-separated groups of 8, 4, 4, 4 and 12.
        /// </summary>
        private static string _dameCodigoNuevo()
        {
            return Guid.NewGuid().ToString();
        }

        #endregion
    }
}

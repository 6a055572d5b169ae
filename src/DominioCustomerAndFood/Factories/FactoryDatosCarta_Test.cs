/*
 * Supplies one shared test carta built on first request. The public accessor delegates to a
 * private builder, which caches its result in a static field and returns that same instance on
 * every later call, so changes a caller makes to it are seen by all later callers.
 */
using DominioCustomerAndFood.Almacenamiento.Entidades.Carta;
using DominioCustomerAndFood.Almacenamiento.Estructuras;

namespace DominioCustomerAndFood.Factories
{
    public partial class FactoryDatosCarta_Test
    {
        /// <summary>
        /// Stays null until the first build and is never reset.
        /// </summary>
        private static EstructuraConfiguracionCarta _datosTest;
        public static EstructuraConfiguracionCarta DameEstructuraConfiguracionCartaTest()
        {
            return _dameEstructuraConfiguracionCarta();
        }

        // Builds the test carta once: a department node holding a burger with the test supplement
        // and comment profiles.
        private static EstructuraConfiguracionCarta _dameEstructuraConfiguracionCarta()
        {
            if (_datosTest == null)
            {
                var articulo = new DatosConfiguracionArticulo
                {
                    Codigo = 1,
                    Nombre = "Hamburguesa simple de res",
                    Precio = 9.5,
                    PerfilAgrupacionesSuplementos = new DatosConfiguracionPerfilAgrupacionesSuplementos(),
                    PerfilAgrupacionesComentarios = new DatosConfiguracionPerfilAgrupacionesComentarios()
                };
                // Attaches one supplement profile and three comment profiles, in call order:
                // cooking point, temperature, salt.
                articulo.PerfilAgrupacionesSuplementos.Suplementos.Add(_damePerfilSuplementosIngredientesHamburguesaSimpleDeRes());
                articulo.PerfilAgrupacionesComentarios.Comentarios.Add(_damePerfilComentariosPuntoCoccion());
                articulo.PerfilAgrupacionesComentarios.Comentarios.Add(_damePerfilComentariosTemperatura());
                articulo.PerfilAgrupacionesComentarios.Comentarios.Add(_damePerfilComentariosSal());

                // The department code comes from _dameCodigoNuevo, while the article keeps the
                // fixed code 1.
                var departamento = new DatosConfiguracionNodoDeCarta
                {
                    Entidad = new DatosConfiguracionDepartamento { Codigo = _dameCodigoNuevo(), Nombre = "Hamburguesas" }
                };
                // The article becomes a child node of the department, giving a two-level tree.
                departamento.Subnodos.Add(new DatosConfiguracionNodoDeCarta { Entidad = articulo });

                // The cache is assigned only after the tree is fully built.
                _datosTest = new EstructuraConfiguracionCarta();
                _datosTest.DatosConfiguracionCarta.DatosNodos.Add(departamento);
            }
            return _datosTest;
        }
    }
}

/*
 * Builds an establishment connection configuration that points to the local machine, with a fixed
 * port, user and password.
 */
using DominioCustomerAndFood.Almacenamiento.Entidades.Establecimiento;
using DominioCustomerAndFood.Almacenamiento.Estructuras;

namespace DominioCustomerAndFood.Factories
{
    public class FactoryDatosConexionEstablecimiento_Test
    {
        public static EstructuraConfiguracionConexionEstablecimiento DameEstructuraConfiguracionConexionConEstablecimientoTest()
        {
            // Each call returns a new object, so a caller can change its settings without
            // affecting later calls.
            return new EstructuraConfiguracionConexionEstablecimiento()
            {
                Conexion = new DatosConfiguracionConexionEstablecimiento()
                {
                    IpDns = "127.0.0.1",
                    Puerto = 5555,
                    Usuario = "test",
                    Password = "12345678",
                }
            };
        }
    }
}

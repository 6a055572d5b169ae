/*
 * Wraps one ClienteApi instance, taken from IniciarInstanciaDebug in the constructor, and pairs it
 * with fixed local, room and language codes so test data can be read from and written back to the
 * API. Reads are keyed by codigoLocal, while both writes send the literal "version_desarrollo"
 * together with payloads built by the two test factories.
 */
using DominioCustomerAndFood.Almacenamiento.Estructuras;
using DominioCustomerAndFood.Conexion;
using System.Threading.Tasks;

namespace DominioCustomerAndFood.Factories
{
    public class ClienteApi_Demo
    {
        private readonly ClienteApi _clienteApi;
        /// <summary>
        /// Fixed identifiers passed to the read calls; codigoSalon and codigoIdioma also go into
        /// the carta write.
        /// </summary>
        private readonly string codigoLocal = "localDemo";
        private readonly string codigoIdioma = "1";
        private readonly string codigoSalon = "1";

        public ClienteApi_Demo()
        {
            _clienteApi = ClienteApi.IniciarInstanciaDebug;
        }


        public Task<EstructuraConfiguracionCarta> LeerDatosTestAsync()
        {
            return _clienteApi.DameDatosCartaAsync(codigoLocal, codigoSalon, codigoIdioma);
        }

        public Task<bool> GrabarDatosTestAsync()
        {
            return _clienteApi.TPV_GrabarDatosCartaAsync("version_desarrollo", codigoSalon, codigoIdioma, FactoryDatosCarta_Test.DameEstructuraConfiguracionCartaTest());
        }

        public Task<EstructuraConfiguracionArranqueApp> LeerDatosArranqueTestAsync()
        {
            return _clienteApi.DameDatosArranqueAppAsync(codigoLocal);
        }

        public Task<bool> GrabarDatosArranqueTestAsync()
        {
            return _clienteApi.TPV_GrabarDatosArranqueAsync("version_desarrollo", FactoryDatosArranqueApp_Test.DameEstructuraConfiguracionArranqueAppTest());
        }


        public Task<System.Collections.Generic.Dictionary<decimal, string>> DameLiteralesAplicacion()
        {
            return _clienteApi.TPV_DameLiteralesAplicacion();
        }
    }
}

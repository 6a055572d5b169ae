using DominioCustomerAndFood.Almacenamiento.Estructuras;

namespace DominioCustomerAndFood.Factories
{
    public partial class FactoryDatosCarta_Test
    {
        private static EstructuraConfiguracionCarta _datosTest;
        public static EstructuraConfiguracionCarta DameEstructuraConfiguracionCartaTest()
        {
            return _dameEstructuraConfiguracionCarta();
        }
    }
}

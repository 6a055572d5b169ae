// Types that this part's files name but don't hold, written from their use here and in
// DominioCustomerAndFoodTPV: the carta entities' common interfaces, the establishment's
// payment terminals and dining rooms, and the order line's outside-order type. No caller reads a
// member of them, so they declare none.
namespace DominioCustomerAndFood.Almacenamiento.Entidades.Carta
{
    public interface IDatosConfiguracionEntidadDeCarta
    {
    }

    public interface IDatosConfiguracionAgrupacionModificadores
    {
    }

    public interface IDatosConfiguracionModificadorArticulo
    {
    }
}

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Establecimiento
{
    [System.Serializable]
    public class DatosConfiguracionTerminalCobroEstablecimiento
    {
    }

    [System.Serializable]
    public class DatosConfiguracionSalonEstablecimiento
    {
    }
}

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos
{
    public enum TiposComandaExterior
    {
    }

    [System.Serializable]
    public class ArticuloLineaComanda
    {
    }
}

/*
 * Common contract letting article and menu lines share one comanda list, exposing only Estado.
 */
namespace DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos
{
    public interface IDatosComandaLinea
    {
        EnumEstadoLineaComanda Estado { get; set; }
    }
}

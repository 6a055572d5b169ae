/*
 * Enumerates payment states, with Desconocido at -1 and Valido through Expirado numbered 0 to 4.
 */
namespace DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos
{
    public enum EnumEstadoPago
    {
        Desconocido = -1,
        Valido = 0,
        PendienteDeValidacion = 1,
        Denegado = 2,
        Reembolsado = 3,
        Expirado = 4,
    }
}

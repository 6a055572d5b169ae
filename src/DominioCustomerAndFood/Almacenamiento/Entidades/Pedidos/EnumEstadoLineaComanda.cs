/*
 * Gives the two states of a comanda line: PendienteDeConfirmar (0) and Confirmada (1).
 */
namespace DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos
{
    public enum EnumEstadoLineaComanda
    {
        PendienteDeConfirmar = 0,
        Confirmada = 1,
    }
}

/*
 * Adds a code, a description and an EnumEstadoPago status to a comanda payment.
 */
namespace DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos
{
    public partial class DatosComandaPago
    {
        public string Codigo { get; set; }
        public string Descripcion { get; set; }
        public EnumEstadoPago Estado { get; set; }
    }
}

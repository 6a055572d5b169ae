namespace DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos
{
    public class DatosComandaPago
    {
        public string Codigo { get; set; }
        public string Descripcion { get; set; }
        public double Importe { get; set; }
        public EnumEstadoPago Estado { get; set; }
    }
}

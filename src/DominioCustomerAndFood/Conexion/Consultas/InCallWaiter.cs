/*
 * Request for calling a waiter: local code, room and table numbers, and an extra message.
 */
namespace DominioCustomerAndFood.Conexion.Consultas
{
    public class InCallWaiter
    {
        public string CodigoLocal { get; set; }
        public int CodigoSalon { get; set; }
        public int CodigoMesa { get; set; }
        public string MensajeAdicional { get; set; }
    }
}

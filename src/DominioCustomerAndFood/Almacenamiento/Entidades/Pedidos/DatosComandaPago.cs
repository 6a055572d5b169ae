/*
 * One comanda payment: ticket-line payment code, payment form code, description and
 * classification, and the amount as a double.
 */
using System;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos
{
    [Serializable()]
    public partial class DatosComandaPago
    {
        public String CodigoPagoTicketLinea { get; set; }
        public String CodigoFormaPago { get; set; }
        public String DescripcionFormaPago { get; set; }
        public Int32 ClasificacionFormaPago { get; set; }
        public Double Importe { get; set; }
    }
}

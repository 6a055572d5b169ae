/*
 * Card details that PagarComandaAsync packs into InPagarComanda; the expiry date may be left null.
 */
using System;

namespace DominioCustomerAndFood.PasarelaDePago
{
    public class DatosTarjeta
    {
        public string Nombre { get; set; }
        public decimal NumeroTarjeta { get; set; }
        public DateTime? FechaExpiracion { get; set; }
        public ushort CVC { get; set; }
    }
}

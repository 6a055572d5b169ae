using System;

namespace DominioCustomerAndFood.PasarelaDePago
{
    public class DatosTarjeta
    {
        public string Nombre { get; set; }
        public double NumeroTarjeta { get; set; }
        public DateTime? FechaExpiracion { get; set; }
        public ushort CVC { get; set; }
    }
}

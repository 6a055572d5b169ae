/*
 * Serializable payment transaction type: a type string, a display name, a card logo, and flags for
 * requesting card number, expiry, CVV and holder name.
 */
using System;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Transacciones
{
    [Serializable()]
    public class DatosConfiguracionTransaccion
    {
        public String Type { get; set; }
        public String Nombre { get; set; }
        public String LogoTarjeta { get; set; }
        public Boolean PedirNumero { get; set; }
        public Boolean PedirCaducidad { get; set; }
        public Boolean PedirCVV { get; set; }
        public Boolean PedirNombre { get; set; }
    }
}

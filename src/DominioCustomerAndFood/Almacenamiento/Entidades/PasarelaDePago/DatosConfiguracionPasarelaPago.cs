/*
 * Flags for paying en caja and by gateway, the en-caja payment form's code and name, and
 * IdFormaPagoTpvBDP, a long separate from IdFormaDePagoBDP.
 */
using System;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.PasarelaDePago
{
    [Serializable()]
    public partial class DatosConfiguracionPasarelaPago
    {
        public Boolean PagoEnCajaActivado { get; set; }
        public Boolean PagoConPasarelaActivado { get; set; }
        public String CodigoFormaDePagoEnCaja { get; set; }
        public String NombreFormaDePagoEnCaja { get; set; }
        public Int64 IdFormaPagoTpvBDP { get; set; }

    }
}

/*
 * Adds the payment gateway type and a long BDP payment-form id.
 */
using BrabeRo.WebLink_Comandos_InOut;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.PasarelaDePago
{
    public partial class DatosConfiguracionPasarelaPago
    {
        public long IdFormaDePagoBDP { get; set; }
        public EnumPaymentGatewayType TipoPasarela { get; set; }

        public DatosConfiguracionPasarelaPago()
        {
            // default of an enum is its zero value, so a new instance starts with whatever the
            // gateway type's 0 is.
            TipoPasarela = default(EnumPaymentGatewayType);
        }
    }
}

/*
 * How a comanda ends, via EnumOrderEndType, plus switches for paying in parts, asking to pay
 * separately and sending invoices to the consumer.
 */
using BrabeRo.WebLink_Comandos_InOut;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos
{
    public partial class DatosConfiguracionComanda
    {
        public EnumOrderEndType OrderEndType { get; set; }

        public bool PermitirPagarPorPartes { get; set; }

        public bool PermitirPedirPagarPorSeparado { get; set; }

        public bool PermitirEnviarFacturasAlConsumidor { get; set; }
    }
}

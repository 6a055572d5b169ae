/*
 * Request to decode payment transaction data: local code, the data and its signature as strings,
 * and the gateway they belong to.
 */
using BrabeRo;

namespace DominioCustomerAndFood.Conexion.Consultas
{
    public class InDecodePaymentTransactionInfo
    {
        public string CodigoLocal { get; set; }
        public string TransactionData { get; set; }
        public string TransactionSignature { get; set; }
        public WebLink_Comandos_InOut.EnumPaymentGatewayType PaymentGetway { get; set; }
    }

}

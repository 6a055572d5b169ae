/*
 * Serializable data for starting a payment transaction: a URI, the gateway, transaction type and
 * method from the WebLink_Comandos_InOut enums, and a parameter dictionary, which starts null.
 */
using BrabeRo;
using System;
using System.Collections.Generic;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Transacciones
{
    [Serializable()]
    public class DatosInicioTransaccion
    {
        public String TransactionUri { get; set; }
        public WebLink_Comandos_InOut.EnumPaymentGatewayType PaymentGetway { get; set; }
        public WebLink_Comandos_InOut.TransactionType TransactionType { get; set; }
        public WebLink_Comandos_InOut.TransactionMethod TransactionMethod { get; set; }
        public Dictionary<String, String> TransactionParameters { get; set; }
    }
}

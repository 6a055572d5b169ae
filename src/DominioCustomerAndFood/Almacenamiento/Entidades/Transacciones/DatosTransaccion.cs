/*
 * Serializable state of a payment transaction: request and session ids, operation type, amount,
 * status, method, merchant codes, URI, parameters and card result. Three predicates classify it,
 * and each first requires the operation to be an order payment, so any other operation type yields
 * false from all three.
 */
using BrabeRo;
using System;
using System.Collections.Generic;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Transacciones
{
    [Serializable()]
    public class DatosTransaccion
    {
        public String RequestID { get; set; }
        public String SessionUUID { get; set; }
        public WebLink_Comandos_InOut.EnumPaymentOperationType OperationType { get; set; }
        public Boolean IsTesting { get; set; }
        public Boolean Expired { get; set; }
        public String TransactionReference { get; set; }
        public int TransactionAmount { get; set; }
        public WebLink_Comandos_InOut.EnumPaymentStatus Status { get; set; }
        public WebLink_Comandos_InOut.EnumPaymentMethod PaymentMethod { get; set; }
        public Boolean Success { get; set; }
        public String MerchantCSB { get; set; }
        public String MerchantCode { get; set; }
        /// <summary>
        /// TransactionUri and TransactionParameters are set inline, so they are non-null on a new
        /// instance and stay so when deserialization leaves them unset.
        /// </summary>
        public String TransactionUri { get; set; } = "";
        public Dictionary<String, String> TransactionParameters { get; set;} = new Dictionary<string, string>();

        public WebLink_Comandos_InOut.Payment_CardResult CardResult { get; set; }

        /// <summary>
        /// True only for an order payment with status ApplyOk and Success true. IsDenied takes the
        /// same status with Success false, so the two are never true together.
        /// </summary>
        public bool IsSuccess()
        {
            return OperationType == WebLink_Comandos_InOut.EnumPaymentOperationType.OrderPayment && Status == WebLink_Comandos_InOut.EnumPaymentStatus.ApplyOk && Success == true;
        }

        /// <summary>
        /// True for an order payment in one of five statuses: two timeouts, a cancelled signature,
        /// a chargeback by the user, or an unfinished user reference timeout. Any other status
        /// returns false.
        /// </summary>
        public bool IsWaitingForUser()
        {
            return OperationType == WebLink_Comandos_InOut.EnumPaymentOperationType.OrderPayment && (this.Status == WebLink_Comandos_InOut.EnumPaymentStatus.ApplyKoTimeout_UserNotEdit || this.Status == WebLink_Comandos_InOut.EnumPaymentStatus.ApplyKoTimeout_SignatureNotEdit || this.Status == WebLink_Comandos_InOut.EnumPaymentStatus.ApplyKoUserCancelled_SignatureCancelled || this.Status == WebLink_Comandos_InOut.EnumPaymentStatus.ApplyKoChargebackByUser || this.Status == WebLink_Comandos_InOut.EnumPaymentStatus.ApplyKoTimeoutUserReferenceNotFinished);
        }

        /// <summary>
        /// Example: ApplyOk with Success false is denied, ApplyOk with Success true counts as
        /// IsSuccess instead, and a timeout status counts as neither.
        /// </summary>
        public bool IsDenied()
        {
            return OperationType == WebLink_Comandos_InOut.EnumPaymentOperationType.OrderPayment && Status == WebLink_Comandos_InOut.EnumPaymentStatus.ApplyOk && Success == false;
        }
    }
}

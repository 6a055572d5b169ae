/*
 * Request and reply for the event log command: the request names a NIF, a TaxEventType and
 * free-form OtherData, a date window, four integrity-check flags and a block of export fields, and
 * the reply has only the error strings.
 */
using System;
using VellaLio.Taxes.Shared;

namespace VellaLio.Taxes.SharedRenverelNet.DTOs
{
    public class CmdRegistroEventos_IN
    {
        public string NIF;
        public TaxEventType TaxEventType;
        public string OtherData;
        public DateTime DatetimeInit;
        public DateTime DatetimeEnd;
        public bool CheckHashIntegrity;
        public bool CheckSignatureIntegrity;
        public bool CheckChainTraceability;
        public bool CheckDateTraceability;
        /// <summary>
        /// The export block bounds a range twice: by first and last event (type, date-time zone
        /// text, hash) and by first and last billing document (seller, ID, date, hash), with an
        /// item count and two totals; unset strings are "", unset dates DateTime.MinValue and unset
        /// totals 0.
        /// </summary>
        public int ExportNumberOfItems;
        public TaxEventType ExportEventInitType;
        public TaxEventType ExportEventEndType;
        public string ExportEventInitDateTimeZone = "";
        public string ExportEventInitHash = "";
        public string ExportEventEndDateTimeZone = "";
        public string ExportEventEndHash = "";
        public string ExportBillingInitSellerID = "";
        public string ExportBillingInitDocumentID = "";
        public DateTime ExportBillingInitDocumentDate;
        public string ExportBillingInitDocumentHash = "";
        public string ExportBillingEndSellerID = "";
        public string ExportBillingEndDocumentID = "";
        public DateTime ExportBillingEndDocumentDate;
        public string ExportBillingEndDocumentHash = "";
        public decimal ExportTotalBilling;
        public decimal ExportTotalTax;
    }
    
    public class CmdRegistroEventos_OUT
    {
        public string ErrorCodigo = "";
        public string ErrorDescripcion = "";
    }
}

/*
 * Defines the calls a point-of-sale caller makes to report check, item, payment, drawer, table and
 * day events, plus three status queries. Most event calls carry the acting employee and a pos
 * string, which end up in the stored record. TransProcessor's matching methods each turn one event
 * into one JSON line of the transaction log. The status calls read the export side instead of the
 * log.
 */
using System;
using System.Collections.Generic;
using EmpInfo = PriraRex.BDPInterface.EmpInfo;
using PriraRex.Interface;

namespace BDPAgent.BDPInterface
{
    public interface INCRDataUploader
    {
        void OpenTableCheck(string roomId, string tableId, Guid checkId, EmpInfo emp, string pos);
        void AddUpdateItems(Guid checkId, List<Item> items, EmpInfo emp, string pos);
        void RemoveItems(Guid checkId, List<Guid> entryIds, string reason, EmpInfo emp, string pos);
        void ApplyPriceModification(Guid checkId, Guid priceModifierId, bool isDiscount, string label, List<Guid> entryIds, decimal amount, EmpInfo emp, string pos);
        void RemovePriceModification(Guid checkId, Guid priceModifierId, EmpInfo emp, string pos);
        void TransferItems(Guid sourceCheckId, Guid destCheckId, List<Guid> entryIds, EmpInfo emp, string pos);
        void SplitCheck(Guid sourceCheckId, List<Guid> splitCheckIds, EmpInfo emp, string pos);
        void DiscardCheck(Guid checkId, EmpInfo emp, string pos);
        void FinalizeCheck(Guid checkId, string docId, DocType docType, string customerTaxId, string customerName, DateTime date, CheckState checkState, EmpInfo emp, string pos);
        void PrintCheck(Guid checkId, string docId, int printCount, CheckState checkState, EmpInfo emp, string pos);
        void ApplyPayment(Guid checkId, string docId, TenderType tender, decimal amount, decimal returnAmount, decimal balance, decimal tip, EmpInfo emp, string pos);
        void Withdrawal(decimal amount, string reason, EmpInfo emp, string pos);
        void OpenDrawer(DrawerOpeningReason reason, EmpInfo emp, string pos);
        void CloseTable(string roomId, string tableId, EmpInfo emp, string pos);
        void Refund(string docId, TenderType tender, decimal amount, string customerTaxId, string customerName, EmpInfo emp, string pos);
        /// <summary>
        /// Takes no employee or pos, so the stored record holds only its type, its times and the
        /// store id.
        /// </summary>
        void EndOfDay();

        void UserTransaction(int priorityLevel, string description, EmpInfo emp, string pos);
        /// <summary>
        /// Reports the HTTP code and body of the most recent request the export side sent, whether
        /// that was an authentication or an upload.
        /// </summary>
        NetworkResult GetLastServerOpStatus();
        NetworkResult PostTestRequest();
        /// <summary>
        /// TransProcessor answers with the version of the process's entry executable.
        /// </summary>
        Version GetLibraryVersion();
    }
}

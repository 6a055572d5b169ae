/*
 * Declares three things: reason codes for opening a cash drawer, an uploader contract whose
 * methods report shift, check, payment, drawer and day events, and a factory contract that builds
 * an uploader from company, store and terminal identifiers. Most event methods take an EmpInfo and
 * a pos string as their last two arguments. The interface itself imposes no call order.
 */
using System;
using System.Collections.Generic;
using PriraRex.BDPInterface;

namespace PriraRex.RENVERELInterface
{
    public enum DrawerOpeningReason
    {
        /// <summary>
        /// Values are explicit, and Unspecified is 0, so it is the default value of the enum.
        /// </summary>
        Unspecified = 0,
        CheckPayment = 1,
        GenericOpen = 2,
        Withdrawal = 3,
        MoneyCheck = 4,
        OtherPayment = 5
    }

    public interface INCRDataUploader
    {
        void ClockIn(string shiftNumber, EmpInfo empInfo, DateTime startDate, DateTime endDate, string pos);
        void ClockIn(string shiftNumber, EmpInfo empInfo, DateTime startDate, string pos);

        void ClockOut(string shiftNumber, EmpInfo empInfo, DateTime startDate, DateTime endDate, string pos);

        void OpenTableCheck(string roomId, string tableId, Guid checkId, EmpInfo emp, string pos);
        void AddUpdateItems(Guid checkId, List<Item> items, EmpInfo emp, string pos);
        void RemoveItems(Guid checkId, List<Guid> entryIds, string reason, EmpInfo emp, string pos);
        /// <summary>
        /// isDiscount marks whether amount is a discount, and entryIds lists the check entries
        /// affected. The same priceModifierId is what RemovePriceModification takes to identify the
        /// modification.
        /// </summary>
        void ApplyPriceModification(Guid checkId, Guid priceModifierId, bool isDiscount, string label, List<Guid> entryIds, decimal amount, EmpInfo emp, string pos);
        void RemovePriceModification(Guid checkId, Guid priceModifierId, EmpInfo emp, string pos);

        /// <summary>
        /// transferredItems maps Guid keys to the items that move out of sourceItem on the source
        /// check.
        /// </summary>
        void TransferItems(Guid sourceCheckId, Item sourceItem, Dictionary<Guid, Item> transferredItems, EmpInfo emp, string pos);
        void SplitCheck(Guid sourceCheckId, List<Guid> splitCheckIds, EmpInfo emp, string pos);
        void DiscardCheck(Guid checkId, EmpInfo emp, string pos);
        void FinalizeCheck(Guid checkId, string docId, DocType docType, string customerTaxId, string customerName, DateTime date, CheckState checkState, bool willPrint, EmpInfo emp, string pos);
        void PrintCheck(Guid checkId, string docId, int printCount, CheckState checkState, EmpInfo emp, string pos);
        void ApplyPayment(Guid checkId, string docId, TenderType tender, decimal amount, decimal returnAmount, decimal balance, decimal tip, EmpInfo emp, string pos);
        void Withdrawal(decimal amount, string reason, EmpInfo emp, string pos);
        void OpenDrawer(DrawerOpeningReason reason, EmpInfo emp, string pos);
        void CloseTable(string roomId, string tableId, EmpInfo emp, string pos);

        void Refund(string docId, TenderType tender, decimal amount, string customerTaxId, string customerName, EmpInfo emp, string pos);
        /// <summary>
        /// The day is passed as a string here, while EndOfDay takes no arguments at all.
        /// </summary>
        void StartOfDay(string dob);
        void EndOfDay();
        void UserTransaction(int priorityLevel, string description, EmpInfo emp, string pos);

        NetworkResult GetLastServerOpStatus();
        NetworkResult PostTestRequest();

        Version GetLibraryVersion();
    }

    public interface INCRDataUploaderFactoryInternal
    {
        /// <summary>
        /// Builds one uploader from the three identifiers.
        /// </summary>
        INCRDataUploader CreateUploader(string companyId, string storeId, string terminalId);
    }
}

/*
 * Defines the records written to the transaction log, one class per event. Trans carries the store
 * id, the numeric event type and two timestamps taken in its constructor. EmpTrans adds the
 * employee and the pos. Each event class sets Type in its own constructor, which runs after the
 * base constructor. JavaScriptSerializer writes every public property, inherited ones included, so
 * adding a property here adds a field to the stored JSON and to the uploaded batch.
 */
using System;
using EmpInfo = PriraRex.BDPInterface.EmpInfo;
using PriraRex.BDPInterface;
using PriraRex.RENVERELInterface;

namespace BDPAgent.TransactionModel
{
    public class Trans
    {
        /// <summary>
        /// Empty until StoreTrans copies the processor's store id in.
        /// </summary>
        public string StoreId { get; set; }
        /// <summary>
        /// Set only by subclass constructors; a plain Trans keeps 0, which no TransType member
        /// uses.
        /// </summary>
        public TransType Type { get; set; }
        public DateTime Time { get; set; }
        public DateTime UtcTime { get; set; }

        public Trans()
        {
            // Both the local and the UTC time are taken at construction, not when the line is
            // written.
            Time = DateTime.Now;
            UtcTime = DateTime.UtcNow;
        }
    }

    public class EmpTrans : Trans
    {
        /// <summary>
        /// Serialized as a nested object with the employee and manager fields.
        /// </summary>
        public EmpInfo Emp { get; set; }
        public string Pos { get; set; }
    }

    #region Inherited classes

    /// <summary>
    /// Derives from Trans rather than EmpTrans, so it has no employee or pos.
    /// </summary>
    public class EndOfDayTrans : Trans
    {
        public EndOfDayTrans()
        {
            Type = TransType.EndOfDay;
        }
    }

    public class OpenTableCheckTrans : EmpTrans
    {
        public OpenTableCheckTrans()
        {
            Type = TransType.OpenTableCheck;
        }

        public string RoomId { get; set; }
        public string TableId { get; set; }

        public Guid CheckId { get; set; }
    }

    public class AddUpdateItemsTrans : EmpTrans
    {
        public AddUpdateItemsTrans()
        {
            Type = TransType.AddUpdateItems;
        }

        public Guid CheckId { get; set; }

        /// <summary>
        /// Holds full items with their nested modifiers, not just entry ids.
        /// </summary>
        public System.Collections.Generic.List<Item> Items { get; set; }
    }

    public class RemoveItemsTrans : EmpTrans
    {
        public RemoveItemsTrans()
        {
            Type = TransType.RemoveItems;
        }

        public Guid CheckId { get; set; }
        public System.Collections.Generic.List<Guid> EntryIds { get; set; }
        public string Reason { get; set; }
    }

    public class ApplyPriceModificationTrans : EmpTrans
    {
        public ApplyPriceModificationTrans()
        {
            Type = TransType.ApplyPriceModification;
        }

        public Guid CheckId { get; set; }
        public Guid PriceModId { get; set; }
        public bool IsDiscount { get; set; }
        public string Label { get; set; }
        public System.Collections.Generic.List<Guid> EntryIds { get; set; }
        public decimal Amount { get; set; }
    }

    public class RemovePriceModificationTrans : EmpTrans
    {
        public RemovePriceModificationTrans()
        {
            Type = TransType.RemovePriceModification;
        }

        public Guid CheckId { get; set; }
        public Guid PriceModId { get; set; }
    }

    public class TransferItemsTrans : EmpTrans
    {
        public TransferItemsTrans()
        {
            Type = TransType.TransferItems;
        }

        public Guid SourceCheckId { get; set; }
        public Item SourceItem { get; set; }
        /// <summary>
        /// Keys are Guid strings produced in TransProcessor.TransferItems.
        /// </summary>
        public System.Collections.Generic.Dictionary<string, Item> TransferredItems { get; set; }
    }

    public class SplitCheckTrans : EmpTrans
    {
        public SplitCheckTrans()
        {
            Type = TransType.SplitCheck;
        }

        public Guid SourceCheckId { get; set; }

        public System.Collections.Generic.List<Guid> SplitCheckIds { get; set; }
    }

    public class DiscardCheckTrans : EmpTrans
    {
        public DiscardCheckTrans()
        {
            Type = TransType.DiscardCheck;
        }

        public Guid CheckId { get; set; }
    }

    public class FinalizeCheckTrans : EmpTrans
    {
        public FinalizeCheckTrans()
        {
            Type = TransType.FinalizeCheck;
        }

        public Guid CheckId { get; set; }
        public string DocId { get; set; }
        public DocType DocumentType { get; set; }
        public string CustomerTaxId { get; set; }
        public string CustomerName { get; set; }
        /// <summary>
        /// Text formatted by TransProcessor from a DateTime, so it is not serialized as a DateTime.
        /// </summary>
        public string Date { get; set; }

        /// <summary>
        /// A snapshot of the whole check, stored inside this record.
        /// </summary>
        public CheckState CheckState { get; set; }
        public bool WillPrint { get; set; }
    }

    public class PrintCheckTrans : EmpTrans
    {
        public PrintCheckTrans()
        {
            Type = TransType.PrintCheck;
        }

        public Guid CheckId { get; set; }
        public string DocId { get; set; }
        public int PrintCount { get; set; }
        public CheckState CheckState { get; set; }
    }

    public class ApplyPaymentTrans : EmpTrans
    {
        public ApplyPaymentTrans()
        {
            Type = TransType.ApplyPayment;
        }

        public Guid CheckId { get; set; }
        public string DocId { get; set; }
        public TenderType Tender { get; set; }
        public decimal Amount { get; set; }
        public decimal ReturnAmount { get; set; }
        public decimal Balance { get; set; }
        public decimal Tip { get; set; }
    }

    public class WithdrawalTrans : EmpTrans
    {
        public WithdrawalTrans()
        {
            Type = TransType.Withdrawal;
        }

        public decimal Amount { get; set; }
        public string Reason { get; set; }
    }

    public class OpenDrawerTrans : EmpTrans
    {
        public OpenDrawerTrans()
        {
            Type = TransType.OpenDrawer;
        }

        public DrawerOpeningReason Reason { get; set; }
    }

    public class CloseTableTrans : EmpTrans
    {
        public CloseTableTrans()
        {
            Type = TransType.CloseTable;
        }

        public string RoomId { get; set; }
        public string TableId { get; set; }
    }

    public class RefundTrans : EmpTrans
    {
        public RefundTrans()
        {
            Type = TransType.Refund;
        }

        public string DocId { get; set; }
        public TenderType Tender { get; set; }
        public decimal Amount { get; set; }
        public string CustomerTaxId { get; set; }
        public string CustomerName { get; set; }
    }

    public class UserTrans : EmpTrans
    {
        public UserTrans()
        {
            // Caller-defined entries from UserTransaction use the Custom type.
            Type = TransType.Custom;
        }

        public string Body { get; set; }
        public int PriorityLevel { get; set; }
    }

    public class ClockInTrans : EmpTrans
    {
        public ClockInTrans()
        {
            Type = TransType.ClockIn;
        }

        public string ShiftNumber { get; set; }
        public DateTime StartDate { get; set; }
        /// <summary>
        /// Holds DateTime.MinValue when the ClockIn overload without an end date is used.
        /// </summary>
        public DateTime EndDate { get; set; }
    }

    /// <summary>
    /// The ClockInTrans constructor runs first and sets ClockIn, then this constructor overwrites
    /// Type with ClockOut.
    /// </summary>
    public class ClockOutTrans : ClockInTrans
    {
        public ClockOutTrans()
        {
            Type = TransType.ClockOut;
        }
    }

    public class StartOfDayTrans : Trans
    {
        public StartOfDayTrans()
        {
            Type = TransType.StartOfDay;
        }

        /// <summary>
        /// Text passed through unchanged from StartOfDay, unlike the DateTime stamps on Trans.
        /// </summary>
        public string Dob { get; set; }
    }

    #endregion
}

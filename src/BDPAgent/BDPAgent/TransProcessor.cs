/*
 * Receives point-of-sale events and records each one as a single line of the transaction log.
 * Every public event method copies its arguments into the matching Trans subclass, whose
 * constructor sets the type and the timestamps. It then hands the record to StoreTrans, which
 * stamps the store id, serializes the record to JSON and appends it under a process-wide
 * QueuedLock, so lines are written in ticket order. The status methods read the export side rather
 * than the log. Of all these methods, only PostTestRequest makes a network call.
 */
using BDPAgent.TransactionModel;
using System;
using PriraRex.BDPInterface;
using PriraRex.RENVERELInterface;
using System.Collections.Generic;
using System.Linq;
using EmpInfo = PriraRex.BDPInterface.EmpInfo;
using System.Reflection;

namespace BDPAgent
{
    class TransProcessor : MarshalByRefObject, INCRDataUploader
    {
        public string CompanyId { get; set; }
        /// <summary>
        /// Copied onto each record in StoreTrans; it is null if the caller never sets it.
        /// </summary>
        public string StoreId { get; set; }

        /// <summary>
        /// Static, so every instance shares one ticket lock, and records from all instances are
        /// appended in the order their calls reached Enter.
        /// </summary>
        private static readonly QueuedLock QueuedLock = new QueuedLock();

        #region INCRDataUploader methods

        public void OpenTableCheck(string roomId, string tableId, Guid checkId, EmpInfo emp, string pos)
        {
            var c = new OpenTableCheckTrans
            {
                RoomId = roomId,
                TableId = tableId,
                CheckId = checkId,
                Emp = emp,
                Pos = pos
            };

            StoreTrans(c);
        }

        public void AddUpdateItems(Guid checkId, List<Item> items, EmpInfo emp, string pos)
        {
            var c = new AddUpdateItemsTrans
            {
                CheckId = checkId,
                Items = items,
                Emp = emp,
                Pos = pos
            };

            StoreTrans(c);
        }

        public void RemoveItems(Guid checkId, List<Guid> entryIds, string reason, EmpInfo emp, string pos)
        {
            var c = new RemoveItemsTrans
            {
                CheckId = checkId,
                EntryIds = entryIds,
                Reason = reason,
                Emp = emp,
                Pos = pos
            };

            StoreTrans(c);
        }

        public void ApplyPriceModification(Guid checkId, Guid priceModifierId, bool isDiscount, string label, List<Guid> entryIds, decimal amount, EmpInfo emp, string pos)
        {
            var c = new ApplyPriceModificationTrans
            {
                CheckId = checkId,
                PriceModId = priceModifierId,
                IsDiscount = isDiscount,
                Label = label,
                EntryIds = entryIds,
                Amount = amount,
                Emp = emp,
                Pos = pos
            };

            StoreTrans(c);
        }

        public void RemovePriceModification(Guid checkId, Guid priceModifierId, EmpInfo emp, string pos)
        {
            var c = new RemovePriceModificationTrans
            {
                CheckId = checkId,
                PriceModId = priceModifierId,
                Emp = emp,
                Pos = pos
            };

            StoreTrans(c);
        }

        public void TransferItems(Guid sourceCheckId, Item sourceItem, Dictionary<Guid, Item> transferredItems, EmpInfo emp, string pos)
        {
            var c = new TransferItemsTrans
            {
                SourceCheckId = sourceCheckId,
                SourceItem = sourceItem,
                TransferredItems = transferredItems.ToDictionary(i => i.Key.ToString(), i => i.Value),
                Emp = emp,
                Pos = pos
            };

            StoreTrans(c);
        }

        public void SplitCheck(Guid sourceCheckId, List<Guid> splitCheckIds, EmpInfo emp, string pos)
        {
            var c = new SplitCheckTrans
            {
                SourceCheckId = sourceCheckId,
                SplitCheckIds = splitCheckIds,
                Emp = emp,
                Pos = pos
            };

            StoreTrans(c);
        }

        public void DiscardCheck(Guid checkId, EmpInfo emp, string pos)
        {
            var c = new DiscardCheckTrans
            {
                CheckId = checkId,
                Emp = emp,
                Pos = pos
            };

            StoreTrans(c);
        }

        public void FinalizeCheck(Guid checkId, string docId, DocType docType, string customerTaxId, string customerName,
            DateTime date, CheckState checkState, bool willPrint, EmpInfo emp, string pos)
        {
            var c = new FinalizeCheckTrans
            {
                CheckId = checkId,
                DocId = docId,
                DocumentType = docType,
                CustomerTaxId = customerTaxId,
                CustomerName = customerName,
                Date = date.ToString("yyyy/dd/MM"),
                CheckState = checkState,
                WillPrint = willPrint,
                Emp = emp,
                Pos = pos
            };

            StoreTrans(c);
        }

        public void PrintCheck(Guid checkId, string docId, int printCount, CheckState checkState, EmpInfo emp, string pos)
        {
            var c = new PrintCheckTrans
            {
                CheckId = checkId,
                DocId = docId,
                PrintCount = printCount,
                CheckState = checkState,
                Emp = emp,
                Pos = pos
            };

            StoreTrans(c);
        }

        public void ApplyPayment(Guid checkId, string docId, TenderType tender, decimal amount,
            decimal returnAmount, decimal balance, decimal tip, EmpInfo emp, string pos)
        {
            var c = new ApplyPaymentTrans
            {
                CheckId = checkId,
                DocId = docId,
                Tender = tender,
                Amount = amount,
                ReturnAmount = returnAmount,
                Balance = balance,
                Tip = tip,
                Emp = emp,
                Pos = pos
            };

            StoreTrans(c);
        }

        public void Withdrawal(decimal amount, string reason, EmpInfo emp, string pos)
        {
            // No check id here; the record holds only the amount, the reason and who made the
            // withdrawal.
            var c = new WithdrawalTrans
            {
                Amount = amount,
                Reason = reason,
                Emp = emp,
                Pos = pos
            };

            StoreTrans(c);
        }

        public void OpenDrawer(DrawerOpeningReason reason, EmpInfo emp, string pos)
        {
            // The reason is stored as its enum number.
            var c = new OpenDrawerTrans
            {
                Reason = reason,
                Emp = emp,
                Pos = pos
            };

            StoreTrans(c);
        }

        public void CloseTable(string roomId, string tableId, EmpInfo emp, string pos)
        {
            var c = new CloseTableTrans
            {
                RoomId = roomId,
                TableId = tableId,
                Emp = emp,
                Pos = pos
            };

            StoreTrans(c);
        }

        public void Refund(string docId, TenderType tender, decimal amount, string customerTaxId, string customerName,
            EmpInfo emp, string pos)
        {
            var c = new RefundTrans
            {
                DocId = docId,
                Tender = tender,
                Amount = amount,
                CustomerTaxId = customerTaxId,
                CustomerName = customerName,
                Emp = emp,
                Pos = pos
            };

            StoreTrans(c);
        }

        public void ClockIn(string shiftNumber, EmpInfo empInfo, DateTime startDate, DateTime endDate, string pos)
        {
            var c = new ClockInTrans
            {
                ShiftNumber = shiftNumber,
                StartDate = startDate,
                EndDate = endDate,
                Emp = empInfo,
                Pos = pos
            };

            StoreTrans(c);
        }

        public void ClockIn(string shiftNumber, EmpInfo empInfo, DateTime startDate, string pos)
        {
            // Without an end date, the record carries DateTime.MinValue as its EndDate.
            ClockIn(shiftNumber, empInfo, startDate, DateTime.MinValue, pos);
        }

        public void ClockOut(string shiftNumber, EmpInfo empInfo, DateTime startDate, DateTime endDate, string pos)
        {
            // Has the same fields as ClockInTrans, because ClockOutTrans derives from it; only the
            // type differs.
            var c = new ClockOutTrans
            {
                ShiftNumber = shiftNumber,
                StartDate = startDate,
                EndDate = endDate,
                Emp = empInfo,
                Pos = pos
            };

            StoreTrans(c);
        }

        public void StartOfDay(string dob)
        {
            // Day records derive from Trans directly, so they carry no employee or pos.
            var c = new StartOfDayTrans { Dob = dob };
            StoreTrans(c);
        }

        public void EndOfDay()
        {
            // Holds only the type, the two timestamps and the store id.
            var c = new EndOfDayTrans();
            StoreTrans(c);
        }

        public void UserTransaction(int priorityLevel, string description, EmpInfo emp, string pos)
        {
            var c = new UserTrans
            {
                PriorityLevel = priorityLevel,
                Body = description,
                Emp = emp,
                Pos = pos
            };

            StoreTrans(c);
        }

        public NetworkResult GetLastServerOpStatus()
        {
            // A static value shared with the export timer; it is null before any request has been
            // made.
            return Connectivity.ExportAgent.Result;
        }

        public NetworkResult PostTestRequest()
        {
            // Makes a synchronous HTTP call on the caller's thread.
            return Connectivity.ExportAgent.PostTestRequest();
        }

        public Version GetLibraryVersion()
        {
            // Returns the version of the process's entry executable, which can differ from this
            // assembly's version.
            var a = Assembly.GetEntryAssembly();
            var assemblyName = a.GetName();
            return assemblyName.Version;
        }

        #endregion

        public override object InitializeLifetimeService()
        {
            // A null lease keeps this remoted object alive for as long as its application domain
            // lives.
            return null;
        }

        #region Private methods

        void StoreTrans(Trans trans)
        {
            // Set before serialization, so the store id appears in the JSON line.
            trans.StoreId = StoreId;

            try
            {
                // Time and UtcTime were fixed when the record was built, before this wait. Under
                // contention, a line's time can therefore be earlier than the time on the line
                // above it.
                QueuedLock.Enter();
                var jsonString = JsonSerializer.SerializeToJson(trans);
                // FileLock inside AppendToTranslog also keeps the export timer's read from
                // interleaving with this write.
                TransLogManager.AppendToTranslog(jsonString);
            }
            finally
            {
                // Runs even when serialization or the file write throws, so the next ticket is not
                // left blocked.
                QueuedLock.Exit();
            }
        }

        #endregion
    }
}

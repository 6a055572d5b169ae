/*
 * Forwards point-of-sale events to the uploader in the currently loaded agent library. Each call
 * logs its arguments at debug level, takes BDPAgentLoader.LibUpgradeSyncLock, calls the same
 * method on BDPAgentLoader.InnerUploader and releases the lock in finally. Any exception is logged
 * and swallowed. Void calls then simply don't take effect, and value-returning calls give a
 * fallback. Holding the lock across the call keeps a library swap from unloading the domain
 * mid-call, and makes calls wait in arrival order while a swap runs.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using PriraRex.BDPInterface;
using PriraRex.RENVERELInterface;
using PriraRex.Logger;
using log4net;

namespace PriraRex
{
    /// <summary>
    /// The same forwarding pattern in every method. While no uploader exists yet (no library, or no
    /// store id set), InnerUploader is null. The resulting NullReferenceException is logged and the
    /// event is dropped.
    /// </summary>
    class FENVIVIADataUploader : INCRDataUploader
    {
        private static readonly ILog Log = Logger.Logger.Log;

        /// <summary>
        /// Starts a check on a table; the debug line is written before the lock is taken, so it
        /// appears even while a swap holds the lock.
        /// </summary>
        public void OpenTableCheck(string roomId, string tableId, Guid checkId, EmpInfo emp, string pos)
        {
            try
            {
                Log.DebugFormat("OpenTableCheck (RoomId: {0}, TableId: {1}, CheckId: {2}, Emp: {3}, Pos: {4})", roomId, tableId, checkId, emp, pos);
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                BDPAgentLoader.InnerUploader.OpenTableCheck(roomId, tableId, checkId, emp, pos);
            }
            catch (Exception ex)
            {
                Log.Error("OpenTableCheck failed:", ex);
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// MakeListLog renders each item's ToString, so the log shows names, prices and quantities
        /// of every item sent.
        /// </summary>
        public void AddUpdateItems(Guid checkId, List<Item> items, EmpInfo emp, string pos)
        {
            try
            {
                Log.DebugFormat("AddUpdateItems (CheckId: {0}, Items: {1}, Emp: {2}, Pos: {3})", checkId, MakeListLog(items), emp, pos);
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                BDPAgentLoader.InnerUploader.AddUpdateItems(checkId, items, emp, pos);
            }
            catch (Exception ex)
            {
                Log.Error("AddUpdateItems failed:", ex);
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// The entry ids identify lines by Item.EntryId; the list goes to the agent unchanged.
        /// </summary>
        public void RemoveItems(Guid checkId, List<Guid> entryIds, string reason, EmpInfo emp, string pos)
        {
            try
            {
                Log.DebugFormat("RemoveItems (CheckId: {0}, EntryIds: {1}, Reason: {2}, Emp: {3}, Pos: {4})", checkId, MakeListLog(entryIds), reason, emp, pos);
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                BDPAgentLoader.InnerUploader.RemoveItems(checkId, entryIds, reason, emp, pos);
            }
            catch (Exception ex)
            {
                Log.Error("RemoveItems failed:", ex);
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// One method covers both discounts and other price changes, chosen by isDiscount; entryIds
        /// names the affected lines and is logged through MakeListLog.
        /// </summary>
        public void ApplyPriceModification(Guid checkId, Guid priceModifierId, bool isDiscount, string label, List<Guid> entryIds, decimal amount, EmpInfo emp, string pos)
        {
            try
            {
                Log.DebugFormat("ApplyPriceModification (CheckId: {0}, PriceMod: {1}, Discount: {2} Label: {3} EntryIds: {4} Amount: {5}, Emp: {6}, Pos: {7})", checkId, priceModifierId, isDiscount, label, MakeListLog(entryIds), amount, emp, pos);
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                BDPAgentLoader.InnerUploader.ApplyPriceModification(checkId, priceModifierId, isDiscount, label, entryIds, amount, emp, pos);
            }
            catch (Exception ex)
            {
                Log.Error("ApplyPriceModification failed:", ex);
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// Identifies the modifier only by check and modifier id; no amount is needed to remove it.
        /// </summary>
        public void RemovePriceModification(Guid checkId, Guid priceModifierId, EmpInfo emp, string pos)
        {
            try
            {
                Log.DebugFormat("RemovePriceModification (CheckId: {0}, PriceMod: {1}, Emp: {2}, pos: {3})", checkId, priceModifierId, emp, pos);
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                BDPAgentLoader.InnerUploader.RemovePriceModification(checkId, priceModifierId, emp, pos);
            }
            catch (Exception ex)
            {
                Log.Error("RemovePriceModification failed:", ex);
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// transferredItems is logged through MakeDictLog as key -&gt; item pairs. The dictionary
        /// itself is passed on unchanged.
        /// </summary>
        public void TransferItems(Guid sourceCheckId, Item sourceItem, Dictionary<Guid, Item> transferredItems, EmpInfo emp, string pos)
        {
            try
            {
                Log.DebugFormat("TransferItems (SrcCheckId: {0}, SrcItem: {1}, XFerItems: {2}, Emp: {3}, Pos: {4})", sourceCheckId, sourceItem, MakeDictLog(transferredItems), emp, pos);
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                BDPAgentLoader.InnerUploader.TransferItems(sourceCheckId, sourceItem, transferredItems, emp, pos);
            }
            catch (Exception ex)
            {
                Log.Error("TransferItems failed:", ex);
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// The new check ids are logged as one braced, comma-separated list.
        /// </summary>
        public void SplitCheck(Guid sourceCheckId, List<Guid> splitCheckIds, EmpInfo emp, string pos)
        {
            try
            {
                Log.DebugFormat("SplitCheck (SrcCheckId: {0}, SplitCheckIds: {1}, Emp: {2}, Pos: {3})", sourceCheckId, MakeListLog(splitCheckIds), emp, pos);
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                BDPAgentLoader.InnerUploader.SplitCheck(sourceCheckId, splitCheckIds, emp, pos);
            }
            catch (Exception ex)
            {
                Log.Error("SplitCheck failed:", ex);
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// Only ids and the employee are sent; the check's contents are not.
        /// </summary>
        public void DiscardCheck(Guid checkId, EmpInfo emp, string pos)
        {
            try
            {
                Log.DebugFormat("DiscardCheck (CheckId: {0}, Emp: {1}, Pos: {2})", checkId, emp, pos);
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                BDPAgentLoader.InnerUploader.DiscardCheck(checkId, emp, pos);
            }
            catch (Exception ex)
            {
                Log.Error("DiscardCheck failed:", ex);
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// The only call that sends document type and customer details along with the full
        /// CheckState snapshot. The snapshot's ToString puts totals and counts into the debug line.
        /// </summary>
        public void FinalizeCheck(Guid checkId, String docId, DocType docType, String customerTaxId, String customerName, DateTime date, CheckState checkState, bool willPrint, EmpInfo emp, string pos)
        {
            try
            {
                Log.DebugFormat("FinalizeCheck (CheckId: {0}, DocId: {1}, DocType: {2}, CustTaxId: {3}, CustName: {4}, Date: {5},  CheckState: {6}, WillPrint: {7}, Emp: {8}, Pos: {9})", checkId, docId, docType, customerTaxId, customerName, date, checkState, willPrint, emp, pos);
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                BDPAgentLoader.InnerUploader.FinalizeCheck(checkId, docId, docType, customerTaxId, customerName, date, checkState, willPrint, emp, pos);
            }
            catch (Exception ex)
            {
                Log.Error("FinalizeCheck failed:", ex);
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// printCount is forwarded as given.
        /// </summary>
        public void PrintCheck(Guid checkId, String docId, int printCount, CheckState checkState, EmpInfo emp, string pos)
        {
            try
            {
                Log.DebugFormat("PrintCheck (CheckId: {0}, DocId: {1}, PrintCount: {2}, CheckState: {3}, Emp: {4}, Pos: {5})", checkId, docId, printCount, checkState, emp, pos);
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                BDPAgentLoader.InnerUploader.PrintCheck(checkId, docId, printCount, checkState, emp, pos);
            }
            catch (Exception ex)
            {
                Log.Error("PrintCheck failed:", ex);
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// Amount, change returned, remaining balance and tip are separate decimals, all forwarded
        /// as given.
        /// </summary>
        public void ApplyPayment(Guid checkId, String docId, TenderType tender, decimal amount, decimal returnAmount, decimal balance, decimal tip, EmpInfo emp, string pos)
        {
            try
            {
                Log.DebugFormat("ApplyPayment (CheckId: {0}, DocId: {1}, Tender: {2}, Amount: {3}, RetAmount: {4}, Balance: {5}, Tip: {6}, Emp: {7}, Pos: {8})", checkId, docId, tender, amount, returnAmount, balance, tip, emp, pos);
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                BDPAgentLoader.InnerUploader.ApplyPayment(checkId, docId, tender, amount, returnAmount, balance, tip, emp, pos);
            }
            catch (Exception ex)
            {
                Log.Error("ApplyPayment failed:", ex);
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// A cash withdrawal not tied to any check.
        /// </summary>
        public void Withdrawal(decimal amount, string reason, EmpInfo emp, string pos)
        {
            try
            {
                Log.DebugFormat("AppWithdrawal (Amount: {0}, Reason: {1}, Emp: {2}, Pos: {3})", amount, reason, emp, pos);
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                BDPAgentLoader.InnerUploader.Withdrawal(amount, reason, emp, pos);
            }
            catch (Exception ex)
            {
                Log.Error("Withdrawal failed:", ex);
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// DrawerOpeningReason is forwarded without any check here.
        /// </summary>
        public void OpenDrawer(DrawerOpeningReason reason, EmpInfo emp, string pos)
        {
            try
            {
                Log.DebugFormat("OpenDrawer (Reason: {0}, Emp: {1}, Pos: {2})", reason, emp, pos);
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                BDPAgentLoader.InnerUploader.OpenDrawer(reason, emp, pos);
            }
            catch (Exception ex)
            {
                Log.Error("OpenDrawer failed:", ex);
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// Identified by room and table rather than by check id.
        /// </summary>
        public void CloseTable(String roomId, String tableId, EmpInfo emp, string pos)
        {
            try
            {
                Log.DebugFormat("CloseTable (RoomId: {0}, TableId: {1}, Emp: {2}, Pos: {3})", roomId, tableId, emp, pos);
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                BDPAgentLoader.InnerUploader.CloseTable(roomId, tableId, emp, pos);
            }
            catch (Exception ex)
            {
                Log.Error("CloseTable failed:", ex);
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// Identified by document id rather than check id.
        /// </summary>
        public void Refund(string docId, TenderType tender, decimal amount, string customerTaxId, string customerName, EmpInfo emp, string pos)
        {
            try
            {
                Log.DebugFormat("Refund (DocId: {0}, Tender: {1}, Amount: {2}, CustTaxId: {3}, CustName: {4}, Emp: {5}, Pos: {6})", docId, tender, amount, customerTaxId, customerName, emp, pos);
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                BDPAgentLoader.InnerUploader.Refund(docId, tender, amount, customerTaxId, customerName, emp, pos);
            }
            catch (Exception ex)
            {
                Log.Error("Refund failed:", ex);
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// dob is a plain string passed through without parsing.
        /// </summary>
        public void StartOfDay(string dob)
        {
            try
            {
                Log.DebugFormat("StartOfDay (Dob: {0})", dob);
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                BDPAgentLoader.InnerUploader.StartOfDay(dob);
            }
            catch (Exception ex)
            {
                Log.Error("StartOfDay failed:", ex);
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// The only call without an employee or position argument; it logs a fixed message.
        /// </summary>
        public void EndOfDay()
        {
            try
            {
                Log.Debug("EndOfDay");
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                BDPAgentLoader.InnerUploader.EndOfDay();
            }
            catch (Exception ex)
            {
                Log.Error("EndOfDay failed:", ex);
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// priorityLevel is forwarded as given.
        /// </summary>
        public void UserTransaction(int priorityLevel, string description, EmpInfo emp, string pos)
        {
            try
            {
                Log.DebugFormat("UserTransaction (Level: {0}, Desc: {1}, Emp: {2}, Pos: {3})", priorityLevel, description, emp, pos);
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                BDPAgentLoader.InnerUploader.UserTransaction(priorityLevel, description, emp, pos);
            }
            catch (Exception ex)
            {
                Log.Error("UserTransaction failed:", ex);
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// On any failure, including no uploader loaded, this returns a fresh NetworkResult with
        /// Code 0 and a null Message instead of throwing.
        /// </summary>
        public NetworkResult GetLastServerOpStatus()
        {
            try
            {
                Log.Debug("GetLastServerOpStatus");
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                return BDPAgentLoader.InnerUploader.GetLastServerOpStatus();
            }
            catch (Exception ex)
            {
                Log.Error("GetLastServerOpStatus failed:", ex);
                return new NetworkResult();
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// Falls back the same way as GetLastServerOpStatus: Code 0, null Message.
        /// </summary>
        public NetworkResult PostTestRequest()
        {
            try
            {
                Log.Debug("PostTestRequest");
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                return BDPAgentLoader.InnerUploader.PostTestRequest();
            }
            catch (Exception ex)
            {
                Log.Error("PostTestRequest failed:", ex);
                return new NetworkResult();
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// Returns the version of the underlying BDPAgent library.
        /// </summary>
        public Version GetLibraryVersion()
        {
            // Returns null instead of throwing when the call fails or no uploader is loaded.
            try
            {
                Log.Debug("GetLibraryVersion");
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                return BDPAgentLoader.InnerUploader.GetLibraryVersion();
            }
            catch (Exception ex)
            {
                Log.Error("GetLibraryVersion failed:", ex);
                return null;
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// Gives "" for a null list; otherwise each element's ToString joined by commas inside
        /// braces, e.g. "{ a,b }", or "{  }" for an empty list.
        /// </summary>
        private string MakeListLog<T>(IEnumerable<T> items)
        {
            if (items == null)
                return string.Empty;

            return string.Format("{{ {0} }}", string.Join(",", (from itm in items select itm.ToString()).ToArray()));
        }

        /// <summary>
        /// Same shape as MakeListLog, with each pair written as "key -&gt; value", e.g. "{ 1 -&gt;
        /// x,2 -&gt; y }".
        /// </summary>
        private string MakeDictLog<TK, TV>(Dictionary<TK, TV> items)
        {
            if (items == null)
                return string.Empty;

            return string.Format("{{ {0} }}", string.Join(",", (from itm in items select string.Format("{0} -> {1}", itm.Key, itm.Value)).ToArray()));
        }

        #region ClockIn and ClockOut

        /// <summary>
        /// The log line reads fields one by one with null checks, so a null empInfo logs empty
        /// values instead of failing. EmpId is boxed to object so the conditional can yield null.
        /// </summary>
        public void ClockIn(string shiftNumber, EmpInfo empInfo, DateTime startDate, DateTime endDate, string pos)
        {

            try
            {
                Log.DebugFormat("ClockIn (shiftNumber: {0}, employeeId: {1}, employeeName: {2}, job id: {3}, startDate: {4}, endDate: {5})", shiftNumber, empInfo != null ? (object)empInfo.EmpId : null, empInfo != null ? empInfo.EmpName : null, empInfo != null ? empInfo.EmpJobCode : null, startDate, endDate);
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                BDPAgentLoader.InnerUploader.ClockIn(shiftNumber, empInfo, startDate, endDate, pos);
            }
            catch (Exception ex)
            {
                Log.Error("ClockIn failed:", ex);
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// Logs and forwards exactly like ClockIn, including the null-tolerant employee fields.
        /// </summary>
        public void ClockOut(string shiftNumber, EmpInfo empInfo, DateTime startDate, DateTime endDate, string pos)
        {
            try
            {
                Log.DebugFormat("ClockOut (shiftNumber: {0}, employeeId: {1}, employeeName: {2}, job id: {3}, startDate: {4}, endDate: {5})", shiftNumber, empInfo != null ? (object)empInfo.EmpId : null, empInfo != null ? empInfo.EmpName : null, empInfo != null ? empInfo.EmpJobCode : null, startDate, endDate);
                BDPAgentLoader.LibUpgradeSyncLock.Enter();

                BDPAgentLoader.InnerUploader.ClockOut(shiftNumber, empInfo, startDate, endDate, pos);
            }
            catch (Exception ex)
            {
                Log.Error("ClockOut failed:", ex);
            }
            finally
            {
                BDPAgentLoader.LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// The overload without an end date passes DateTime.MinValue as the end date.
        /// </summary>
        public void ClockIn(string shiftNumber, EmpInfo empInfo, DateTime startDate, string pos)
        {
            ClockIn(shiftNumber, empInfo, startDate, DateTime.MinValue, pos);
        }
        #endregion
        
    }
}

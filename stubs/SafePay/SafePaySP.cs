// Stand-in for the SafePay cash recycler's POS API (com.gunnebo.safepay.pos), which no registry
// serves; the machine can't be had here. Only the members the point of sale's HAL calls, written
// from that caller: calls answer a result code (0 = OK), texts come back in the StringBuilders
// given, counts are "value:count" pairs joined by commas. The machine is a plain one: it holds
// notes per value, counts what is put in (Insert) during a deposit, and pays out of what it holds,
// largest first. It talks to no network.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;

namespace com.gunnebo.safepay.pos
{
    public static class ResultCodes
    {
        public const int STATUS_OK = 0;
        public const int STATUS_NOT_OPEN = 1;
        public const int STATUS_NO_DEPOSIT = 2;
        public const int STATUS_NOT_ENOUGH_CASH = 3;
        public const int STATUS_NOT_CONNECTED = 4;
    }

    public interface SafePayListener
    {
        void handleDepositAmount(int amount);
        void handleDeviceStatus(int status);
        void handleDispenseAmount(int amount);
        void handleInventoryList(string list);
        void handleUrgentMessage(string msg);
    }

    public class SafePaySP
    {
        readonly SortedDictionary<int, int> held = new SortedDictionary<int, int>();
        readonly SortedDictionary<int, int> deposit = new SortedDictionary<int, int>();
        SafePayListener listener;
        bool started, open, depositing;
        string protocol = "";

        /// <summary>What the machine holds at start, per value in the smallest unit.</summary>
        public SafePaySP(IDictionary<int, int> holding = null)
        {
            if (holding != null) foreach (var h in holding) held[h.Key] = h.Value;
        }

        /// <summary>Every payment made, as the value:count pairs paid.</summary>
        public List<string> Dispensed { get; } = new List<string>();
        public string Operator { get; private set; } = "";

        public int LoggingStart(int level, string file) => ResultCodes.STATUS_OK;
        public int LoggingStop() => ResultCodes.STATUS_OK;
        public int ProtocolSelect(string settings) { protocol = settings; return ResultCodes.STATUS_OK; }
        public int ProtocolStart() { started = true; return ResultCodes.STATUS_OK; }
        public int ProtocolStop() { started = false; open = false; return ResultCodes.STATUS_OK; }

        /// <summary>
        /// The mask is ignored. This stub calls the listener only with deposit and dispense
        /// amounts. It never calls the device status, inventory list or urgent message handlers
        /// that the interface also offers.
        /// </summary>
        public int RegisterEventHandler(SafePayListener handler, int mask)
        {
            if (!started) return ResultCodes.STATUS_NOT_CONNECTED;
            listener = handler;
            return ResultCodes.STATUS_OK;
        }

        public int Open(string user, string timestamp)
        {
            if (!started) return ResultCodes.STATUS_NOT_CONNECTED;
            open = true; Operator = user;
            return ResultCodes.STATUS_OK;
        }

        public int Close() { open = false; depositing = false; return ResultCodes.STATUS_OK; }

        public int BeginDeposit(string currency)
        {
            if (!open) return ResultCodes.STATUS_NOT_OPEN;
            deposit.Clear(); depositing = true;
            return ResultCodes.STATUS_OK;
        }

        /// <summary>The customer puts a note or coin of this value in.</summary>
        public void Insert(int value)
        {
            if (!depositing) throw new InvalidOperationException("No deposit started");
            deposit[value] = (deposit.TryGetValue(value, out var n) ? n : 0) + 1;
            listener?.handleDepositAmount(DepositAmount);
        }

        int DepositAmount => deposit.Sum(d => d.Key * d.Value);
        static string Pairs(IEnumerable<KeyValuePair<int, int>> p) => string.Join(",", p.Where(x => x.Value > 0).Select(x => x.Key + ":" + x.Value));

        public int Deposit(ref int amount, StringBuilder counts, StringBuilder info)
        {
            if (!depositing) return ResultCodes.STATUS_NO_DEPOSIT;
            amount = DepositAmount;
            counts.Clear().Append(Pairs(deposit));
            info.Clear();
            return ResultCodes.STATUS_OK;
        }

        public int GetDeposit(ref int amount, int transactionCode, StringBuilder counts, StringBuilder info)
        {
            int r = Deposit(ref amount, counts, info);
            if (r != ResultCodes.STATUS_OK) return r;
            foreach (var d in deposit) held[d.Key] = (held.TryGetValue(d.Key, out var n) ? n : 0) + d.Value;
            deposit.Clear();
            return ResultCodes.STATUS_OK;
        }

        /// <summary>Ends the deposit; what was not taken with GetDeposit goes back to the customer.</summary>
        public int EndDeposit()
        {
            if (!depositing) return ResultCodes.STATUS_NO_DEPOSIT;
            deposit.Clear(); depositing = false;
            return ResultCodes.STATUS_OK;
        }

        List<KeyValuePair<int, int>> Plan(int amount, StringBuilder counts)
        {
            var plan = new List<KeyValuePair<int, int>>();
            if (counts != null && counts.Length > 0)
            {
                foreach (var p in counts.ToString().Split(new[] { ',', ';' }, StringSplitOptions.RemoveEmptyEntries))
                {
                    var kv = p.Split(':');
                    int v = int.Parse(kv[0]), c = int.Parse(kv[1]);
                    if (!held.TryGetValue(v, out var n) || n < c) return null;
                    plan.Add(new KeyValuePair<int, int>(v, c));
                }
                return plan;
            }
            int left = amount;
            foreach (var v in held.Keys.Reverse())
            {
                int c = Math.Min(left / v, held[v]);
                if (c > 0) { plan.Add(new KeyValuePair<int, int>(v, c)); left -= c * v; }
            }
            return left == 0 ? plan : null;
        }

        public int SimulateDispense(int amount, StringBuilder counts, StringBuilder currency)
        {
            if (!open) return ResultCodes.STATUS_NOT_OPEN;
            return Plan(amount, counts) == null ? ResultCodes.STATUS_NOT_ENOUGH_CASH : ResultCodes.STATUS_OK;
        }

        public int Dispense(int amount, int transactionCode, StringBuilder counts, StringBuilder currency)
        {
            if (!open) return ResultCodes.STATUS_NOT_OPEN;
            var plan = Plan(amount, counts);
            if (plan == null) return ResultCodes.STATUS_NOT_ENOUGH_CASH;
            foreach (var p in plan) held[p.Key] -= p.Value;
            Dispensed.Add(Pairs(plan));
            listener?.handleDispenseAmount(plan.Sum(p => p.Key * p.Value));
            return ResultCodes.STATUS_OK;
        }

        public int GetCashCount(StringBuilder currency, StringBuilder counts)
        {
            counts.Clear().Append(Pairs(held));
            return ResultCodes.STATUS_OK;
        }

        /// <summary>One line per store: "S:EUR:value,count:..." for the recycler.</summary>
        public int GetInventoryList(StringBuilder list)
        {
            list.Clear().Append("S:EUR");
            foreach (var h in held.Where(x => x.Value > 0)) list.Append(':').Append(h.Key).Append(',').Append(h.Value);
            list.Append("\r\n");
            return ResultCodes.STATUS_OK;
        }

        public int GetCurrencyUnitInfo(StringBuilder capabilities, StringBuilder payable, StringBuilder acceptable)
        {
            string values = string.Join(",", held.Keys);
            capabilities.Clear().Append("EUR");
            payable.Clear().Append(values);
            acceptable.Clear().Append(values);
            return ResultCodes.STATUS_OK;
        }

        /// <summary>Bit 0 open, 2 deposit active, 6 and 7 both cassettes latched.</summary>
        public int Status(ref int status)
        {
            // Bits 6 and 7 are set in every answer of this stub, whatever the cassettes' state,
            // where the real machine reports its own.
            status = (open ? 1 : 0) | (depositing ? 4 : 0) | (1 << 6) | (1 << 7);
            return ResultCodes.STATUS_OK;
        }

        public int Message(StringBuilder message) { message.Clear(); return ResultCodes.STATUS_OK; }
        /// <summary>
        /// Nothing moves in this stub. These three calls only check that a session is open and then
        /// answer OK, where the real machine would act on its cassette, cover or notes.
        /// </summary>
        public int ReleaseCassette(int cassette) => open ? ResultCodes.STATUS_OK : ResultCodes.STATUS_NOT_OPEN;
        public int OpenCover(int cassette) => open ? ResultCodes.STATUS_OK : ResultCodes.STATUS_NOT_OPEN;
        public int NoteTransfer(int mode) => open ? ResultCodes.STATUS_OK : ResultCodes.STATUS_NOT_OPEN;
    }
}

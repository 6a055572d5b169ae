// Stand-in for the CashKeeper V2 cash machine library (BrariZoV2), which no registry serves; the
// machine can't be had here and the library's link to it is not known, so this one talks to no
// network. Only the members the point of sale's HAL calls, written from that caller. The machine
// is a plain one: it holds coins and notes per value (recycler) and a cash box, counts what the
// customer puts in (Insert) while totalizing, and pays out of the recycler, largest first. States:
// 0 closed, 1 idle, 2 enabled, 3 paying, 6 error; the Disabled event ends every operation.
using System;
using System.Collections.Generic;
using System.Linq;

namespace BrariZoV2
{
    public enum Idiomas { Esp = 0, Eng = 1 }
    public enum ConnTypes { HostMachine = 0, Direct = 1 }
    public enum LC_CashBox { LCCB_All = 0, LCCB_Coins = 1, LCCB_Notes = 2 }

    public delegate void DisabledEventHandler(int ErrorCode, string ErrorDescription, int CurrentValue, int TargetValue, byte State, byte Operation);
    public delegate void StateChangeEventHandler(byte CurrentState, byte OldState);
    public delegate void WarningEventHandler(int Code, string Description);

    public class ElneNor
    {
        const byte Closed = 0, Idle = 1, Enabled = 2, Paying = 3;
        const byte OpPay = 1, OpTotalize = 2, OpEmpty = 3;
        readonly SortedDictionary<int, int> level = new SortedDictionary<int, int>();
        readonly SortedDictionary<int, int> cashBox = new SortedDictionary<int, int>();
        readonly HashSet<int> notes = new HashSet<int>();
        int inserted, target;
        byte state = Closed;

        /// <summary>The coins and notes the machine takes (values in cents) and what its recycler holds.</summary>
        public ElneNor(int[] coins = null, int[] bills = null, IDictionary<int, int> holding = null)
        {
            foreach (var c in coins ?? new[] { 1, 2, 5, 10, 20, 50, 100, 200 }) level[c] = 0;
            foreach (var b in bills ?? new[] { 500, 1000, 2000, 5000 }) { level[b] = 0; notes.Add(b); }
            if (holding != null) foreach (var h in holding) level[h.Key] = h.Value;
        }

        public event DisabledEventHandler Disabled;
        public event StateChangeEventHandler StateChange;
        public event WarningEventHandler Warning;

        public byte State => state;
        public int ErrorCode { get; private set; }
        public string ErrorDescription { get; private set; } = "";
        public Idiomas Language { get; private set; }
        /// <summary>Every payment made, value and count, in order.</summary>
        public List<KeyValuePair<int, int>> Dispensed { get; } = new List<KeyValuePair<int, int>>();

        void SetState(byte s) { var old = state; state = s; if (old != s) StateChange?.Invoke(s, old); }
        bool Fail(int code, string text) { ErrorCode = code; ErrorDescription = text; return false; }
        bool Ok() { ErrorCode = 0; ErrorDescription = ""; return true; }
        void End(byte op) { SetState(Idle); Disabled?.Invoke(ErrorCode, ErrorDescription, inserted, target, state, op); }

        public void SetLanguage(Idiomas language) { Language = language; }

        public bool Connect(string ip, int port1, int port2, ConnTypes type, int id) { SetState(Idle); return Ok(); }
        public bool GetDevices(ref string devices) { if (state == Closed) return Fail(1, "Not connected"); devices = "0"; return Ok(); }
        public bool StartUp(int mode, int device) { if (state == Closed) return Fail(1, "Not connected"); return Ok(); }
        public void Terminate() { SetState(Closed); }
        public bool Reset() { if (state == Closed) return Fail(1, "Not connected"); SetState(Idle); return Ok(); }
        public bool DiscardOperation(byte operation) => Ok();
        public bool CleanBulk(bool all) => Ok();

        public bool GetCountryCodes(ref string main, ref string countries) { main = "EUR"; countries = "EUR"; return Ok(); }

        public bool GetCCDenominations(string country, ref string coins, ref string bills)
        {
            coins = string.Join(",", level.Keys.Where(v => !notes.Contains(v)));
            bills = string.Join(",", level.Keys.Where(v => notes.Contains(v)));
            return Ok();
        }

        public bool GetCurrentLevel(string values, ref string counts)
        {
            counts = string.Join(",", values.Split(new[] { ',' }, StringSplitOptions.RemoveEmptyEntries)
                                            .Select(v => level.TryGetValue(int.Parse(v), out var n) ? n : 0));
            return Ok();
        }

        public bool GetCashBoxLevel(ref string device, ref string values, ref string counts)
        {
            device = "0";
            values = string.Join(",", cashBox.Keys);
            counts = string.Join(",", cashBox.Values);
            return Ok();
        }

        public bool SetMaxLevel(string value, string max) => Ok();
        public bool SetInhibitState(string country, string value, string inhibit) => Ok();
        public bool ForceCoinLevel(int value, int count, bool save) { level[value] = count; return Ok(); }

        /// <summary>Starts taking cash up to the target (finish False), or stops and keeps it (finish True).</summary>
        public bool Totalize(int amount, bool finish)
        {
            if (state == Closed) return Fail(1, "Not connected");
            if (!finish) { inserted = 0; target = amount; SetState(Enabled); return Ok(); }
            if (state != Enabled) return Fail(2, "Not totalizing");
            Ok(); End(OpTotalize);
            return true;
        }

        /// <summary>The customer puts in a coin or note of this value.</summary>
        public void Insert(int value)
        {
            if (state != Enabled) throw new InvalidOperationException("Not accepting cash");
            if (!level.ContainsKey(value)) { Warning?.Invoke(10, "Value not accepted"); return; }
            level[value]++;
            inserted += value;
            SetState(Enabled);
        }

        public bool ValueIN(ref int value, byte operation) { value = inserted; return Ok(); }

        public bool Pay(int amount, bool simulate)
        {
            if (state == Closed) return Fail(1, "Not connected");
            var plan = new List<KeyValuePair<int, int>>();
            int left = amount;
            foreach (var v in level.Keys.Reverse())
            {
                int c = Math.Min(left / v, level[v]);
                if (c > 0) { plan.Add(new KeyValuePair<int, int>(v, c)); left -= c * v; }
            }
            if (left != 0) return Fail(3, "Not enough change");
            return PayPlan(plan, simulate);
        }

        public bool PaySpecific(string values, string counts, bool simulate)
        {
            if (state == Closed) return Fail(1, "Not connected");
            var v = values.Split(new[] { ',' }, StringSplitOptions.RemoveEmptyEntries).Select(int.Parse).ToArray();
            var c = counts.Split(new[] { ',' }, StringSplitOptions.RemoveEmptyEntries).Select(int.Parse).ToArray();
            var plan = v.Zip(c, (a, b) => new KeyValuePair<int, int>(a, b)).ToList();
            if (plan.Any(p => !level.TryGetValue(p.Key, out var n) || n < p.Value)) return Fail(3, "Not enough cash");
            return PayPlan(plan, simulate);
        }

        bool PayPlan(List<KeyValuePair<int, int>> plan, bool simulate)
        {
            Ok();
            if (simulate) return true;
            SetState(Paying);
            foreach (var p in plan.Where(p => p.Value > 0)) { level[p.Key] -= p.Value; Dispensed.Add(p); }
            End(OpPay);
            return true;
        }

        void ToCashBox(Func<int, bool> which)
        {
            foreach (var v in level.Keys.Where(which).ToList())
            {
                cashBox[v] = (cashBox.TryGetValue(v, out var n) ? n : 0) + level[v];
                level[v] = 0;
            }
        }

        public bool EmptyDevice(LC_CashBox what) { ToCashBox(v => true); Ok(); End(OpEmpty); return true; }

        public bool EmptyDeviceSpecific(string values, string counts)
        {
            var v = values.Split(new[] { ',' }, StringSplitOptions.RemoveEmptyEntries).Select(int.Parse).ToArray();
            var c = counts.Split(new[] { ',' }, StringSplitOptions.RemoveEmptyEntries).Select(int.Parse).ToArray();
            for (int i = 0; i < v.Length && i < c.Length; i++)
            {
                int n = Math.Min(c[i], level.TryGetValue(v[i], out var h) ? h : 0);
                level[v[i]] = h - n;
                cashBox[v[i]] = (cashBox.TryGetValue(v[i], out var b) ? b : 0) + n;
            }
            Ok(); End(OpEmpty);
            return true;
        }

        /// <summary>The cash box (coins, notes or both) is taken out and emptied.</summary>
        public bool EmptyCashBox(LC_CashBox what)
        {
            foreach (var v in cashBox.Keys.ToList())
                if (what == LC_CashBox.LCCB_All || (what == LC_CashBox.LCCB_Notes) == notes.Contains(v)) cashBox[v] = 0;
            return Ok();
        }
    }
}

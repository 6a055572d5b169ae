// Stand-in for the OPOS CashChanger control (OposCashChanger_1_10_Lib.OPOSCashChanger), a COM
// control whose cash machine (a CashGuard) can't be had here; the type library part (OposCashChanger110Lib) holds
// only its event interface. Only the members the point of sale's HAL calls, written from that
// caller; calls answer OPOS result codes (0 = success). The machine is a plain one: it holds
// coins and notes per value, counts what is put in (Insert) during a deposit, raising DataEvent
// with the running amount, and pays change out of what it holds, largest first.
using System;
using System.Collections.Generic;
using System.Linq;

namespace OposCashChanger_1_10_Lib
{
    public delegate void _IOPOSCashChangerEvents_DataEventEventHandler(int Status);
    public delegate void _IOPOSCashChangerEvents_DirectIOEventEventHandler(int EventNumber, ref int pData, ref string pString);
    public delegate void _IOPOSCashChangerEvents_StatusUpdateEventEventHandler(int Data);

    public class OPOSCashChanger
    {
        public const int OPOS_SUCCESS = 0, OPOS_E_CLOSED = 101, OPOS_E_NOTCLAIMED = 103, OPOS_E_DISABLED = 105, OPOS_E_ILLEGAL = 106, OPOS_E_EXTENDED = 114;
        public const int OPOS_S_CLOSED = 1, OPOS_S_IDLE = 2;

        readonly SortedDictionary<int, int> held = new SortedDictionary<int, int>();
        readonly SortedDictionary<int, int> deposit = new SortedDictionary<int, int>();
        bool depositing, fixedDeposit, enabled;

        public OPOSCashChanger(IDictionary<int, int> holding = null)
        {
            if (holding != null) foreach (var h in holding) held[h.Key] = h.Value;
        }

        public event _IOPOSCashChangerEvents_DataEventEventHandler DataEvent;
        public event _IOPOSCashChangerEvents_DirectIOEventEventHandler DirectIOEvent;
        public event _IOPOSCashChangerEvents_StatusUpdateEventEventHandler StatusUpdateEvent;

        public int State { get; private set; } = OPOS_S_CLOSED;
        public bool Claimed { get; private set; }
        public bool DataEventEnabled { get; set; }
        public int ResultCode { get; private set; }
        public int DeviceStatus { get; set; }
        public int FullStatus { get; set; }
        public int DepositStatus { get; private set; }
        public int DepositAmount => deposit.Sum(d => d.Key * d.Value);
        public string DeviceName { get; private set; }
        /// <summary>Every payment made, value and count, in order.</summary>
        public List<KeyValuePair<int, int>> Dispensed { get; } = new List<KeyValuePair<int, int>>();
        /// <summary>The DirectIO commands received, with their string parameter.</summary>
        public List<KeyValuePair<int, string>> DirectIOCalls { get; } = new List<KeyValuePair<int, string>>();

        public bool DeviceEnabled
        {
            get => enabled;
            set { ResultCode = Claimed ? OPOS_SUCCESS : OPOS_E_NOTCLAIMED; if (Claimed) enabled = value; }
        }

        int Result(int code) { ResultCode = code; return code; }
        int Check() => State == OPOS_S_CLOSED ? OPOS_E_CLOSED : !Claimed ? OPOS_E_NOTCLAIMED : !enabled ? OPOS_E_DISABLED : OPOS_SUCCESS;

        public int Open(string deviceName) { DeviceName = deviceName; State = OPOS_S_IDLE; return Result(OPOS_SUCCESS); }
        public int ClaimDevice(int timeout) { if (State == OPOS_S_CLOSED) return Result(OPOS_E_CLOSED); Claimed = true; return Result(OPOS_SUCCESS); }
        public int ReleaseDevice() { Claimed = false; enabled = false; return Result(OPOS_SUCCESS); }
        public int Close() { ReleaseDevice(); State = OPOS_S_CLOSED; return Result(OPOS_SUCCESS); }

        public int DirectIO(int command, ref int pData, ref string pString)
        {
            int r = Check(); if (r != OPOS_SUCCESS) return Result(r);
            DirectIOCalls.Add(new KeyValuePair<int, string>(command, pString));
            return Result(OPOS_SUCCESS);
        }

        public int BeginDeposit()
        {
            int r = Check(); if (r != OPOS_SUCCESS) return Result(r);
            deposit.Clear(); depositing = true; fixedDeposit = false; DepositStatus = 1;
            return Result(OPOS_SUCCESS);
        }

        /// <summary>The customer puts a coin or note of this value in.</summary>
        public void Insert(int value)
        {
            if (!depositing || fixedDeposit) throw new InvalidOperationException("Not accepting cash");
            deposit[value] = (deposit.TryGetValue(value, out var n) ? n : 0) + 1;
            DepositStatus = 4;
            if (DataEventEnabled) { DataEventEnabled = false; DataEvent?.Invoke(DepositAmount); }
        }

        public int FixDeposit()
        {
            if (!depositing) return Result(OPOS_E_ILLEGAL);
            fixedDeposit = true; return Result(OPOS_SUCCESS);
        }

        /// <summary>1 keeps the cash, 2 keeps it and pays change, 3 gives it back.</summary>
        public int EndDeposit(int success)
        {
            if (!fixedDeposit) return Result(OPOS_E_ILLEGAL);
            if (success != 3) foreach (var d in deposit) held[d.Key] = (held.TryGetValue(d.Key, out var n) ? n : 0) + d.Value;
            else Dispensed.AddRange(deposit);
            depositing = false; DepositStatus = 2;
            return Result(OPOS_SUCCESS);
        }

        public int DispenseChange(int amount)
        {
            int r = Check(); if (r != OPOS_SUCCESS) return Result(r);
            var plan = new List<KeyValuePair<int, int>>();
            int left = amount;
            foreach (var v in held.Keys.Reverse())
            {
                int c = Math.Min(left / v, held[v]);
                if (c > 0) { plan.Add(new KeyValuePair<int, int>(v, c)); left -= c * v; }
            }
            if (left != 0) return Result(OPOS_E_EXTENDED);
            foreach (var p in plan) { held[p.Key] -= p.Value; Dispensed.Add(p); }
            return Result(OPOS_SUCCESS);
        }
    }

    /// <summary>The creatable class of the control, as the HAL makes it (New OPOSCashChangerClass).</summary>
    public class OPOSCashChangerClass : OPOSCashChanger
    {
        public OPOSCashChangerClass(IDictionary<int, int> holding = null) : base(holding) { }
    }
}

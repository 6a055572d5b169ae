// Stand-in for POS for .NET (Microsoft.PointOfService), which no registry serves and whose devices
// can't be had here. Only the members the point of sale's HAL calls, written from those callers.
// The devices are plain in-memory ones: a printer that records what it was sent, a scale that
// answers the weight put on it, a line display that keeps its rows, a cash changer that counts
// the cash put in and pays out of what it holds, a drawer that opens, a card reader that hands
// over the track put through it. PosExplorer lists the devices registered with it in this process.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Text;

namespace Microsoft.PointOfService
{
    public enum DeviceCompatibilities { Opos = 1, CompatibilityLevel1 = 2, OposAndCompatibilityLevel1 = 3 }
    public enum ControlState { Closed = 1, Idle = 2, Busy = 3, Error = 4 }
    public enum PrinterStation { None = 0, Journal = 1, Receipt = 2, Slip = 4 }
    public enum MapMode { Dots = 1, Twips = 2, English = 3, Metric = 4 }
    [Flags] public enum PrinterMarkFeeds { None = 0, ToTakeUp = 1, ToCutter = 2, ToCurrentTopOfForm = 4, ToNextTopOfForm = 8 }
    public enum CashCountType { Coin = 0, Bill = 1 }
    public enum CashDepositAction { NoChange = 1, Change = 2, Repay = 3 }
    public enum CashDepositStatus { None = 0, Start = 1, End = 2, Count = 4, Jam = 5 }
    public enum CashChangerFullStatus { OK = 0, Full = 21, NearFull = 22 }

    /// <summary>Thrown when a device call is made in a state that does not allow it.</summary>
    public class PosControlException : Exception
    {
        public PosControlException(string message) : base(message) { }
    }

    public class DeviceInfo
    {
        public DeviceInfo(string type, string serviceObjectName, Func<PosCommon> create)
        {
            Type = type; ServiceObjectName = serviceObjectName; Create = create;
        }
        public string Type { get; }
        public string ServiceObjectName { get; }
        internal Func<PosCommon> Create { get; }
    }

    public class DeviceCollection : ReadOnlyCollectionBase
    {
        internal DeviceCollection(IEnumerable<DeviceInfo> items) { foreach (var d in items) InnerList.Add(d); }
        public DeviceInfo this[int index] => (DeviceInfo)InnerList[index];
    }

    /// <summary>Lists the devices registered in this process (where POS for .NET reads its configuration).</summary>
    public class PosExplorer
    {
        static readonly List<DeviceInfo> devices = new List<DeviceInfo>();

        /// <summary>Makes a device known to every explorer, under its service object name.</summary>
        public static void Register<T>(string serviceObjectName, Func<T> create) where T : PosCommon
        {
            lock (devices) devices.Add(new DeviceInfo(typeof(T).Name, serviceObjectName, () => create()));
        }

        public static void Unregister(string serviceObjectName)
        {
            lock (devices) devices.RemoveAll(d => d.ServiceObjectName == serviceObjectName);
        }

        public DeviceCollection GetDevices(DeviceCompatibilities compatibility)
        {
            lock (devices) return new DeviceCollection(devices.ToList());
        }

        public PosCommon CreateInstance(DeviceInfo device) => device.Create();
    }

    public class DirectIOData
    {
        public DirectIOData(int data, object obj) { Data = data; Object = obj; }
        public int Data { get; }
        public object Object { get; }
    }

    public class DataEventArgs : EventArgs
    {
        public DataEventArgs(int status) { Status = status; }
        public int Status { get; }
    }

    public class StatusUpdateEventArgs : EventArgs
    {
        public StatusUpdateEventArgs(int status) { Status = status; }
        public int Status { get; }
    }

    public class DirectIOEventArgs : EventArgs
    {
        public DirectIOEventArgs(int eventNumber, int data, object obj) { EventNumber = eventNumber; Data = data; Object = obj; }
        public int EventNumber { get; }
        public int Data { get; set; }
        public object Object { get; set; }
    }

    public class DeviceErrorEventArgs : EventArgs
    {
        public DeviceErrorEventArgs(int errorCode) { ErrorCode = errorCode; }
        public int ErrorCode { get; }
    }

    public delegate void DataEventHandler(object sender, DataEventArgs e);
    public delegate void StatusUpdateEventHandler(object sender, StatusUpdateEventArgs e);
    public delegate void DirectIOEventHandler(object sender, DirectIOEventArgs e);
    public delegate void DeviceErrorEventHandler(object sender, DeviceErrorEventArgs e);

    /// <summary>What every device shares: open, claim, enable, DirectIO (recorded) and the events.</summary>
    public abstract class PosCommon
    {
        bool deviceEnabled;
        public ControlState State { get; protected set; } = ControlState.Closed;
        public bool Claimed { get; private set; }
        public bool AsyncMode { get; set; }
        public bool DataEventEnabled { get; set; }
        public int ResultCode { get; protected set; }

        /// <summary>The DirectIO calls received, in order (command, data, object).</summary>
        public List<DirectIOData> DirectIOCalls { get; } = new List<DirectIOData>();
        readonly List<int> directIOCommands = new List<int>();
        public IList<int> DirectIOCommands => directIOCommands;

        public event DataEventHandler DataEvent;
        public event StatusUpdateEventHandler StatusUpdateEvent;
        public event DirectIOEventHandler DirectIOEvent;
        public event DeviceErrorEventHandler ErrorEvent;

        public bool DeviceEnabled
        {
            get => deviceEnabled;
            set { if (value && !Claimed) throw new PosControlException("Device not claimed"); deviceEnabled = value; }
        }

        public virtual void Open()
        {
            if (State != ControlState.Closed) throw new PosControlException("Device already open");
            State = ControlState.Idle;
        }

        public virtual void Close() { deviceEnabled = false; Claimed = false; State = ControlState.Closed; }

        public virtual void Claim(int timeout)
        {
            if (State == ControlState.Closed) throw new PosControlException("Device closed");
            Claimed = true;
        }

        public virtual void Release() { deviceEnabled = false; Claimed = false; }

        protected void CheckEnabled()
        {
            if (State == ControlState.Closed || !Claimed || !deviceEnabled) throw new PosControlException("Device not enabled");
        }

        public virtual DirectIOData DirectIO(int command, int data, object obj)
        {
            CheckEnabled();
            directIOCommands.Add(command);
            DirectIOCalls.Add(new DirectIOData(data, obj));
            return new DirectIOData(data, obj);
        }

        /// <summary>Delivers a data event if data events are enabled (they are then disabled, as UnifiedPOS does).</summary>
        protected void RaiseData(int status)
        {
            if (!DataEventEnabled) return;
            DataEventEnabled = false;
            DataEvent?.Invoke(this, new DataEventArgs(status));
        }
        protected void RaiseStatus(int status) => StatusUpdateEvent?.Invoke(this, new StatusUpdateEventArgs(status));
        protected void RaiseDirectIO(int number, int data, object obj) => DirectIOEvent?.Invoke(this, new DirectIOEventArgs(number, data, obj));
        protected void RaiseError(int code) => ErrorEvent?.Invoke(this, new DeviceErrorEventArgs(code));
    }

    /// <summary>A receipt printer that records the bytes it was sent (text in code page 1252).</summary>
    public class PosPrinter : PosCommon
    {
        readonly MemoryStream received = new MemoryStream();
        public bool CapRecBitmap { get; set; } = true;
        public bool CapRecPaperCut { get; set; } = true;
        public PrinterMarkFeeds CapRecMarkFeed { get; set; } = PrinterMarkFeeds.None;
        public int RecLinesToPaperCut { get; set; } = 4;
        public int RecLineWidth { get; set; } = 512;
        public bool RecLetterQuality { get; set; }
        public MapMode MapMode { get; set; } = MapMode.Dots;
        public int Cuts { get; private set; }
        public List<Bitmap> Bitmaps { get; } = new List<Bitmap>();

        public byte[] Received { get { lock (received) return received.ToArray(); } }

        void Write(string text)
        {
            var bytes = Encoding.GetEncoding(1252).GetBytes(text);
            lock (received) received.Write(bytes, 0, bytes.Length);
        }

        public void PrintNormal(PrinterStation station, string data) { CheckEnabled(); Write(data); }

        public void PrintMemoryBitmap(PrinterStation station, Bitmap data, int width, int alignment)
        {
            CheckEnabled();
            Bitmaps.Add((Bitmap)data.Clone());
        }

        public void MarkFeed(PrinterMarkFeeds type) { CheckEnabled(); Write("\f"); }

        public void CutPaper(int percentage) { CheckEnabled(); Cuts++; }

        public void ClearOutput() { CheckEnabled(); }
    }

    /// <summary>A cash drawer: opening it raises the status update event with 1 (open).</summary>
    public class CashDrawer : PosCommon
    {
        public bool DrawerOpened { get; private set; }
        public int Openings { get; private set; }
        public void OpenDrawer()
        {
            CheckEnabled();
            DrawerOpened = true;
            Openings++;
            RaiseStatus(1);
        }
        /// <summary>The drawer is pushed shut by hand.</summary>
        public void CloseByHand() { DrawerOpened = false; RaiseStatus(0); }
    }

    /// <summary>A scale that answers the weight (in grams) put on it, and its price: the unit price
    /// is per kilogram in thousandths of the currency, as the HAL sets it; the sales price a currency amount.</summary>
    public class Scale : PosCommon
    {
        int? weight;
        public int UnitPrice { get; set; }
        public decimal SalesPrice { get; private set; }
        public int TareWeight { get; set; }
        public string LastText { get; private set; }

        /// <summary>Something weighing so many grams is put on the plate (Nothing: taken off).</summary>
        public void PutWeight(int? grams) { weight = grams; }

        public int ReadWeight(int timeout)
        {
            CheckEnabled();
            if (weight == null) throw new PosControlException("Timeout: no stable weight");
            SalesPrice = weight.Value / 1000m * UnitPrice / 1000m;
            return weight.Value - TareWeight;
        }

        public void ZeroScale() { CheckEnabled(); weight = 0; }

        public void DisplayText(string data) { CheckEnabled(); LastText = data; }

        /// <summary>What the scale answers to a DirectIO command of its maker's (its settings: decimals, currency, ...).</summary>
        public Dictionary<int, DirectIOData> DirectIOAnswers { get; } = new Dictionary<int, DirectIOData>();

        public override DirectIOData DirectIO(int command, int data, object obj)
        {
            var echo = base.DirectIO(command, data, obj);
            return DirectIOAnswers.TryGetValue(command, out var answer) ? answer : echo;
        }
    }

    /// <summary>A line display that keeps the text of its rows.</summary>
    public class LineDisplay : PosCommon
    {
        public LineDisplay(int rows, int columns) { Rows = rows; Columns = columns; ClearRows(); }
        public int Rows { get; }
        public int Columns { get; }
        string[] rows;
        void ClearRows() { rows = Enumerable.Repeat(new string(' ', Columns), Rows).ToArray(); }

        /// <summary>The text each row shows now.</summary>
        public string[] Text => (string[])rows.Clone();

        public void ClearText() { CheckEnabled(); ClearRows(); }

        public void DisplayTextAt(int row, int column, string data)
        {
            CheckEnabled();
            if (row < 0 || row >= Rows || column < 0 || column >= Columns) throw new PosControlException("Position out of range");
            var line = rows[row].ToCharArray();
            for (int i = 0; i < data.Length && column + i < Columns; i++) line[column + i] = data[i];
            rows[row] = new string(line);
        }
    }

    /// <summary>A magnetic stripe reader: a card put through it raises the data event with its track 1.</summary>
    public class Msr : PosCommon
    {
        readonly Queue<byte[]> tracks = new Queue<byte[]>();
        public byte[] Track1Data { get; private set; } = new byte[0];

        public void ClearInput() { tracks.Clear(); }

        /// <summary>A card is swiped.</summary>
        public void Swipe(string track1)
        {
            Track1Data = Encoding.ASCII.GetBytes(track1);
            RaiseData(0);
        }
    }

    public struct CashCount
    {
        public CashCount(CashCountType type, int nominalValue, int count) { Type = type; NominalValue = nominalValue; Count = count; }
        public CashCountType Type { get; }
        public int NominalValue { get; }
        public int Count { get; }
    }

    public class CashCounts
    {
        public CashCounts(CashCount[] counts, bool discrepancy) { Counts = counts; Discrepancy = discrepancy; }
        public CashCount[] Counts { get; }
        public bool Discrepancy { get; }
    }

    public class CashUnits
    {
        public CashUnits(int[] coins, int[] bills) { Coins = coins; Bills = bills; }
        public int[] Coins { get; }
        public int[] Bills { get; }
    }

    /// <summary>
    /// A cash changer that holds counts per denomination (in the smallest unit), counts what is put
    /// in between BeginDeposit and EndDeposit, and pays change out of what it holds, largest first.
    /// </summary>
    public class CashChanger : PosCommon
    {
        readonly SortedDictionary<int, int> held = new SortedDictionary<int, int>();
        readonly Dictionary<int, CashCountType> types = new Dictionary<int, CashCountType>();
        readonly SortedDictionary<int, int> deposit = new SortedDictionary<int, int>();
        bool depositing, fixedDeposit;

        public CashChanger(CashCount[] denominations)
        {
            foreach (var c in denominations) { held[c.NominalValue] = c.Count; types[c.NominalValue] = c.Type; }
        }

        /// <summary>What was paid out, denomination by denomination, in order.</summary>
        public List<CashCount> Dispensed { get; } = new List<CashCount>();
        public int DeviceStatus { get; set; }
        public int FullStatus { get; set; }
        public int DepositStatus { get; private set; } = (int)CashDepositStatus.End;

        CashUnits Units(Func<int, bool> filter) => new CashUnits(
            held.Keys.Where(v => types[v] == CashCountType.Coin && filter(v)).ToArray(),
            held.Keys.Where(v => types[v] == CashCountType.Bill && filter(v)).ToArray());
        public CashUnits DepositCashList => Units(v => true);
        public CashUnits ExitCashList => Units(v => true);

        public CashCounts ReadCashCounts()
        {
            CheckEnabled();
            return new CashCounts(held.Select(h => new CashCount(types[h.Key], h.Key, h.Value)).ToArray(), false);
        }

        public void AdjustCashCounts(CashCount[] counts)
        {
            CheckEnabled();
            foreach (var c in counts) { held[c.NominalValue] = c.Count; types[c.NominalValue] = c.Type; }
        }

        public void BeginDeposit()
        {
            CheckEnabled();
            deposit.Clear(); depositing = true; fixedDeposit = false;
            DepositStatus = (int)CashDepositStatus.Start;
        }

        /// <summary>The customer puts one piece of cash in.</summary>
        public void Insert(int nominalValue)
        {
            if (!depositing || fixedDeposit) throw new PosControlException("Not accepting cash");
            if (!types.ContainsKey(nominalValue)) throw new PosControlException("Denomination not accepted");
            deposit[nominalValue] = (deposit.TryGetValue(nominalValue, out var n) ? n : 0) + 1;
            DepositStatus = (int)CashDepositStatus.Count;
            RaiseData(0);
        }

        public int DepositAmount => deposit.Sum(d => d.Key * d.Value);
        public CashCount[] DepositCounts => deposit.Select(d => new CashCount(types[d.Key], d.Key, d.Value)).ToArray();

        public void FixDeposit() { CheckEnabled(); fixedDeposit = true; }

        public void EndDeposit(CashDepositAction action)
        {
            CheckEnabled();
            if (!fixedDeposit) throw new PosControlException("FixDeposit first");
            foreach (var d in deposit) held[d.Key] += d.Value;
            depositing = false;
            DepositStatus = (int)CashDepositStatus.End;
        }

        public void DispenseChange(int amount)
        {
            CheckEnabled();
            var plan = new List<CashCount>();
            int left = amount;
            foreach (var v in held.Keys.Reverse().ToList())
            {
                int n = Math.Min(left / v, held[v]);
                if (n > 0) { plan.Add(new CashCount(types[v], v, n)); left -= n * v; }
            }
            if (left != 0) throw new PosControlException("Not enough cash to pay " + amount);
            Pay(plan);
        }

        public void DispenseCash(CashCount[] counts)
        {
            CheckEnabled();
            foreach (var c in counts)
                if (!held.TryGetValue(c.NominalValue, out var n) || n < c.Count) throw new PosControlException("Not enough cash of " + c.NominalValue);
            Pay(counts.Where(c => c.Count > 0));
        }

        void Pay(IEnumerable<CashCount> plan)
        {
            foreach (var c in plan) { held[c.NominalValue] -= c.Count; Dispensed.Add(c); }
        }
    }
}

// The device protocol layer's own types that no file of the part holds, written from their callers and
// implementers (TelegramImpl, TelegramType0Impl, CommandListImpl, TeleProcessingImpl, ThreadingTimer, ...):
// only the members those callers use.
using System;
using System.Collections.Generic;

namespace GALVONIA.WelraNor.Utils
{
    /// <summary>One command of a telegram: its raw bytes.</summary>
    public interface ICommand : GALVONIA.WelraNor.Serialization.ISerialization
    {
        bool Sensitive { get; set; }
        byte[] RawData { get; set; }
        int RawDataLength { get; }
    }

    /// <summary>A list of commands; itself a command whose raw data are its commands' bytes in order.</summary>
    public interface ICommandList : ICommand, System.Collections.IList
    {
        new ICommand this[int index] { get; set; }
        int Add(ICommand value);
        void Add(ICommandList commands);
        void Add(IEnumerable<ICommand> commands);
        int Add(IList<byte> commandData);
        void Insert(int index, ICommand value);
        void Remove(ICommand value);
        int? MaxDataSize { get; }
        bool IsModified { get; set; }
    }

    interface ITelegram
    {
        int SerialNumber { get; set; }
        ICommandList Data { get; set; }
        bool IsValid { get; }
        IList<ITelegram> Split();
        byte[] BuildTelegram();
    }

    interface ITelegramType0 : ITelegram
    {
        Type0_Instruction Instruction { get; set; }
        byte Type0InstructionAsValue { get; set; }
        byte TelegramNumber { get; set; }
        byte[] TelegramData { get; set; }
    }

    /// <summary>Instructions of a type 0 telegram (the values of TelegramType0.Instructions).</summary>
    enum Type0_Instruction
    {
        HERMES_DATA_INSTR = 0x08,
        ASCII_SCREEN_INSTR = 0x10,
        KEYB_INSTR = 0x20,
        KEYB_STRING_INSTR = 0x21,
        TAG_DATA_INSTR = 0x22,
        SCAN_DATA_INSTR = 0x23,
        BLUETOOTH_INSTR = 0x24,
        COM_DATA_INSTR = 0x28,
        COM_STATUS_INSTR = 0x29,
        COM_READY_INSTR = 0x2A,
        COM_TIMEOUT_INSTR = 0x2B,
        MACRO_DEFINE = 0x2C,
        PROGRAM_KEY_INSTR = 0x2D,
        GALVONIA_POWER_ON_INSTR = 0x30,
        TERMINAL_POWER_ON_INSTR = GALVONIA_POWER_ON_INSTR,
        RF_PRINTER_STATUS_INSTR = 0x33,
        GALVONIA_POWER_OFF_INSTR = 0x34,
        ACK_INSTR = 0x40,
        NAK_INSTR = 0x41,
        HOST_LOGIN_INSTR = 0x60,
        BOOT_REQUEST = 0x63,
        RESET_GALVONIA_INSTR = 0x65,
        ROUTER_CMD_INSTR = 0x70,
        XMT_ROUTER_INSTR = 0x71,
        DATA_INSTR = 0x8F,
        FAX_DATA_INSTR = 0x90,
        OM_STATUS_INSTR = 0x91,
        GET_VERSION_INSTR = 0xF6,
        XMT_VERSION_INSTR = 0xF7,
        XMT_MACRO_CHECKSUM_INSTR = 0xFC,
        UNKNOWN = 0xFF,
    }

    /// <summary>Which checksum a received telegram carried.</summary>
    enum ChkSumType
    {
        UNDEFINED,
        SUM,
        CRC,
    }

    enum ConnectingState
    {
        TryBaudrate,
        ResetNetwork,
    }

    /// <summary>Baud rates of the serial radio base; the value is the rate itself.</summary>
    enum GALVONIA_BaudRate
    {
        Bd_9600 = 9600,
        Bd_19200 = 19200,
        Bd_38400 = 38400,
        Bd_57600 = 57600,
        Bd_115200 = 115200,
    }

    delegate void ConnectingEventHandler(object sender, ConnectingEventArgs e);

    interface IStartable
    {
        void Start();
    }

    interface ITimer : IDisposable
    {
        event EventHandler Elapsed;
        void Start(int dueTime, int period);
        void Stop();
    }

    interface ICheckSumCalculator
    {
        ushort GetChecksum(IList<byte> data, int offset, int count);
    }

    /// <summary>Telegrams received from the handhelds.</summary>
    interface IOMCommIn
    {
        event EventHandler<ReceivedTelegramEventArgs> ReceivedTelegram;
    }

    /// <summary>Telegrams sent to the handhelds.</summary>
    interface IOMCommOut
    {
        void Send(ITelegram tele);
    }

    /// <summary>The connection to the classic handheld network.</summary>
    interface IOMComm : IOMCommIn, IOMCommOut, IDisposable
    {
        event EventHandler Connected;
        event ConnectingEventHandler ConnectingStateChanged;
        event EventHandler ConnectionLost;
        event EventHandler<ErrorProviderEventArgs> ErrorProvider;
    }

    delegate void TelegramReceivedCallback(ITelegramType0 telegram);
    delegate void CommandBlocksReceivedCallback(int sourceId, IEnumerable<Hermes.RawCommandBlock> blocks);

    /// <summary>
    /// Hands the data received on the communication threads to one thread, in the order received,
    /// so the layers above see them one at a time.
    /// </summary>
    interface IInputDataSynchronizationContext : IDisposable
    {
        event EventHandler<ErrorProviderEventArgs> ErrorProvider;
        void PostTelegram(TelegramReceivedCallback callback, ITelegramType0 telegram);
        void PostCommandBlocks(CommandBlocksReceivedCallback callback, int sourceId, IEnumerable<Hermes.RawCommandBlock> blocks);
    }
}

// Types of the protocol layer that no file of the part holds, written from their callers and implementers
// (ProtocolHandler, ProtocolFramer20, ProtocolFramer20Rubicon, DeviceBase, TelegramSendWorker, the Zalmetro
// log writers, the RalraRia and Hermes commands): only the members those use.
using System;
using System.Collections.Generic;
using System.Net;
using System.Xml;
using GALVONIA.WelraNor.ProtocolLayer.Compression;
using GALVONIA.WelraNor.Serialization;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.ProtocolLayer
{
    /// <summary>Why a handheld refused a telegram (first data byte of its NAK).</summary>
    enum NakReason : byte
    {
        SAME_TEL_NR = 0x01,
        WAIT_FOR_POWER_ON = 0x02,
    }

    delegate void ReceivedDataEventHandler(object sender, ReceivedTelegram_EventArgs e);

    /// <summary>A framer: puts telegrams on the line (serial or radio base over TCP) and reads them back.</summary>
    interface ICommunication : IDisposable
    {
        event ReceivedDataEventHandler ReceivedData;
        bool Open();
        void Close();
        bool IsOpen { get; }
        IZalmetroTeleLogfileWriter TeleLogWriter { set; }
        IZalmetroTeleLogfileWriter SerialTeleLogWriter { set; }
        void SendTelegram(ICompressibleTelegram telegramToSend, int retryCounter);
    }

    interface IZalmetroTeleLogfileWriter : IDisposable
    {
        void WriteReceivedTele(ITelegram tele);
        void WriteSendTele(ITelegram tele);
        void Write(string data);
    }

    /// <summary>The device-side sender of one handheld: keeps its send buffer, acks, naks and repeats.</summary>
    interface ITelegramSender
    {
        int SerialNumber { get; }
        void Send(ITelegram tele);
        void ReceivedAck(int telegramNumber);
        void ReceivedNak(int telegramNumber, NakReason reason);
        void TimerFired();
    }

    interface ITelegramSenderRepository
    {
        ITelegramSender GetTelegramSender(int serialNumber);
        IEnumerable<ITelegramSender> GetSenderList();
    }

    interface IProtocolHandler : IDisposable
    {
        event ReceivedTelegram_Delegate ReceivedTelegram;
        event Connected_Delegate Connected;
        event ConnectingEventHandler ConnectingStateChanged;
        event ErrorProvider_Delegate ErrorProvider;
        void Init();
        void Send(ITelegram tele);
        IPAddress GetIPAddress(int serialnumber);
    }

    /// <summary>Reorders or merges the telegrams waiting in a device's send buffer.</summary>
    interface ITelegramOptimizer
    {
        void OptimizeQueue(System.Collections.IList sendBuffer);
    }

    /// <summary>Opcodes of the radio base's TCP header (second header byte).</summary>
    enum ProtocolFramer20RubiconHeaderOpcode
    {
        OpcodeData = 0,
        OpcodeACK = 1,
        OpcodeCON = 2,
        OpcodeRCON = 3,
        OpcodeRST = 4,
        OpcodeSTARTSESSION = 5,
        OpcodeSESSIONSTARTED = 6,
        OpcodeUNKNOWN = 0xFF,
    }

    /// <summary>A command holding its raw bytes; the base of the concrete commands.</summary>
    class CommandImpl : ICommand, ISerialization
    {
        private byte[] _rawData = new byte[0];
        private bool _sensitive;

        public CommandImpl()
        {
        }

        public CommandImpl(IList<byte> rawData)
        {
            _rawData = new byte[rawData.Count];
            rawData.CopyTo(_rawData, 0);
        }

        public virtual bool Sensitive
        {
            get { return _sensitive; }
            set { _sensitive = value; }
        }

        public virtual byte[] RawData
        {
            get { return _rawData; }
            set { _rawData = value ?? new byte[0]; }
        }

        public virtual int RawDataLength
        {
            get { return RawData.Length; }
        }

        public virtual bool InitFromXmlNode(XmlElement node)
        {
            if (node == null)
                throw new ArgumentNullException("node");
            string text = node.InnerText;
            if (node.GetAttribute("enc") == "base64")
            {
                RawData = System.Convert.FromBase64String(text);
            }
            else
            {
                List<byte> bytes = new List<byte>();
                foreach (string hex in text.Split(new[] { ' ' }, StringSplitOptions.RemoveEmptyEntries))
                    bytes.Add(System.Convert.ToByte(hex, 16));
                RawData = bytes.ToArray();
            }
            bool sensitive;
            if (bool.TryParse(node.GetAttribute("sensitive"), out sensitive))
                Sensitive = sensitive;
            return true;
        }

        public virtual XmlElement ToXmlNode(bool bEncodeBinToBase64)
        {
            XmlDocument doc = new XmlDocument();
            XmlElement element = doc.CreateElement("cmd");
            byte[] data = RawData;
            if (bEncodeBinToBase64)
            {
                element.SetAttribute("enc", "base64");
                element.InnerText = System.Convert.ToBase64String(data);
            }
            else
            {
                element.InnerText = BitConverter.ToString(data).Replace('-', ' ');
            }
            element.SetAttribute("sensitive", Sensitive.ToString());
            return element;
        }
    }

    /// <summary>The plain command ProtocolFactory.CreateCommand makes.</summary>
    class BaseCommand : CommandImpl
    {
        public BaseCommand()
        {
        }

        public BaseCommand(IList<byte> commandData)
            : base(commandData)
        {
        }
    }
}

namespace GALVONIA.WelraNor.ProtocolLayer.Compression
{
    interface ICompressibleTelegram : ITelegramType0
    {
        /// <summary>True when the data go out deflated.</summary>
        bool IsCompressed { get; }
        /// <summary>The data as they go over the radio: the deflated data when compressed, else the telegram data.</summary>
        byte[] RadioData { get; }
    }

    interface ICompressionHandler
    {
        void ResetDictionary();
        byte[] CompressData(byte[] data, bool isEncByteInData);
    }

    interface IDecompressionHandler
    {
        byte[] DecompressData(byte[] data, bool isEncByteInData, bool isCompressed);
        void UpdateDictionary(byte[] uncompressedData, bool isEncByteInData);
    }

    /// <summary>
    /// A type 0 telegram whose data may go out deflated. The first data byte is the encoding byte; its bit 0x80
    /// tells the handheld the rest is compressed (ProtocolFramer20.isDataCompressed).
    /// </summary>
    class CompressibleTelegram : TelegramType0Impl, ICompressibleTelegram
    {
        private byte[] _radioData;

        public CompressibleTelegram(int serialNumber, Type0_Instruction instruction)
            : base(serialNumber, instruction)
        {
            CheckSumCalculator = CrcCheckSumCalculator.Instance;
        }

        public CompressibleTelegram(ITelegramType0 tele)
            : base(tele.SerialNumber, tele.Type0InstructionAsValue)
        {
            TelegramNumber = tele.TelegramNumber;
            Data = tele.Data;
            TelegramType0Impl impl = tele as TelegramType0Impl;
            CheckSumCalculator = (impl != null && impl.CheckSumCalculator != null) ? impl.CheckSumCalculator : CrcCheckSumCalculator.Instance;
        }

        public bool IsCompressed
        {
            get { return _radioData != null; }
        }

        public byte[] RadioData
        {
            get { return _radioData ?? TelegramData; }
        }

        /// <summary>Deflates the data; keeps the deflated form only where it is shorter.</summary>
        public void TryCompressTelegramDataUsingHandler(ICompressionHandler handler)
        {
            _radioData = null;
            byte[] data = TelegramData;
            if (data.Length < 2)
                return;
            byte[] compressed = handler.CompressData(data, true);
            if (compressed.Length + 1 < data.Length)
            {
                byte[] radio = new byte[compressed.Length + 1];
                radio[0] = (byte)(data[0] | 0x80);
                Buffer.BlockCopy(compressed, 0, radio, 1, compressed.Length);
                _radioData = radio;
            }
        }

        public override byte[] TelegramData
        {
            get { return base.TelegramData; }
            set { _radioData = null; base.TelegramData = value; }
        }

        protected override byte[] CreateTelegram()
        {
            if (_radioData == null)
                return base.CreateTelegram();
            byte[] plain = base.TelegramData;
            base.TelegramData = _radioData;
            try
            {
                return base.CreateTelegram();
            }
            finally
            {
                base.TelegramData = plain;
            }
        }
    }
}

namespace GALVONIA.WelraNor.ProtocolLayer
{
    /// <summary>The framing bytes of a telegram: DLE STX ... DLE ETX, a DLE in the data doubled.</summary>
    static class TelegramSTX_ETX
    {
        public const byte DLE = 0x10;
        public const byte STX = 0x02;
        public const byte ETX = 0x03;
    }
}

namespace GALVONIA.WelraNor.ProtocolLayer
{
    /// <summary>The framer's name for the framing bytes (see TelegramSTX_ETX).</summary>
    static class ProtocolUtils
    {
        public const byte DLE = TelegramSTX_ETX.DLE;
        public const byte STX = TelegramSTX_ETX.STX;
        public const byte ETX = TelegramSTX_ETX.ETX;
    }
}

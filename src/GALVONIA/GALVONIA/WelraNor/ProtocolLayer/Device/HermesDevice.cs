/*
 * Drives one Hermes handheld on top of the common handheld device: it holds back outgoing
 * telegrams until a session handshake completes and, when compression is supported, compresses
 * outgoing and decompresses incoming data telegrams. A power-on telegram restarts the session wait
 * and, with compression, creates fresh handlers. An incoming data telegram with a session header
 * stores a 32-bit session value, and sending opens once an outgoing data telegram echoes it. The
 * first compressed telegram sent, and the ACK for it, decide when uncompressed incoming data also
 * feeds the decompression dictionary.
 */
namespace GALVONIA.WelraNor.ProtocolLayer.Device
{
    using NLog;
    using GALVONIA.WelraNor.ProtocolLayer.Compression;
    using GALVONIA.WelraNor.Utils;
    using System.Collections.Generic;
    using System.Net;

    internal class HermesDevice : HandHeldDevice
    {
        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.ProtocolLayer.Device.HermesDevice");
        /// <summary>
        /// Session value from the handheld's last data telegram with a session header; 0 means none
        /// is pending, and SendOverride clears it once an outgoing telegram echoes it.
        /// </summary>
        private uint _sessionPending;
        /// <summary>
        /// Set by every power-on telegram; while true, SendOverride sends nothing.
        /// </summary>
        private bool _waitForStartSession;
        private bool _supportsCompression;
        private ICompressionHandler _compHandler;    //only used if compression is enabled
        private IDecompressionHandler _decomprHandler; //only used if compression is enabled
        /// <summary>
        /// These become true in order: first the first compressed telegram is sent (its number is
        /// kept in _telNrOfFirstCompressedTele, -1 before that), then its ACK arrives; a power-on
        /// with compression resets all three.
        /// </summary>
        private bool _receivedACKforFirstCompressedTele;        
        private bool _firstCompressedTeleSent;
        private int _telNrOfFirstCompressedTele = -1;

        public HermesDevice(int serialNr, ICommunication protocolFramer, ProtocolHandler ProtocolHandler)
            : base(serialNr, protocolFramer, ProtocolHandler)
		{

		}

        public ICompressionHandler CompHandler
        {
            get { return this._compHandler; }
            set { this._compHandler = value; }
        }
        public IDecompressionHandler DecomprHandler
        {
            get { return this._decomprHandler; }
            set { this._decomprHandler = value; }
        }

        public bool SupportsCompression
        {
            set
            {
                this._supportsCompression = value;
                _logger.Debug("HermesDevice.SupportsCompression set to " + (this._supportsCompression ? "true" : "false"));
            }
            get
            {
                return this._supportsCompression;
            }
        }

        internal IPAddress IPAddress { get; private set; }

        /// <summary>
        /// Does the Hermes handling first and then hands the telegram to the base, so the base sees
        /// data already replaced by its decompressed form.
        /// </summary>
        public override void ReceivedTelegramType0(ITelegramType0 tele)
        {
            if (tele.Instruction == Type0_Instruction.GALVONIA_POWER_ON_INSTR)
            {
                var prFramer20 = this._protocolFramer as ProtocolFramer20Rubicon;

                if (prFramer20 != null)
                {
                    // Only the Rubicon framer supplies an address; with any other framer IPAddress
                    // keeps its previous value.
                    this.IPAddress = prFramer20.GetIPAddress(this.SerialNumber);
                }

                _waitForStartSession = true;
                if (this._supportsCompression)
                {
                    if (this._compHandler == null)
                        _logger.Info("HermesDevice.ReceivedTelegramType0: Received Galvonia Power On instr, compression and decompression handlers are initiated.");
                    else
                        _logger.Info("HermesDevice.ReceivedTelegramType0: Received Galvonia Power On instr, compression and decompression handler are reset.");

                    // Each power-on starts both dictionaries over, whether or not handlers already
                    // existed; the compressor starts from an empty byte array.
                    this.CompHandler = new CompressionHandler(new byte[0]);
                    this.DecomprHandler = new DecompressionHandler();
                    _receivedACKforFirstCompressedTele = false;
                    _firstCompressedTeleSent = false;
                    _telNrOfFirstCompressedTele = -1;
                }
            }
            else if (tele.Instruction == Type0_Instruction.HERMES_DATA_INSTR)
            {
                // Data telegrams whose bytes 1 to 6 match this fixed pattern (byte 2 at least 7)
                // carry the session value in bytes 12 to 15, little endian: 0x78, 0x56, 0x34, 0x12
                // give 0x12345678. Requiring 16 bytes ensures index 15 exists.
                if ((tele.TelegramData.Length >= 16)
                  && (tele.TelegramData[1] == 0)
                  && (tele.TelegramData[2] >= 7)
                  && (tele.TelegramData[3] == 0)
                  && (tele.TelegramData[4] == 0)
                  && (tele.TelegramData[5] == 1)
                  && (tele.TelegramData[6] == 0)
                    )
                {
                    _sessionPending = (uint)((tele.TelegramData[15] << 24) | (tele.TelegramData[14] << 16) | (tele.TelegramData[13] << 8) | tele.TelegramData[12]);
                }
            }


            //if ack from ACC-CLient is received for the first compressed telegram that was sent then we know receiver had received it correctly
            //and, we can start uppdating our dictionary also
            if (tele.Instruction == Type0_Instruction.ACK_INSTR && !this._receivedACKforFirstCompressedTele && tele.TelegramNumber == _telNrOfFirstCompressedTele)
            {
                this._receivedACKforFirstCompressedTele = true;
                _logger.Debug("HermesDevice.ReceivedTelegramType0: ACK received for first compressed tele sent snr={0} instr={1} telNr={2}",
                    tele.SerialNumber, tele.Instruction, tele.TelegramNumber);
            }

            if (tele.Instruction == Type0_Instruction.HERMES_DATA_INSTR && this._supportsCompression)
            {
                // A telegram that repeats the last received number is neither decompressed nor
                // added to the dictionary a second time.
                if (this._lastReceivedTelegramNumber != tele.TelegramNumber)
                {
                    byte[] data = tele.TelegramData;
                    var firstByte = data[0];
                    // The high bit of the first data byte marks compressed data. The first byte is
                    // kept ahead of the decompressed bytes, and the result becomes a single
                    // command that replaces the telegram's data.
                    if ((firstByte & 0x80) == 0x80)
                    {
                        byte[] dummy = _decomprHandler.DecompressData(data, true, true);
                        List<byte> complDataList = new List<byte>(dummy.Length + 1); //this list will hold decompressed data + first databyte with dictionary-, compressed data- and endOftele bits
                        complDataList.Add(firstByte);
                        complDataList.AddRange(dummy);
                        ICommandList comlist = ProtocolFactory.CreateCommandList();
                        ICommand newCommand = ProtocolFactory.CreateCommand(complDataList);
                        comlist.Add(newCommand);

                        tele.Data = comlist;

                        CompressionLogger.LogCompressedTeleReceivedFromClient(tele, data);
                    }
                    else
                    {
                        //this tele was not compressed so it could be that ACC-Client does not support compression so we need to update our dictionary
                        //but only if ACC-Client has received our first compressed tele
                        if (this._receivedACKforFirstCompressedTele)
                            _decomprHandler.UpdateDictionary(data, true);

                        CompressionLogger.LogUnCompressedTeleReceivedFromClient(tele);
                    }
                }
            }

            base.ReceivedTelegramType0(tele);
        }

        protected override void LogTele(ITelegramType0 tele0)
        {
            _logger.Debug("HermesDevice.ReceivedTelegramType0 start - snr={0} instr={1} telNr={2}", tele0.SerialNumber, tele0.Instruction, tele0.TelegramNumber);
        }

        protected override void SendOverride(ICompressibleTelegram tele)
        {
            // An outgoing data telegram whose bytes 1 to 5 match the session header pattern, and
            // whose bytes 6 to 9 read little endian equal the pending value, starts the session. A
            // pending value of 0 never matches.
            if ((this._sessionPending != 0)
                && (tele.Instruction == Type0_Instruction.HERMES_DATA_INSTR)
                && (tele.Data.RawData.Length >= 10)
                && (tele.Data.RawData[1] == 0)
                && (tele.Data.RawData[2] >= 7)
                && (tele.Data.RawData[3] == 0)
                && (tele.Data.RawData[4] == 0)
                && (tele.Data.RawData[5] == 1)
                && (this._sessionPending == (uint)((tele.Data.RawData[9] << 24) | (tele.Data.RawData[8] << 16) | (tele.Data.RawData[7] << 8) | tele.Data.RawData[6]))
                )
            {
                this._sessionPending = 0;
                this._waitForStartSession = false;
            }

            if (!this._waitForStartSession)
            {
                if (this._supportsCompression)
                {
                    // The base sends this wrapper, compressed or not, and not the telegram that
                    // was passed in.
                    CompressibleTelegram responseTele = new CompressibleTelegram((ITelegramType0)tele);

                    //need to use _telegramNumber here otherwise Ack response will have wrong telenumberd
                    responseTele.TelegramNumber = this._telegramNumber;

                    responseTele.TryCompressTelegramDataUsingHandler(this._compHandler);
                    // Until one telegram actually comes out compressed, each uncompressed attempt
                    // resets the compressor's dictionary.
                    if (!this._firstCompressedTeleSent)
                    {
                        if (responseTele.IsCompressed)
                        {
                            this._firstCompressedTeleSent = true;
                            this._telNrOfFirstCompressedTele = responseTele.TelegramNumber;
                            _logger.Debug("HermesDevice.SendOverride: First compressed tele sent snr={0} instr={1} telNr={2} compressed={3}",
                                responseTele.SerialNumber, responseTele.Instruction, responseTele.TelegramNumber, responseTele.IsCompressed);
                        }
                        else
                        {
                            this._compHandler.ResetDictionary();
                        }
                    }

                    base.SendOverride(responseTele);
                }
                else
                {
                    base.SendOverride(tele);
                }
            }
            else
            {
                // A held-back telegram is only logged here; this method neither queues it nor
                // reports it to the caller.
                _logger.Debug("DeviceBase.Send ! SESSION WAS NOT STARTED ! No telegram transmitted. (_sessionPending=" + this._sessionPending.ToString());
            }
        }

        /// <summary>
        /// True for a power-on telegram whose data starts with the three marker bytes and whose
        /// length is at least 3 but not 5: data 01 00 E0 01 (length 4) passes, while the same start
        /// with length 5 fails.
        /// </summary>
        public static bool IsHermesDevicePowerOnINSTR(TelegramType0 tele)
        {
            var data = tele.Data;
            bool isHermesPowerOnINSTR = false;
            if ((tele.Instruction == TelegramType0.Instructions.GALVONIA_POWER_ON_INSTR) &&
                (data.Length != 5) &&
                (data.Length >= 3) &&
                (data[0] == 0x01) && //OMANCOMM_MS = 0x01
                (data[1] == 0x00) && //OMANCOMM_MS_VERSION	= 0x00
                (data[2] == 0xE0)    //OMANCOMM_MS_DEVICE_TYPE = 0xE0
                )
            {
                isHermesPowerOnINSTR = true;
            }
            return isHermesPowerOnINSTR;
        }

        /// <summary>
        /// Adds to the power-on check that a fourth data byte exists with bit 0 set: 01 00 E0 01
        /// gives true, while 01 00 E0 00 or a 3-byte payload gives false.
        /// </summary>
        public static bool IsCompressionAvailableForHermes(TelegramType0 tele)
        {
            var data = tele.Data;
            bool isAvailable = false;
            if (IsHermesDevicePowerOnINSTR(tele) &&
                (data.Length >= 4) &&
                ((data[3] & 0x01) == 0x01) //OMANCOMM_MS_CAPABILITIES: Bit 0 : 1: HOST-COMPRESSION (Huffman-compression) used
                )
            {
                isAvailable = true;
            }
            return isAvailable;
        }
    }
}

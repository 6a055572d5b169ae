/*
 * Drives a Bluetooth belt printer. Callers queue raw printer command byte lists, and the nested
 * Commands class packs them into protocol commands of at most 231 payload bytes, each prefixed
 * with 0x01 and its length. Incoming telegrams addressed to this service's ID are decoded into a
 * job result code or a general error code and raised through the Result event. At most one job
 * exists at a time: it is created here with a fresh command buffer, transmitted by
 * PreSaveCommandBlocks, and released when it reports that it has closed.
 */
using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.ProtocolLayer;
using NLog;

namespace GALVONIA.WelraNor.Hermes.Bluetooth
{
    internal class BeltPrinter : BaseBlueToothService, IBeltPrinter, IBTService
    {
        /// <summary>
        /// Payload limit for one packed command. Because it stays below 256, the length prefix
        /// written in FinalizeCurrentCommand always fits in one byte.
        /// </summary>
        private const Int32 MAX_PRINTER_COMMANDS_LENGTH = 231;
        private const int MAX_NUMBER_TABS = 10;
        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.Hermes.Bluetooth.BeltPrinter");
        internal event EventHandler Result;

        ISol _device;
        private Commands _commands;
        private BeltPrinterJob _runningJob;

        /// <summary>
        /// Accumulates printer commands into _currentCommand until the next one would push it past
        /// the limit; full buffers are moved into _commandList as finished protocol commands.
        /// </summary>
        class Commands
        {
            private Int32 _subSystemId;

            private GALVONIA.WelraNor.Utils.ICommandList _commandList = ProtocolFactory.CreateCommandList();
            private List<byte> _currentCommand = new List<byte>();

            public Commands(Int32 subSystemId)
            {
                _subSystemId = subSystemId;
            }
            /// <summary>
            /// Frames the pending bytes as [0x01, length, payload...] by inserting the length first
            /// and then the 0x01 in front of it, and starts a new buffer. For example, 5 pending
            /// bytes become 7 bytes starting 01 05.
            /// </summary>
            void FinalizeCurrentCommand()
            {
                _currentCommand.Insert(0, (byte)_currentCommand.Count);
                _currentCommand.Insert(0, (byte)0x01);
                _commandList.Add(ProtocolFactory.CreateCommand(_currentCommand));
                _currentCommand = new List<byte>();
            }

            public bool Empty
            {
                get { return _commandList.Count == 0 && _currentCommand.Count == 0; }
            }

            /// <summary>
            /// A printer command is never split across two packed commands. With 200 bytes pending,
            /// adding 40 gives 240 &gt; 231, so the 200 bytes are finalized and the 40 start the
            /// next buffer.
            /// </summary>
            public void AddPrinterCommand(List<byte> printerCommand)
            {
                if ((_currentCommand.Count + printerCommand.Count) > MAX_PRINTER_COMMANDS_LENGTH)
                {
                    FinalizeCurrentCommand();
                }
                _currentCommand.AddRange(printerCommand);
            }

            public void Clear()
            {
                _commandList.Clear();
            }

            /// <summary>
            /// Reading this property has a side effect: it finalizes any pending bytes. A second
            /// read adds nothing, because the buffer was reset.
            /// </summary>
            public GALVONIA.WelraNor.Utils.ICommandList CommandList
            {
                get
                {
                    if (_currentCommand.Count > 0)
                    {
                        FinalizeCurrentCommand();
                    }
                    return _commandList;
                }
            }
        }

        /// <summary>
        /// internal CTOR for creation from BluetoothService
        /// </summary>
        /// <param name="bluetoothService"></param>
        /// <param name="subSystemId"></param>
        internal BeltPrinter(ISol device, BluetoothService bluetoothService, Int32 subSystemId,
                             byte flags, string deviceName)
            : base(bluetoothService, subSystemId, flags, deviceName)
        {
            _commands = new Commands(subSystemId);
            _device = device;
        }

        /// <summary>
        /// Expects the raw data to start with a type byte. For type 0x02, byte 1 is a data length,
        /// followed by a two-byte result code; for type 0x03, the two-byte general error code
        /// follows directly.
        /// </summary>
        internal override void ClientTelegramReceived(GALVONIA.WelraNor.Hermes.Commands.ICommandBlock commandBlock)
        {
            if (!ThisIsUsable)
            {
                return;
            }

            if (commandBlock.ID != this.ID)
            {
                _logger.Error("BeltPrinter " + this.ID.ToString() + " received telegram for id " + commandBlock.ID.ToString());
                return;
            }
            byte[] rdata = commandBlock.Commands.RawData;
            if ((rdata[0] != 0x02) && (rdata[0] != 0x03))
            {
                _logger.Error("Unhandled command " + rdata[0].ToString("X") + " received for Bluetooth-BeltPrinter");
                return;
            }

            Int32 index = 1;

            // Without subscribers there is no one to notify, so parsing stops here.
            if (Result == null)
            {
                return;
            }

            BeltprinterEventArgs receivedData;
            if (rdata[0] == 0x02)
            {
                // Not enough bytes available for a result code?
                if (rdata[index++] < 2)
                {
                    _logger.Error("Received bluetooth response containing less than 2 data bytes, excpected 2 byte result code");
                    return;
                }
                // C# evaluates operands left to right, so the first index++ reads the low byte and
                // the second reads the high byte. For example, 02 02 05 01 yields code 0x0105.
                receivedData = new BeltprinterEventArgs((BeltPrinterJobResultCode)(rdata[index++] + (rdata[index++] << 8)));
            }
            else
            {
                // Not enough bytes available for a result code?
                if (rdata.Length < 3)
                {
                    _logger.Error("Received bluetooth response containing less than 2 data bytes, excpected 2 byte result code");
                    return;
                }
                // Same little-endian decoding, but starting right after the type byte: 03 07 00
                // yields general error 7.
                receivedData = new BeltprinterEventArgs((BeltPrinterGeneralErrorCode)(rdata[index++] + (rdata[index++] << 8)));
            }
            Result(this, receivedData);
        }
        /// <summary>
        /// If a job is open, it is sent when this hook runs; otherwise nothing happens.
        /// </summary>
        internal override void PreSaveCommandBlocks()
        {
            if (_runningJob != null)
            {
                _runningJob.Transmit();
            }
        }

        internal void AddPrinterCommand(List<byte> printerCommand)
        {
            _commands.AddPrinterCommand(printerCommand);
        }

        #region IBTService Members

        BTServiceType IBTService.BTServiceType
        {
            get { return BTServiceType.BELTPRINTER; }
        }

        #endregion

        #region IBeltPrinter Members

#pragma warning disable 0618
        [Obsolete("Use GALVONIA.WelraNor.Hermes.Bluetooth.BeltPrinter.CreateBeltPrinterMacro2 instead", false)]
        public IBeltPrinterMacro CreateBeltPrinterMacro()
        {
            return new BeltPrinterMacro(_device, this);
        }
#pragma warning restore 0618

        public IBeltPrinterMacro2 CreateBeltPrinterMacro2()
        {
            return new BeltPrinterMacro(_device, this);   
        }

        /// <summary>
        /// Only one job may be open. Calling this again before the job raises its closed event
        /// throws.
        /// </summary>
        public IBeltPrinterJob CreateBeltPrinterJob()
        {
            if (_runningJob != null)
            {
                throw new InvalidOperationException("Job may only be created once");
            }
            _runningJob = new BeltPrinterJob(this, _device, this);
            _runningJob.JobClosedEventHandler += new EventHandler(mc_JobClosedEventHandler);
            // The job gets a new BeltPrinterCommands instance, which is cleared immediately, so it
            // starts from an empty printer buffer.
            _runningJob.Commands = new BeltPrinterCommands(this, _device);
            ((BeltPrinterCommands)_runningJob.Commands).ClearBuffer();
            return _runningJob;
        }

        void mc_JobClosedEventHandler(object sender, EventArgs e)
        {
            // Removing a newly created delegate works because delegate equality compares the
            // target and the method. Clearing _runningJob makes CreateBeltPrinterJob usable again.
            _runningJob.JobClosedEventHandler -= new EventHandler(mc_JobClosedEventHandler);
            _runningJob = null;
        }

        /// <summary>
        /// Bit 0 of _flags marks QR code support.
        /// </summary>
        public bool SupportsQRCodes
        {
            get { return ((_flags & 1) != 0); }
        }

        #endregion
    }
}

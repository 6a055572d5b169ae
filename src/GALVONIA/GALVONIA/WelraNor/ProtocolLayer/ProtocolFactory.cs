/*
 * Builds the protocol stack and its telegram objects through static helpers. CreateTeleProcessor
 * and CreateRubiconTeleProcessor each build a ProtocolHandler with two tele log writers and a
 * communicator, then wrap it in one TeleProcessingImpl that is returned through both out
 * parameters. The communicator is a serial ProtocolFramer20 or, for radio, a
 * ProtocolFramer20Rubicon that is handed the same handler. Every telegram factory method attaches
 * the shared CRC checksum calculator, so telegrams made here carry one without further wiring. The
 * command and command-list methods only construct the default implementations.
 */
using System.Collections.Generic;
using GALVONIA.WelraNor.ProtocolLayer.Compression;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Hermes;
using GALVONIA.WelraNor.Utils.Logging;

namespace GALVONIA.WelraNor.ProtocolLayer
{
    internal class ProtocolFactory
    {
        #region Loggging
        private static NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.WelraNor.ProtocolLayer.ProtocolFactory");
        #endregion

        /// <summary>
        /// Process-wide configuration kept in a static field. Reads and writes are plain field
        /// accesses with no locking, so every caller sees whichever instance was assigned last.
        /// </summary>
        internal static OMConfig Configuration
	    {
		    get { return ProtocolFactory._configuration;}
		    set { ProtocolFactory._configuration = value;}
	    }
        private static OMConfig _configuration = new OMConfig();

        public const ChkSumType TARGET_CHKSUM_TYPE = ChkSumType.CRC;
        public const string STATISTIC_GROUP_KEY_SEND_BUF_SIZE = "GALVONIA.ProtocolLayer.Device.SEND_BUF_SIZE";
        public const string STATISTIC_GROUP_KEY_REPEATE_TIMEOUT = "GALVONIA.ProtocolLayer.Device.REPEAT_TIMEOUT";

        /// <summary>
        /// The one place the telegram factories get their checksum calculator from. It returns the
        /// shared CRC instance, which matches TARGET_CHKSUM_TYPE.
        /// </summary>
        private static ICheckSumCalculator GetChkSumCalculator()
        {
            return CrcCheckSumCalculator.Instance;
        }

        public ProtocolFactory(){}
        
        /// <summary>
        /// Creates a ProtocolFramer for the given port
        /// </summary>
        internal static ICommunication  CreateSerialCommunicator(string serialPort, GALVONIA_BaudRate baudRate)
        {
            _logger.Debug("ProtocolFactory.CreateSerialCommunicator start; serialPort={0}, baudRate={1}", serialPort, baudRate);
            // The framer receives the baud-rate enum's underlying integer value, not the enum
            // itself.
            ProtocolFramer20 proto =  new ProtocolFramer20(serialPort, (int)baudRate);
            _logger.Debug("ProtocolFactory.CreateSerialCommunicator end");
            return proto;
        }

        internal static ICommunication CreateRubiconCommunicator(int radioPort, ProtocolHandler handler)
        {
            _logger.Debug("ProtocolFactory.CreateRubiconCommunicator start");
            // The Rubicon framer keeps a reference to the handler passed in.
            // CreateRubiconTeleProcessor passes the same handler whose Communicator it then sets
            // to this framer.
            ProtocolFramer20Rubicon framer = new ProtocolFramer20Rubicon(handler, radioPort);
            _logger.Debug("ProtocolFactory.CreateRubiconCommunicator end");
            return framer;

        }

        /// <summary>
        /// Creates a TeleProcessing
        /// </summary>
        internal static void CreateTeleProcessor(string serialPort, GALVONIA_BaudRate baudRate, 
            out IOMComm omComm, out IHermesCommChannel hermesComm, IInputDataSynchronizationContext inputContext)
        {
            _logger.Debug("ProtocolFactory.CreateTeleProcessor start; serialPort={0}, baudRate={1}", serialPort, baudRate);
            // The writers are stored on the handler first. When the communicator is attached
            // below, the Communicator setter copies them into the framer.
            ProtocolHandler handler = new ProtocolHandler();
            handler.TeleLogWriter = new ZalmetroTeleLog();
            handler.SerialTeleLogWriter = new ZalmetroSerialTeleLog();
            handler.Communicator = ProtocolFactory.CreateSerialCommunicator(serialPort, baudRate);

            _logger.Debug("ProtocolFactory.CreateTeleProcessor end");
            // One TeleProcessingImpl implements both interfaces, so omComm and hermesComm are the
            // same object and share this handler.
            TeleProcessingImpl tp = new TeleProcessingImpl(handler, inputContext);
            omComm = tp;
            hermesComm = tp;
        }

        internal static void CreateRubiconTeleProcessor(OMConfig config, out IOMComm omComm, out IHermesCommChannel hermesComm, IInputDataSynchronizationContext inputContext)
        {
            _logger.Debug("ProtocolFactory.CreateRubiconTeleProcessor start");
            ProtocolHandler handler = new ProtocolHandler();
            handler.TeleLogWriter = new ZalmetroTeleLog();
            handler.SerialTeleLogWriter = new ZalmetroSerialTeleLog();
            // The handler must exist before this call because the Rubicon framer takes it in its
            // constructor. Of config, only the radio port is used here.
            handler.Communicator = ProtocolFactory.CreateRubiconCommunicator(config.RadioPort, handler);

            _logger.Debug("ProtocolFactory.CreateRubiconTeleProcessor end");
            TeleProcessingImpl tp = new TeleProcessingImpl(handler, inputContext);
            omComm = tp;
            hermesComm = tp;

        }

        public static ITelegramType0 CreateTelegramType0(int serialNumber, Type0_Instruction instruction)
        {
            // The IsDebugEnabled guard skips formatting the instruction as hex when debug logging
            // is off.
            if (_logger.IsDebugEnabled)
            {
                _logger.Debug("ProtocolFactory.CreateTelegramType0 serialNumber={0}, instr={1}", serialNumber, instruction.ToString("X"));
            }
            return new TelegramType0Impl(serialNumber, instruction)
            {
                CheckSumCalculator = GetChkSumCalculator()
            };
        }
        public static ICompressibleTelegram CreateCompressibleTelegram(int serialNumber, Type0_Instruction instruction)
        {
            if (_logger.IsDebugEnabled)
            {
                _logger.Debug("ProtocolFactory.CreateCompressibleTelegram serialNumber={0}, instr={1}", serialNumber, instruction.ToString("X"));
            }
            return new CompressibleTelegram(serialNumber, instruction)
            {
                CheckSumCalculator = GetChkSumCalculator()
            };
        }

        public static ITelegramType0 CreateHermesTelegram(int serialNumber)
        {
            if (_logger.IsDebugEnabled)
            {
                _logger.Debug("ProtocolFactory.CreateHermesTelegram serialNumber={0}", serialNumber);
            }
            return new HermesTelegram(serialNumber)
            {
                CheckSumCalculator = GetChkSumCalculator()
            };
        }
        
        /// <summary>
        /// Overload that takes the instruction as a raw byte. Unlike the enum overload, it logs the
        /// value in decimal.
        /// </summary>
        public static ITelegramType0 CreateTelegramType0(int serialNumber, byte instructionAsValue)
        {
            if (_logger.IsDebugEnabled)
            {
                _logger.Debug("ProtocolFactory.CreateTelegramType0 serialNumber={0}, instr={1}", serialNumber, instructionAsValue);
            }
            return new TelegramType0Impl(serialNumber, instructionAsValue) 
            { 
                CheckSumCalculator = GetChkSumCalculator() 
            };
        }

        /// <summary>
        /// The parameterless variants leave the serial number and instruction to the constructor
        /// defaults and set only the checksum calculator.
        /// </summary>
        public static ITelegramType0 CreateHermesTelegram()
        {
            return new HermesTelegram() 
            { 
                CheckSumCalculator = GetChkSumCalculator() 
            };
        }

        public static ITelegramType0 CreateTelegramType0()
        {
            return new TelegramType0Impl() 
            { 
                CheckSumCalculator = GetChkSumCalculator() 
            };
        }

        public static ICommandList CreateCommandList()
        {
            return new CommandListImpl();
        }

        /// <summary>
        /// maxDataSize is passed straight through to CommandListImpl.
        /// </summary>
        public static ICommandList CreateCommandList(int maxDataSize)
        {
            return new CommandListImpl(maxDataSize);
        }

        public static ICommand CreateCommand()
        {
            return new BaseCommand();
        }

        public static ICommand CreateCommand(IList<byte> commandData)
        {
            return new BaseCommand(commandData);
        }
    }
}

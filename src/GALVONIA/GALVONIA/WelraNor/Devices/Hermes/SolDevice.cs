using NLog;
using GALVONIA.Hermes.Basic;
using GALVONIA.WelraNor;
using GALVONIA.WelraNor.Devices;
using GALVONIA.WelraNor.Hermes;
using GALVONIA.WelraNor.Hermes.Bluetooth;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.DeviceService;
using GALVONIA.WelraNor.Hermes.FileIO;
using GALVONIA.WelraNor.Hermes.Logging;
using GALVONIA.WelraNor.Hermes.Messaging;
using GALVONIA.WelraNor.Hermes.Ordercard;
using GALVONIA.WelraNor.Protocol;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Utils.Hermes;
using System;
using System.Collections.Generic;
using Android = GALVONIA.WelraNor.Hermes.Android;
using Commands = GALVONIA.WelraNor.Hermes.Commands;
using Cryptography = GALVONIA.WelraNor.Hermes.Cryptography;
using DeviceService = GALVONIA.WelraNor.Hermes.DeviceService;
using FileIO = GALVONIA.WelraNor.Hermes.FileIO;
using Messaging = GALVONIA.WelraNor.Hermes.Messaging;
using Ordercard = GALVONIA.WelraNor.Hermes.Ordercard;
using Perform = GALVONIA.WelraNor.Hermes.Perform;

namespace GALVONIA.WelraNor.Devices.Hermes
{
    internal class SolDevice : HermesDevice, ISol
    {
        [Flags]
        internal enum HardwareOptions : uint
        {
            BluetoothAvailable = 0x0001,
            OrdercardAvailable = 0x0002,
            /// <summary>
            /// false == SolO, true == SolT
            /// </summary>
            SolT = 0x0004,
            MSRAvailable = 0x0008, //since Firmware 1.5
            NFCAvailable = 0x0010,
            HitagAvailable = 0x0020,
            BarcodeScannerAvailable = 0x0040
        }

        [Flags]
        internal enum Reserved0 : uint
        {
            SupportScripting = 0x0001,
            Emulation = 0x0002,
            RubiconEncryptedMSR = 0x0004
        }

        [Flags]
        internal enum DeviceConfig : short
        {
            FaxCCITT4CompressionSupported = 0x0001,
        }

        private Commands.DeviceEVENTSolPowerOn _pwOnData;

        private SolFeatures _features;


        #region Services
        private bool _enableOm7SecureMSR;

        /// <summary>
        /// Low-level Bluetooth service to be used by customers.
        /// Will be null, if not supported by the device.
        /// </summary>
        private IBluetooth _bluetooth;

        /// <summary>
        /// Low-level Ordercard service.
        /// </summary>
        private IOrdercard _ordercard;

        /// <summary>
        /// Low-level Perform service to be used by customers.
        /// </summary>
        private Perform.IScripting _scripting;

        /// <summary>
        /// Low-level Cryptography service.
        /// </summary>
        private Cryptography.ICryptography _cryptography;

        private LoggingService _logging;

        private bool _scriptingIsRunning;
        private SolDisplayType _displayType;

        /// <summary>
        /// Pointer to the MessagingImpl Facade Class
        /// </summary>
        private MessagingImpl _messaging;

        private static NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.WelraNor.Devices.Hermes.SolDevice");
        #endregion

        internal SolDevice(int serialNumber, IHermesComm comm)
            : base(GALVONIADeviceType.SOL, serialNumber, comm)
        {
        }

        private SolFeatures Features
        {
            get { return _features; }
        }


        public IBluetooth Bluetooth
        {
            get { return _bluetooth; }
        }


        public Ordercard.IOrdercard OrderCard { get { return _ordercard; } }
        /// <summary>
        /// Session ID of the current session
        /// </summary>
        public int SessionID
        {
            get { return _pwOnData.SessionID; }
        }

        /// <summary>
        /// Time in milliseconds of the current session. (SessionTimer)
        /// Is reset with every power on.
        /// </summary>
        public uint SessionTime
        {
            get { return _pwOnData.SessionTime; }
        }

        /// <summary>
        /// Low-level Perform service to be used by customers.
        /// </summary>
        internal Perform.IScripting ScriptingService
        {
            get { return this.Features.SupportsScripting ? _scripting : null; }
        }

        /// <summary>
        /// Check if the device supports a magnetic stripe card reader.
        /// </summary>
        public bool IsMSRReaderAvailable
        {
            get
            {
                bool msrAvailable = false;
                if (Features.SupportsCryptography)
                {
                    msrAvailable = (_pwOnData.HardwareOptions & HardwareOptions.MSRAvailable) != 0;
                }
                return msrAvailable;
            }
        }

        public bool IsNFCReaderAvailable
        {
            get { return (_pwOnData.HardwareOptions & HardwareOptions.NFCAvailable) != 0; }
        }


        public bool IsHitagReaderAvailable
        {
            get { return (_pwOnData.HardwareOptions & HardwareOptions.HitagAvailable) != 0; }
        }

        /// <summary>
        /// Determines whether [is om7 secure MSR enabled].
        /// </summary>
        /// <returns>
        /// 	<c>true</c> if [is om7 secure MSR enabled]; otherwise, <c>false</c>.
        /// </returns>
        internal bool IsOm7SecureMSREnabled { get { return _enableOm7SecureMSR; } set { _enableOm7SecureMSR = value; } }
        /// <summary>
        /// Determines whether [is om7 secure MSR available].
        /// </summary>
        /// <returns>
        /// 	<c>true</c> if [is om7 secure MSR available]; otherwise, <c>false</c>.
        /// </returns>
        internal bool IsOm7SecureMSRAvailable { get { return (_pwOnData.Reserved0Options & Reserved0.RubiconEncryptedMSR) != 0; } }

        public bool IsBarcodeScannerAvailable
        {
            get { return (_pwOnData.HardwareOptions & HardwareOptions.BarcodeScannerAvailable) != 0; }
        }

        /// <summary>
        /// Determines if the device is an emulator (true) or a real device (false)
        /// </summary>
        public override bool IsEmulation
        {
            get
            {
                return (_pwOnData.Reserved0Options & Reserved0.Emulation) == Reserved0.Emulation;
            }
        }

        /// <summary>
        /// When supported low-level Cryptography service.
        /// Will be null, if not supported by the device.
        /// </summary>
        public Cryptography.ICryptography Cryptography
        {
            get { return this.Features.SupportsCryptography ? _cryptography : null; }
        }

        /// <summary>
        /// Logging service;
        /// </summary>
        internal LoggingService Logging
        {
            get { return _logging; }
        }

        internal bool IsScriptingAvailable
        {
            get { return this.Features.SupportsScripting; }
        }

        private Boolean _firmwareUpgradeFailed;
        /// <summary>
        /// Determines whether Scriptiong can be disabled/enabled
        /// </summary>
        internal bool IsScriptingRunning
        {
            get { return _scriptingIsRunning; }
        }

        public SolDisplayType DisplayType
        {
            get { return _displayType; }
        }

        #region ISol service methods
        /// <summary>
        /// Restarts the sol and disconnects any XM6 connections.
        /// </summary>
        public void RestartSol()
        {
            Maintenance.RestartSol();
        }

        /// <summary>
        /// ResetUserApplication() in 2.1.5.
        /// Erases user files.
        /// </summary>
        public void EraseUserData()
        {
            Maintenance.EraseUserData();
        }
        #endregion


        /// <summary>
        /// Low-level messaging service to send and receive messages.
        /// </summary>
        public Messaging.IMessaging Messaging
        {
            get
            {
                if (Features.SupportsMessaging)
                {
                    return _messaging;
                }
                else
                    throw new NotSupportedException(string.Format("Messaging is not supported by the client. Version {0} or higher is required.", Features.MessagingMinVersion));
            }
        }

        public FileIO.IFileIO FileIO
        {
            get
            {
                return base.FileIO;
            }
        }

        public DeviceService.IDeviceService DeviceService
        {
            get
            {
                return base.DeviceService;
            }
        }

        #region ISol implementation
        internal override bool IsNewSession(DeviceEVENTPowerOn data)
        {
            if (_pwOnData == null)
                return true;
            return (_pwOnData.SessionID != ((DeviceEVENTSolPowerOn)(data)).SessionID);
        }

        internal override Boolean FirmwareUpgradeFailed
        {
            get
            {
                return _firmwareUpgradeFailed;
            }
        }

        protected override void ReceivedPowerOnOverride(DeviceEVENTPowerOn powerOnData)
        {
            _logger.Info("ReceivedPowerOnOverride start" +
                 " callingThread=" + System.Threading.Thread.CurrentThread.ManagedThreadId + "/" + System.Threading.Thread.CurrentThread.Name);

            if (powerOnData == null)
            {
                throw new ArgumentNullException("data");
            }

            if (powerOnData.DeviceType != HermesDeviceType.SOL)
            {
                throw new InvalidOperationException("A SOL device can only handle SOL powerOn information.");
            }

            _features = new SolFeatures(powerOnData.Version);
            base.ReceivedPowerOnOverride(powerOnData);

            if (_messaging != null)
            {
                /* if the constructor got called in the reverse we should have finished
                 * any ongoing operations by now. Otherwise things will fail miserablly.
                 */
                _messaging.Dispose();
            }

            //all service variables are now initialised
            _pwOnData = (DeviceEVENTSolPowerOn)powerOnData;

            #region Create services
            if ((_pwOnData.HardwareOptions & HardwareOptions.BluetoothAvailable) != 0)
            {
                if (_bluetooth == null)
                    _bluetooth = ServiceFactory.CreateBluetooth(this);
                else
                    ((BluetoothService)_bluetooth).Reset();
            }
            else if (_bluetooth != null)
            {
                ((BluetoothService)_bluetooth).Dispose();
                _bluetooth = null;
            }

            if (Features.SupportsMessaging)
            {
                this._messaging = new MessagingImpl(this);
            }

            if (Features.SupportsScripting)
            {
                _scripting = new Perform.ScriptingService(this);
                _scriptingIsRunning = Features.SupportsScripting && ((_pwOnData.Reserved0Options & Reserved0.SupportScripting) == Reserved0.SupportScripting);
            }

            _logging = new LoggingService(this);

            if ((this._pwOnData.HardwareOptions & HardwareOptions.OrdercardAvailable) != 0)
                _ordercard = new OrdercardImpl(this);
            else if (_ordercard != null)
            {
                _ordercard.Dispose();
                _ordercard = null;
            }

            _firmwareUpgradeFailed = (_pwOnData.Reserved0 & 0x0100) != 0;
            if (Features.SupportsCryptography)
                _cryptography = new Cryptography.CryptographyService(this, Features.IsCryptoBroken);
            else if (_cryptography != null)
                _cryptography = null;

            #endregion Create services

            SetVersion(_pwOnData.Version);

            Android = ServiceFactory.CreateAndroid(this);

            _displayType = SolDisplayType.SolO;
            if ((_pwOnData.HardwareOptions & HardwareOptions.SolT) != 0)
                _displayType = SolDisplayType.SolT;

            //prepare session start command
            //these must be the first two commands (required by firmware)
            if (Commands.CommandList != null)
                Commands.CommandList.Clear();
            Commands.AddCMDBlock((int)HermesService.DEVICE, 0, ProtocolFactory.CreateCommand(_pwOnData.BuildStartSessionCommand()));
            if (_pwOnData.Version >= new Version(1, 8))
                Commands.AddCMDBlock((int)HermesService.DEVICE, 0, ProtocolFactory.CreateCommand(BuildSetConfigCommand()));

            _logger.Info("ReceivedPowerOnOverride end" +
             " callingThread=" + System.Threading.Thread.CurrentThread.ManagedThreadId + "/" + System.Threading.Thread.CurrentThread.Name);
        }

        internal IList<Byte> BuildSetConfigCommand()
        {
            List<byte> data = new List<byte>(3);
            Int16 dc = 0;

            dc = (Int16)(dc | (Int16)DeviceConfig.FaxCCITT4CompressionSupported);

            data.Add((byte)DeviceCommandType.CMDsolSetConfig);
            data.AddRange(FromToBytes.Int16ToBytes(dc));

            return data;
        }

        /// <summary>
        /// Was used for internal purposes in past firmware versions and was examined in verify checksum.
        /// Some implementations still examine Reserved1 to be zero.
        /// </summary>
        public Int32 ResourceChecksum
        {
            get { return _pwOnData.ResourceChecksum; }
        }

        public Int32 DataChecksum
        {
            get { return _pwOnData.DataChecksum; }
        }

        public UInt16 UserAppsChecksum
        {
            get { return (UInt16)(_pwOnData.Reserved1 & 0xffff); }
        }

        public override HermesManager.ConnectionType ConnectionType
        {
            get
            {
                return _pwOnData.ConnectionType;
            }
        }

        Android.IAndroid ISol.Android
        {
            get { return Android; }
        }

        IMacros ISol.Macros
        {
            get
            {
                return Macros;
            }
        }
        #endregion

        #region IDevice implementation

        public override void Dispose()
        {
            _logger.Info("Dispose start" +
             " callingThread=" + System.Threading.Thread.CurrentThread.ManagedThreadId + "/" + System.Threading.Thread.CurrentThread.Name);

            if (_bluetooth != null)
                ((BluetoothService)_bluetooth).Dispose();

            if (_messaging != null)
                _messaging.Dispose();

            if (_ordercard != null)
                _ordercard.Dispose();

            if (_scripting != null)
                ((Perform.ScriptingService)_scripting).Dispose();

            base.Dispose();

            _logger.Info("Dispose end" +
                " callingThread=" + System.Threading.Thread.CurrentThread.ManagedThreadId + "/" + System.Threading.Thread.CurrentThread.Name);
        }
        #endregion IDevice implementation

        #region Data decoding
        protected override bool ProcessCommandsBlock(RawCommandBlock block)
        {
            bool processed = base.ProcessCommandsBlock(block);

            //send on to bluetooth service
            if (_bluetooth != null)
                processed |= ((BluetoothService)_bluetooth).DecodeReceivedComandBlock(block);

            //pass to Scripting service
            if (_scripting != null)
                processed |= ((Perform.ScriptingService)_scripting).DecodeReceivedComandBlock(block);

            // pass to logging service
            if (_logging != null)
                processed |= _logging.DecodeReceivedComandBlock(block);

            //pass to cryptography service
            if (_cryptography != null)
                processed |= ((Cryptography.CryptographyService)_cryptography).DecodeReceivedComandBlock(block);

            return processed;
        }
        #endregion
    }
}

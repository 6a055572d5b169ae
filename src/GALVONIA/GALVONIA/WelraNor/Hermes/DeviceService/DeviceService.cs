/*
 * Exposes a Hermes device's device-level service. It adds sub-commands for flip, power and button
 * events, the ordercard reader and friendly exceptions, and hands out reader subsystems kept in
 * one type-keyed container. The status bar and battery are registered in the constructor. The MSR,
 * NFC, Hitag and bar code reader are created on first access, and only when the device reports
 * that reader. Incoming command blocks arrive through the base class's ReceivedCommandBlock event
 * and are routed by block ID, either to this service's own sub-command handler or to the matching
 * subsystem's HandleSubsystemCommand. Reset drops event subscribers and resets the ordercard and
 * every registered subsystem.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Threading;
using NLog;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.BarcodeScanner;
using GALVONIA.WelraNor.Hermes.Ordercard;
using GALVONIA.WelraNor.Hermes.Sol2.DeviceService;
using GALVONIA.WelraNor.Hermes.Hitag;
using GALVONIA.WelraNor.Devices.Hermes;
using GALVONIA.WelraNor.ProtocolLayer;

namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    internal class DeviceService : ServiceBase, IDeviceService
    {
        private Ordercard _ordercard;

        /// <summary>
        /// Holds one instance per subsystem interface type. The lazy getters and the block-ID
        /// routing both look subsystems up by interface type, so the type passed to AddInstance
        /// must be the same one passed to GetInstance.
        /// </summary>
        IocManager<SubSystem> _subSystems = new IocManager<SubSystem>();

        internal enum DevCmds : int
        {
            START_SESSION = 1
        }


        public DeviceService(HermesDevice target)
            : base((IHermesDevice)target, HermesService.DEVICE)
        {
            // Every block received by the base service flows through
            // DeviceService_ReceivedCommandBlock, the single entry point here for device replies
            // and events.
            ReceivedCommandBlock += new EventHandler<ReceivedCommandBlockEventArgs>(DeviceService_ReceivedCommandBlock);
            _ordercard = new Ordercard(target);
            // Status bar and battery are registered eagerly, so their getters and the routing for
            // block IDs 1 and 4 find an instance from construction on; the other readers are added
            // lazily.
            _subSystems.AddInstance(typeof(IStatusBar), new StatusBar(this));
            _subSystems.AddInstance(typeof(IBattery), new Battery(this.Device));
        }

        public event EventHandler<FlipStateChangedEventArgs> FlipStateChanged;

        public event EventHandler<PowerStateChangedEventArgs> PowerStateChanged;

        public IStatusBar StatusBar { get { return _subSystems.GetInstance(typeof(IStatusBar)) as IStatusBar; } }

        public IPlainMSR MSR {
            get {
                // The MSR capability is checked only while no instance exists; once created, later
                // reads return the cached instance without consulting the device again.
                if (!_subSystems.Contains(typeof(IPlainMSR)))
                {
                    if (((ISol)(object)Device).IsMSRReaderAvailable) {
                        _subSystems.AddInstance(typeof(IPlainMSR), new PlainMSR(Device));
                    }
                    else {
                        throw new InvalidOperationException("Device " + Device.SerialNumber + " has no MSR-reader!");
                    }
                }
                return _subSystems.GetInstance(typeof(IPlainMSR)) as IPlainMSR;
            }
        }

        public INFC NFC 
        {
            get
            {
                // Same lazy pattern as MSR: the NFC capability is checked only on the access that
                // creates the instance.
                if (!_subSystems.Contains(typeof(INFC)))
                {
                    if (((ISol)(object)Device).IsNFCReaderAvailable) {
                        _subSystems.AddInstance(typeof(INFC), new NFC(Device));
                    }
                    else {
                        throw new InvalidOperationException("Device " + Device.SerialNumber + " has no NFC-reader!");
                    }
                }
                return _subSystems.GetInstance(typeof(INFC)) as INFC;
            }
        }

        public IHitag Hitag
        {
            get
            {
                // Unlike MSR and NFC, the Hitag capability is checked on every read, before the
                // cached instance is looked up.
                if (!((ISol)(object)Device).IsHitagReaderAvailable)
                {
                    throw new InvalidOperationException("Device " + Device.SerialNumber + " has no Hitag-reader!");
                }

                if (!_subSystems.Contains(typeof(IHitag)))
                {
                    _subSystems.AddInstance(typeof(IHitag), new Hitag(Device));
                }

                return _subSystems.GetInstance(typeof(IHitag)) as IHitag;
            }
        }

        public GALVONIA.WelraNor.Hermes.BarcodeScanner.IBarcodeScanner BarcodeScanner
        {
            get
            {
                // The bar code scanner capability is also checked on every read, before creating
                // or returning the cached instance.
                if (!((ISol)(object)Device).IsBarcodeScannerAvailable)
                {
                    throw new InvalidOperationException("Device " + Device.SerialNumber + " has no bar code scanner!");
                }

                if (!_subSystems.Contains(typeof(GALVONIA.WelraNor.Hermes.BarcodeScanner.IBarcodeScanner)))
                {
                    _subSystems.AddInstance(typeof(GALVONIA.WelraNor.Hermes.BarcodeScanner.IBarcodeScanner), new GALVONIA.WelraNor.Hermes.BarcodeScanner.BarcodeScanner(Device));
                }

                return _subSystems.GetInstance(typeof(GALVONIA.WelraNor.Hermes.BarcodeScanner.IBarcodeScanner)) as GALVONIA.WelraNor.Hermes.BarcodeScanner.IBarcodeScanner;
            }
        }

        public IBattery Battery { get { return _subSystems.GetInstance(typeof(IBattery)) as IBattery; } }

        public void EnableFlipStateEvents()
        {
            // Builds a one-byte payload 0x03 and adds it as a command block for the DEVICE service
            // with ID 0.
            List<byte> subCmd = new List<byte>();
            subCmd.Add((byte)0x03);
            Device.Commands.AddCMDBlock((byte)HermesService.DEVICE, (byte)0x00, false,
                                        ProtocolFactory.CreateCommand(subCmd)
                                        );
        }

        public void EnablePowerStateEvents()
        {
            // Same shape as EnableFlipStateEvents, with payload byte 0x02.
            List<byte> subCmd = new List<byte>();
            subCmd.Add((byte)0x02);
            Device.Commands.AddCMDBlock((byte)HermesService.DEVICE, (byte)0x00, false,
                                        ProtocolFactory.CreateCommand(subCmd)
                                        );
        }
        public void EnableGalvonia7ButtonsEvents(params Galvonia7ButtonEventType[] types)
        {
            List<byte> subCmd = new List<byte>();
            subCmd.Add((byte)0x04);
            // Each requested type sets the bit at its enum value, and the mask is sent low byte
            // first, so only bits 0 to 15 reach the device. Example: types with values 0 and 9
            // give flags 0x0201, sent as 0x01 then 0x02; no types give 0x00, 0x00.
            int flags = 0;
            foreach (Galvonia7ButtonEventType type in types)
            {
                flags |= (1 << (int)type);
            }
            subCmd.Add((byte)(flags & 0xFF));
            subCmd.Add((byte)((flags >> 8) & 0xFF));
            Device.Commands.AddCMDBlock((byte)HermesService.DEVICE, (byte)0x00, false,
                                        ProtocolFactory.CreateCommand(subCmd)
                                        );
        }

        public event EventHandler<Galvonia7ButtonStateChangedEventArgs> Galvonia7ButtonStateChanged;

        public Ordercard Ordercard
        {
            get { return _ordercard; }
        }

        public void SetFriendlyException()
        {
            // Unlike the other commands, this one is built with HermesCommandBuilder and appended
            // directly to CommandList, with payload 0x20.
            Device.Commands.CommandList.Add(HermesCommandBuilder.CreateCMDBlock(HermesService.DEVICE, (byte)0x00, new byte[] { 0x20 }));
        }

        private void DeviceService_ReceivedCommandBlock(object sender, ReceivedCommandBlockEventArgs e)
        {
            // The block ID selects the target: the DEVICE service value goes to this service's own
            // handler, and IDs 1 to 6 go to the subsystem registered under the matching interface.
            // Any other ID is ignored.
            switch (e.Block.ID)
            { // Check in which subsystem this command is used
                case (byte)HermesService.DEVICE:
                    HandleServiceCommandBlock(e.Block);
                    break;
                case 1:
                    _subSystems.GetInstance(typeof(IStatusBar)).HandleSubsystemCommand(e.Block.CommandData);
                    break;
                case 2:
                    _subSystems.GetInstance(typeof(IPlainMSR)).HandleSubsystemCommand(e.Block.CommandData);
                    break;
                case 3:
                    _subSystems.GetInstance(typeof(INFC)).HandleSubsystemCommand(e.Block.CommandData);
                    break;
                case 4:
                    _subSystems.GetInstance(typeof(IBattery)).HandleSubsystemCommand(e.Block.CommandData);
                    break;
                case 5:
                    _subSystems.GetInstance(typeof(IHitag)).HandleSubsystemCommand(e.Block.CommandData);
                    break;
                case 6:
                    _subSystems.GetInstance(typeof(GALVONIA.WelraNor.Hermes.BarcodeScanner.IBarcodeScanner)).HandleSubsystemCommand(e.Block.CommandData);
                    break;
            }
        }

        /// <summary>
        /// Used only for the start and end trace lines of HandleServiceCommandBlock.
        /// </summary>
        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.Hermes.Device.DeviceService.DeviceService");

        private void HandleServiceCommandBlock(ICommandBlock cmdBlock)
        {
            _logger.Info("HandleServiceCommandBlock start callingThread=" + Thread.CurrentThread.ManagedThreadId + "/" + Thread.CurrentThread.Name);

            // Byte 0 of the command data is the sub-command. For the three state events, byte 1
            // carries the new value and is cast straight to the event's enum.
            byte subCmd = cmdBlock.CommandData[0]; // get subCmdID
            switch (subCmd)
            {
                case (byte)DeviceEvent.POWER_ON:
                    // Power-on data is built by the factory, parsed from the same block, and
                    // handed to the HermesDevice rather than raised as an event here.
                    DeviceEVENTPowerOn data = DeviceEVENTPowerOnFactory.BuildPWOnData(cmdBlock);
                    data.Parse(cmdBlock);
                    ReceivedPowerOn(data);
                    break;
                case (byte)DeviceEvent.GALVONIA7_BUTTON_STATE_CHANGED :
                    // Each state event fires only when it has subscribers, and runs inside an
                    // EventLogger scope named after the service and the event.
                    if (Galvonia7ButtonStateChanged != null)
                    {
                        using (EventLogger.EventScope("DeviceService", "Galvonia7ButtonStateChanged"))
                        {
                            Galvonia7ButtonStateChanged(this, new Galvonia7ButtonStateChangedEventArgs((Galvonia7ButtonEventType)cmdBlock.CommandData[1]));
                        }
                    }
                    break;
                case (byte)DeviceEvent.FLIP_STATE_CHANGED:
                    if (FlipStateChanged != null)
                    {
                        using (EventLogger.EventScope("DeviceService", "FlipStateChanged"))
                        {
                            FlipStateChanged(this, new FlipStateChangedEventArgs((FlipState)cmdBlock.CommandData[1]));
                        }
                    }
                    break;
                case (byte)DeviceEvent.POWER_STATE_CHANGED:
                    if (PowerStateChanged != null)
                    {
                        using (EventLogger.EventScope("DeviceService", "PowerStateChanged"))
                        {
                            PowerStateChanged(this, new PowerStateChangedEventArgs((PowerState)cmdBlock.CommandData[1]));
                        }
                    }
                    break;
                case (byte)DeviceEvent.ENABLE_ORDERCARD_RESULT:
                    _ordercard.HandleCommandBlock(cmdBlock);
                    break;
                // Any unlisted sub-command throws, so the exception leaves the
                // ReceivedCommandBlock handler and reaches whatever raised that event.
                default:
                    throw new Exception("Unknown command in DeviceService command block received. cmd=0x" + subCmd.ToString("X02"));

            }
            _logger.Info("HandleServiceCommandBlock end callingThread=" + Thread.CurrentThread.ManagedThreadId + "/" + Thread.CurrentThread.Name);
        }

        private void ReceivedPowerOn(DeviceEVENTPowerOn data)
        {
            ((HermesDevice)Device).OnReceivedPowerOn(data);
        }

        /// <summary>
        /// Clears the subscribers of this service's three state events and resets the status bar
        /// and ordercard. It then resets every subsystem in the container, including readers
        /// created lazily.
        /// </summary>
        internal void Reset()
        {
            FlipStateChanged = null;
            PowerStateChanged = null;
            ((StatusBar)StatusBar).Reset();
            if(_ordercard != null)
            {
                _ordercard.Reset();
            }
            Galvonia7ButtonStateChanged = null;

            foreach (var pair in _subSystems)
            {
                pair.Value.Reset();
            }
        }
    }
}

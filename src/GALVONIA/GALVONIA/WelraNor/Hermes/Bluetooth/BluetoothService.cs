/*
 * Handles the device's Bluetooth service: it requests the list of Bluetooth subsystems, rebuilds
 * its objects from the reply and routes later telegrams to them by subsystem ID. The constructor
 * subscribes to incoming command blocks for this service and to the device's PreSaveCommandBlocks
 * event, which it forwards to every subsystem so they can queue their pending commands before the
 * device saves its blocks. Outgoing requests are added to the device's command list as blocks with
 * ID 0. Incoming blocks with ID 0 carry service-level data, and any other ID names a subsystem.
 * Only belt printers are turned into objects; other device types are logged and skipped.
 */
using GALVONIA.Hermes.Basic;
using GALVONIA.WelraNor.Devices.Hermes;
using GALVONIA.WelraNor.Hermes.Commands;
using System;
using System.Collections.Generic;
using System.Text;
using NLog;

namespace GALVONIA.WelraNor.Hermes.Bluetooth
{
    /// <summary>
    /// This service class is the bluetooth-service of the esr.
    /// (e.g. handles the command-blocks which target service #3)
    /// </summary>
    internal class BluetoothService : ServiceBase, IBluetooth
    {
        private ISol _device;
        /// <summary>
        /// Callback for the pending list request; non-null means a request is outstanding.
        /// </summary>
        private BluetoothServiceListReceived _blueToothServiceListReceivedCallback;
        /// <summary>
        /// Subsystems from the last list reply; replaced as a whole on each reply and emptied by
        /// Reset.
        /// </summary>
        private List<BaseBlueToothService> _bluetoothDevices = new List<BaseBlueToothService>();
        private bool _printerProgressEnabled = true;
        private static Logger _logger = LogManager.GetLogger(typeof(BluetoothService).ToString());

        public BluetoothService(ISol target)
            : base(target, HermesService.BLUETOOTH)
        {
            ReceivedCommandBlock += new EventHandler<ReceivedCommandBlockEventArgs>(bluetooth_ReceivedCommandBlock);
            ((HermesDevice)target).PreSaveCommandBlocks += new EventHandler(target_PreSaveCommandBlocks);
            _device = target;
        }

        private void target_PreSaveCommandBlocks(object sender, EventArgs e)
        {
            foreach (BaseBlueToothService baseService in _bluetoothDevices)
            {
                // Lets each subsystem, such as a belt printer, add its pending commands before the
                // blocks are saved.
                baseService.PreSaveCommandBlocks();
            }
        }

        // Implements IBluetooth
        public IList<IBTService> BTServices
        {
            get
            {
                // Builds a new list on each read, so callers can change it without affecting the
                // subsystems held here.
                List<IBTService> list = new List<IBTService>(_bluetoothDevices.Count);
                foreach (IBTService service in _bluetoothDevices)
                {
                    list.Add(service);
                }
                return list;
            }
        }

        public bool PrinterProgressEnabled
        {
            get
            {
                return _printerProgressEnabled;
            }
            set
            {
                // The device command [0x02, 1 or 0] is queued only when the value changes; setting
                // the same value twice sends nothing.
                if (value != _printerProgressEnabled)
                {
                    _printerProgressEnabled = value;
                    Device.Commands.CommandList.Add(HermesCommandBuilder.CreateCMDBlock(HermesService.BLUETOOTH, 0, new byte[] { 0x02, (byte)(_printerProgressEnabled ? 0x01 : 0x00) }));
                }
            }
        }

        internal void Reset()
        {
            _blueToothServiceListReceivedCallback = null;
            // Resets the flag locally without sending a command, so a following set to false is
            // sent to the device.
            _printerProgressEnabled = true;
            foreach (BaseBlueToothService service in _bluetoothDevices)
            {
                service.Reset();
            }
            _bluetoothDevices.Clear();
        }

        /// <summary>
        /// Requests the list of all devices, known to the esr-BluetoothService.
        /// </summary>
        /// <param name="callback">A delegate, called when the answer arrived.</param>
        public void GetBTServices(BluetoothServiceListReceived callback)
        {
            // Only one request may be outstanding; the callback is cleared when the reply has been
            // processed.
            if (_blueToothServiceListReceivedCallback != null)
            {
                throw new InvalidOperationException("GetBluetoothServiceList is called twice before response came!");
            }
            _blueToothServiceListReceivedCallback = callback;
            // request the belt printer parameters only if the firmware supports it because devices with older firmwares return with an error
            if (Device.Version >= new Version(1, 28, 2, 0))
            {
                // Command 0x03 asks for the list with extended information (flags and name), and
                // older firmware gets 0x01; the receive handler accepts both reply codes 0x02 and
                // 0x03.
                Device.Commands.CommandList.Add(HermesCommandBuilder.CreateCMDBlock(HermesService.BLUETOOTH, 0, new byte[] { 0x03 }));
            }
            else
            {
                Device.Commands.CommandList.Add(HermesCommandBuilder.CreateCMDBlock(HermesService.BLUETOOTH, 0, new byte[] { 0x01 }));
            }
        }

        private void bluetooth_ReceivedCommandBlock(object sender, ReceivedCommandBlockEventArgs e)
        {
            StringBuilder sb = new StringBuilder("Received: ");
            // Logs the raw payload as hex in rows of ten bytes, each row prefixed with its offset
            // in hex.
            for (int i = 0; i < e.Block.Commands.RawData.Length; i += 10)
            {
                sb.Append(i.ToString("x2") + ": ");
                for (int j = 0; j < 10; j++)
                {
                    if (i + j < e.Block.Commands.RawData.Length)
                    {
                        if (j != 0)
                        {
                            sb.Append(' ');
                        }
                        sb.Append(e.Block.Commands.RawData[i + j].ToString("x2"));
                    }
                }
                _logger.Debug(sb.ToString());
            }
            if (e.Block.ID == 0)
            {
                // Command for bluetooth-service
                byte[] data = e.Block.Commands.RawData;
                byte cmd = data[0];
                if (cmd == 0x02 || cmd == 0x03)
                {
                    // Bluetooth-Info
                    int pos = 1;
                    // Reply layout: a count byte, then for each device an Int16 ID and an Int16
                    // type, plus a flags byte and a string name when the reply code is 0x03.
                    int numBluetoothDevices = data[pos++];

                    foreach(BaseBlueToothService service in _bluetoothDevices)
                    {
                        // Previous subsystem objects are marked unusable before being dropped,
                        // since callers may still hold them through BTServices.
                        service.StopUsage();
                    }
                    _bluetoothDevices.Clear();

                    for (int i = 0; i < numBluetoothDevices; i++)
                    {
                        byte flags = 0;
                        string deviceName = null;

                        short bluetoothDeviceId = FromToBytes.BytesToInt16(data, ref pos);
                        BTServiceType bluetoothDeviceType = (BTServiceType)FromToBytes.BytesToInt16(data, ref pos);

                        // read extended info
                        if (data[0] == (byte)0x03)
                        {
                            flags = data[pos++];
                            deviceName = FromToBytes.BytesToString(data, ref pos);
                        }
                   
                        if (bluetoothDeviceType == BTServiceType.BELTPRINTER)
                        {
                            _bluetoothDevices.Add(new BeltPrinter(_device, this, bluetoothDeviceId, flags, deviceName));
                            continue;
                        }
                        // Unknown types are skipped after their bytes have been read, so parsing
                        // of the following entries stays aligned.
                        _logger.Error("Unhandled Bluetooth-device-type " + ((short)bluetoothDeviceType).ToString("X") + " received in the Bluetooth Service");
                    }
                    if (_blueToothServiceListReceivedCallback != null)
                    {
                        // The callback runs after the new list is in place and is then cleared; a
                        // reply arriving without a request still rebuilds the list but calls
                        // nothing.
                        _blueToothServiceListReceivedCallback();
                        _blueToothServiceListReceivedCallback = null;
                    }
                }
                else
                {
                    _logger.Error("Unhandled command " + data[0].ToString("X") + " received in the Bluetooth Service");
                }
            }
            else
            {
                BaseBlueToothService theMatchingDevice = null;
                // The first subsystem whose ID matches the block ID receives the telegram; blocks
                // for unknown IDs are only logged.
                foreach (BaseBlueToothService device in _bluetoothDevices)
                {
                    if (device.ID == e.Block.ID)
                    {
                        theMatchingDevice = device;
                        break;
                    }
                }
                if (theMatchingDevice == null)
                {
                    _logger.Error("A telegram for the nonexistent Bluetooth subsystem with ID " + e.Block.ID + " has been received.");
                }
                else
                {
                    theMatchingDevice.ClientTelegramReceived(e.Block);
                }
            }
        }
    }
}

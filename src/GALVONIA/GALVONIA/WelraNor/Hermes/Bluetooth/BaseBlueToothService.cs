using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.Basic;

namespace GALVONIA.WelraNor.Hermes.Bluetooth
{
    /// <summary>
    /// This is a common base class for all bluetooth services.
    /// </summary>
    internal abstract class BaseBlueToothService : IBTService
    {
        private BluetoothService _bluetoothService;
        private int _subSystemId;
        private bool thisIsUsable = true;

        // Extra info
        private bool _hasExtendedInformation;
        protected byte _flags;
        private string _deviceName;

        internal BaseBlueToothService(BluetoothService bluetoothService, int subSystemId)
        {
            _bluetoothService = bluetoothService;
            _subSystemId = subSystemId;
        }

        internal BaseBlueToothService(BluetoothService bluetoothService, int subSystemId, byte flags, string deviceName)
        {
            _bluetoothService = bluetoothService;
            _subSystemId = subSystemId;
            _hasExtendedInformation = true;
            _flags = flags;
            _deviceName = deviceName;
        }

        // The corresponding bluetooth-service
        protected IBluetooth BluetoothService
        {
            get { return _bluetoothService; }
        }

        protected bool ThisIsUsable
        {
            get { return thisIsUsable; }
        }

        internal virtual void ClientTelegramReceived(ICommandBlock commandBlock)
        {

        }

        internal virtual void Reset()
        {

        }

        internal virtual void StopUsage()
        {
            thisIsUsable = false;
        }

        /// <summary>
        /// This is called by the <see cref="BluetoothService"/> before the <see cref="GALVONIA.WelraNor.Devices.Hermes.HermesDevice.PreSaveCommandBlocks"/>-event is fired.
        /// Derived services may put in some code here.
        /// (e.g. the <see cref="BeltPrinter"/> writes pending commands into their command blocks)
        /// </summary>
        internal abstract void PreSaveCommandBlocks();

        // Properties from IBTService
        public virtual BTServiceType BTServiceType
        {
            get { return BTServiceType.UNKNOWN; }
        }

        public int ID
        {
            get { return _subSystemId; }
        }

        public bool HasExtendedInformation
        {
            get { return _hasExtendedInformation; }
        }

        public string DeviceName
        {
            get { return _deviceName; }
        }
    }
}

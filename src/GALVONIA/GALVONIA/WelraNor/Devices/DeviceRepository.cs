using System;
using System.Collections;
using System.Collections.Generic;
using System.Threading;
using NLog;

using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Devices.Classic;
using GALVONIA.WelraNor.RalraRia;


namespace GALVONIA.WelraNor.Devices
{
    /// <summary>
    /// Represents the internal device repository.
    /// The device repository has to be managed by one thread. DeviceRepository does not check if this requirement is fulfilled.
    /// </summary> 
    internal class DeviceRepository : IEditableDeviceRepository
    {
        private static Logger _logger = LogManager.GetCurrentClassLogger();

        /// <summary>
        /// a wrapper class for device management inside the repository.
        /// </summary>
        private class DeviceRepositoryItem
        {
            internal bool IsConnectedOverEthernet;
            internal readonly IDevice Device;

            public DeviceRepositoryItem(IDevice device, bool isConnectedOverEthernet)
            {
                this.Device = device;
                this.IsConnectedOverEthernet = isConnectedOverEthernet; 
            }
        }

        /// <summary>
        /// The collection of devices
        /// key = the device's serial number
        /// </summary>
        private readonly Dictionary<int, DeviceRepositoryItem> _devices = new Dictionary<int, DeviceRepositoryItem>();
        private bool _isConnected = false;
        private bool _enableOm7SecureMSR;

        /// <summary>
        /// Informs the caller that the DeviceRepository has created a new device.
        /// </summary>
        public event EventHandler<DeviceEventArgs> NewDevice;


        /// <summary>
        /// Informs the caller that a device has been removed.
        /// </summary>
        public event EventHandler<DeviceEventArgs> DeviceRemoved;

        /// <summary>
        /// Informs the caller that an error occured in the repository.
        /// </summary>
        public event EventHandler<ErrorProviderEventArgs> ErrorProvider;

        private readonly IDeviceFactory _deviceFactory;

        /// <summary>
        /// Reference to the thread used to manage the repository
        /// </summary>
        private Thread _modifyingThread;

        /// <summary>
        /// Provides the input synchronization context to schedule processing of the telegrams retrieved form <see cref="Comm"/>
        /// </summary>
        private IInputDataSynchronizationContext _inputContext;

        /// <summary>
        /// Reference to the object realizing the input/output functionality.
        /// </summary>
        private IOMComm _comm;

        private Utils.Hermes.IHermesComm _hermesCommunication;

        /// <summary>
        /// This type can not be directly created. Use the DeviceManagementFactory.
        /// </summary>
        /// <param name="deviceFactory">An IDeviceFactory to create new instances of IDevice</param>
        /// <param name="omComm">An object, implementing the input and output.</param>
        /// <param name="context">An input synchronization context to schedule telegram processing. If null the context is directly used.</param>
        /// <param name="hComm">The communication API to HERMES devices and OM7/OM6-PDA</param>
        /// <param name="enableOm7SecureMSR">Flag, which configures if the support of OM7 secure MSR devices is enabled (default = false: no OM7 secure device support)</param>
        internal DeviceRepository(IDeviceFactory deviceFactory, IOMComm omComm, Utils.Hermes.IHermesComm hComm, IInputDataSynchronizationContext context, bool enableOm7SecureMSR = false)
        {
            _deviceFactory = deviceFactory;
            Comm = omComm;
            HermesComm = hComm;
            _enableOm7SecureMSR = enableOm7SecureMSR;

            _inputContext = context;
            if (_inputContext != null)
            {
                _inputContext.ErrorProvider += new EventHandler<ErrorProviderEventArgs>(_inputContext_ErrorProvider);
            }
        }

        /// <summary>
        /// This type can not be directly created. Use the DeviceManagementFactory.
        /// </summary>
        /// <param name="deviceFactory">An IDeviceFactory to create new instances of IDevice</param>
        /// <param name="omComm">An object, implementing the input and output.</param>
        /// <param name="hComm">The communication API to HERMES devices and OM7/OM6-PDA</param>
        /// <param name="enableOm7SecureMSR">Flag, which configures if the support of OM7 secure MSR devices is enabled (default = false: no OM7 secure device support)</param>
        internal DeviceRepository(IDeviceFactory deviceFactory, IOMComm omComm, Utils.Hermes.IHermesComm hComm, bool enableOm7SecureMSR = false) 
            : this(deviceFactory, omComm, hComm, new ProtocolLayer.InputDataSynchronizationContext(), enableOm7SecureMSR)
        {
        }

        /// <summary>
        /// In the case of an error rethrows the exception
        /// </summary>
        /// <param name="sender">unused</param>
        /// <param name="e">The event args, containing the exception</param>
        private void _inputContext_ErrorProvider(object sender, ErrorProviderEventArgs e)
        {
            throw e.Exception;
        }

        private void omComm_Connected(object sender, EventArgs e)
        {
            _isConnected = true;
        }

        private void omComm_ConnectingStateChanged(object sender, ConnectingEventArgs e)
        {
            // ignored
        }

        private void _comm_ConnectionLost(object sender, EventArgs e)
        {
            _isConnected = false;
            ClearOMNetworkDevices();
        }

        private void ClearOMNetworkDevices()
        {
            List<IDevice> list = new List<IDevice>();
            foreach (DeviceRepositoryItem item in _devices.Values)
            {
                if (!item.IsConnectedOverEthernet)
                {
                    list.Add(item.Device);
                }
            }
            foreach (IDevice dev in list)
            {
                RemoveDevice(dev.SerialNumber);
            }
        }

        /// <summary>
        /// Gets a reference for the device factory instance.
        /// </summary>
        internal IDeviceFactory DeviceFactory { get { return _deviceFactory; } }

        /// <summary>
        /// Gets a reference to the used input/output instance.
        /// </summary>
        public IOMComm Comm
        {
            get
            {
                return _comm;
            }
            internal set
            {
                if (_comm != value)
                {
                    if (_comm != null)
                    {
                        _comm.ReceivedTelegram -= new EventHandler<ReceivedTelegramEventArgs>(_input_ReceivedTelegram);
                        _comm.Connected -= new EventHandler(omComm_Connected);
                        _comm.ConnectingStateChanged -= new ConnectingEventHandler(omComm_ConnectingStateChanged);
                        _comm.ConnectionLost -= new EventHandler(_comm_ConnectionLost);
                    }

                    _comm = value;

                    if (_comm != null)
                    {
                        _comm.ReceivedTelegram += new EventHandler<ReceivedTelegramEventArgs>(_input_ReceivedTelegram);
                        _comm.Connected += new EventHandler(omComm_Connected);
                        _comm.ConnectingStateChanged += new ConnectingEventHandler(omComm_ConnectingStateChanged);
                        _comm.ConnectionLost += new EventHandler(_comm_ConnectionLost);
                    }
                }
            }
        }

        /// <summary>
        /// Gets a reference to the used Hermes input/output interface.
        /// </summary>
        public Utils.Hermes.IHermesComm HermesComm
        {
            get
            {
                return _hermesCommunication;
            }
            internal set
            {
                if (_hermesCommunication != null)
                {
                    _hermesCommunication.Received -= new EventHandler<Utils.Hermes.CommandBlocksReceivedEventArgs>(_hermesCommunication_Received);
                }

                _hermesCommunication = value;

                if (_hermesCommunication != null)
                {
                    _hermesCommunication.Received += new EventHandler<Utils.Hermes.CommandBlocksReceivedEventArgs>(_hermesCommunication_Received);
                }
            }
        }

        private void _hermesCommunication_Received(object sender, Utils.Hermes.CommandBlocksReceivedEventArgs e)
        {
            if(_inputContext != null)
            {
                _inputContext.PostCommandBlocks(new CommandBlocksReceivedCallback(ReceivedCommandBlocks), e.SourceId, e.CommandBlocks);
            }
            else
            {
                ReceivedCommandBlocks(e.SourceId, e.CommandBlocks);
            }
        }

        private void ReceivedCommandBlocks(int sourceId, IEnumerable<Utils.Hermes.RawCommandBlock> commandBlocks)
        {
            IDevice device = this[sourceId];
            if(device == null)
            {
                device = new GALVONIA.WelraNor.Devices.Hermes.SolDevice(sourceId, HermesComm);

                (device as GALVONIA.WelraNor.Devices.Hermes.SolDevice).IsOm7SecureMSREnabled = _enableOm7SecureMSR;
                (device as GALVONIA.WelraNor.Devices.Hermes.HermesDevice).CommandsInterface = CommandSequenceBuilder.CreateCommandBuilder(device);

                AddNewDevice(device, true);
                (device as GALVONIA.WelraNor.Devices.Hermes.HermesDevice).OnReceived(commandBlocks);

                DeviceRepositoryItem repositoryItem = _devices[device.SerialNumber];
                (device as GALVONIA.WelraNor.Devices.Hermes.SolDevice).ReceivedPowerOn +=
                    (object sender, EventArgs args) => repositoryItem.IsConnectedOverEthernet = (sender as GALVONIA.WelraNor.Devices.Hermes.SolDevice).ConnectionType ==
                               HermesManager.ConnectionType.IP;
            }
        }

        /// <summary>
        /// Retrieves the device corresponding to the specified serial number form the repository.
        /// </summary>
        /// <param name="serialNumber">The serial number to identify the requested device.</param>
        /// <returns>Reference to the requested device or null when the device is not known.</returns>
        public IDevice this[int serialNumber]
        {
            get
            {
                if (_devices.ContainsKey(serialNumber))
                    return _devices[serialNumber].Device;
                else
                    return null;
            }
        }

        /// <summary>
        /// Gets a list of all devices inside the <see cref="DeviceRepository"/>
        /// </summary>
        internal List<IDevice> Devices
        {
            get
            {
                List<IDevice> list = new List<IDevice>();

                foreach (DeviceRepositoryItem item in _devices.Values)
                {
                    list.Add(item.Device);
                }

                return list; 
            }
        }

        /// <summary>
        /// This method adds a new OM-device into the list of internal devices.
        /// Is automatically called when the device detects a new, unknown device on the network.
        /// </summary>
        /// <param name="dev">The (new) device, that has to be inslclude into the repository</param>
        internal void AddNewDevice(IDevice dev)
        {
            AddNewDevice(dev, false);
        }

        /// <summary>
        /// This method adds a new OM-device into the list of internal devices.
        /// Will called directly, if the constructor is instantiating an new OMDevice.
        /// </summary>
        /// <param name="dev">The (new) device, that has to be inslclude into the repository</param>
        /// <param name="isOverEthernet">A flag, which indicates that the item is connected over ethernet or IP.</param>
        internal void AddNewDevice(IDevice dev, bool isOverEthernet)
        {
            VerifyThread();

            if (_devices.ContainsKey(dev.SerialNumber))
            {
                throw new Exception("Device " + dev.SerialNumber + " is already in _devices!");
            }

            _devices.Add(dev.SerialNumber, new DeviceRepositoryItem(dev, isOverEthernet));
            if (dev is NetworkDevice)
            {
                (dev as NetworkDevice).DevRepo = this;
            }

            if (NewDevice != null)
            {
                try
                {
                    NewDevice(this, new DeviceEventArgs(dev));
                }
                catch (Exception ex)
                {
                    _logger.Error("Exception in user code - ex=" + ex.ToString());
                    if (ErrorProvider != null)
                    {
                        ErrorProvider(this, new ErrorProviderEventArgs(dev, ex));
                    }
                }
            }
        }

        private void VerifyThread()
        {
            if (_modifyingThread == null)
            {
                _modifyingThread = Thread.CurrentThread;
            }
            else
            {
                if (_modifyingThread != Thread.CurrentThread)
                {
                    throw new InvalidOperationException(string.Format("DeviceRepositor must not be used by two threads. First thread: {0} now thread {1} tries to access.", 
                        GetThreadName(_modifyingThread), GetThreadName(Thread.CurrentThread)));
                }
            }
        }

        private string GetThreadName(Thread thread)
        {
            string result = thread.Name;
            if (String.IsNullOrEmpty(result))
            {
                result = string.Format("Id:{0}{1}", thread.ManagedThreadId, thread.IsThreadPoolThread ? "-Pool" : "");
            }
            return result;
        }

        /// <summary>
        /// This method removes a device from the repository and raises the <see cref="DeviceRemoved"/> event.
        /// Will called when the device is disconnected or destroyed.
        /// </summary>
        /// <param name="serialNumber">The device's serial number which has to be removed from the repository.</param>
        internal void RemoveDevice(int serialNumber)
        {
            if (!_devices.ContainsKey(serialNumber))
            {
                throw new Exception("Cannot remove device with snr=" + serialNumber + "; device is not known.");
            }

            IDevice dev = _devices[serialNumber].Device;
            _devices.Remove(serialNumber);

            if (DeviceRemoved != null)
            {
                DeviceRemoved(this, new DeviceEventArgs(dev));
            }

            if (dev is IDisposable)
            {
                ((IDisposable)dev).Dispose();
            }
        }

        /// <summary>
        /// Will be called when a telegram arrived.
        /// Checks whether a new device has entered or due to a device replacement in private room a known device
        /// needs to be replaced by a new one.
        /// </summary>
        /// <param name="sender">unused</param>
        /// <param name="e">contains the received telegram</param>
        private void _input_ReceivedTelegram(object sender, ReceivedTelegramEventArgs e)
        {
            bool isConnectionOk = _isConnected;
            if (!isConnectionOk)
            {
                int SNR = e.Telegram.SerialNumber;
                if ((SNR >= 12600) && (SNR <= 49999))
                {
                    isConnectionOk = true;
                }
            }

            if (isConnectionOk)
            {
                IDevice dev = this[e.Telegram.SerialNumber];

                if ((dev != null) && ((dev.DeviceType == GALVONIADeviceType.MAX)
                    || (dev.DeviceType == GALVONIADeviceType.DON) || (dev.DeviceType == GALVONIADeviceType.UNDEFINED)
                    || (dev.DeviceType == GALVONIADeviceType.LEO_2)))
                {
                    GALVONIADeviceType newType = GALVONIA.WelraNor.Devices.DeviceFactory.GetDeviceType(e.Telegram);
                    if (newType != GALVONIADeviceType.UNDEFINED)
                    {
                        if (newType != dev.DeviceType)
                        {
                            // a transition device replacement happened; remove device of wrong type
                            RemoveDevice(e.Telegram.SerialNumber);
                            dev = null;
                        }
                    }
                }

                if (dev == null)
                {
                    // Telegram from a new device
                    dev = _deviceFactory.CreateDevice(e.Telegram, Comm, Comm);

                    if (dev != null)
                    {
                        // new OMDevice created
                        AddNewDevice(dev, e.IsOverEthernet);

                        ClassicDeviceImpl classicDevice = dev as ClassicDeviceImpl;
                        if (classicDevice != null)
                        {
                            classicDevice.ReProcessPowerOnTele(e.Telegram as ITelegramType0);
                        }
                    }
                    else
                    {
                        try
                        {
                            // just test whether to string works...
                            e.Telegram.ToString();

                            _logger.Warn("Failed to create Device for telegram " + e.Telegram.ToString());
                        }
                        catch (Exception ex)
                        {
                            _logger.Error("Failed to create Device for telegram but the telegram can not be shown because of ex=" + ex.ToString());
                        }
                    }
                }
            }
        }

        public void Dispose()
        {
            if (_inputContext != null)
            {
                _inputContext.Dispose();
                _inputContext = null;
            }

            foreach (DeviceRepositoryItem devItem in _devices.Values)
            {
                IDevice dev = devItem.Device;
                if (dev is IDisposable)
                {
                    ((IDisposable)dev).Dispose();
                }
            }
        }

        #region IEditableDeviceRepository Members

        IDeviceFactory IEditableDeviceRepository.DeviceFactory
        {
            get { return this.DeviceFactory; }
        }

        void IEditableDeviceRepository.RemoveDevice(int serialNumber)
        {
            this.RemoveDevice(serialNumber);
        }

        void IEditableDeviceRepository.AddNewDevice(IDevice dev)
        {
            this.AddNewDevice(dev, false);
        }

        #endregion

        #region IEnumerable<IDevice> Members

        public IEnumerator<IDevice> GetEnumerator()
        {
            foreach (KeyValuePair<int, DeviceRepositoryItem> item in _devices)
            {
                yield return item.Value.Device;
            }
        }

        #endregion

        #region IEnumerable Members

        IEnumerator IEnumerable.GetEnumerator()
        {
            return this.GetEnumerator();
        }

        #endregion
    }
}

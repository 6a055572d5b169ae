using System;
using System.Collections.Generic;

using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Devices.Classic;
using System.Threading;

namespace GALVONIA.WelraNor.Devices.Network
{
    /// <summary>
    /// Arguments for a new GALVONIA network device being added to the network.
    /// </summary>
    internal sealed class NetworkDeviceAddedEventArgs : EventArgs
    {
        /// <summary>
        /// Creates a new NetworkDeviceAddedEventArgs object.
        /// </summary>
        /// <param name="device">the newly added device</param>
        internal NetworkDeviceAddedEventArgs(INetworkDevice device)
        {
            this.NewDevice = device;
        }

        /// <summary>
        /// The newly added GALVONIA network device.
        /// </summary>
        public INetworkDevice NewDevice
        {
            get;
            private set;
        }
    }

    /// <summary>
    /// Arguments for a GALVONIA network device which left the network.
    /// </summary>
    internal sealed class NetworkDeviceRemovedEventArgs : EventArgs
    {
        /// <summary>
        /// Creates a new NetworkDeviceRemovedEventArgs object
        /// </summary>
        /// <param name="device">the removed device</param>
        internal NetworkDeviceRemovedEventArgs(INetworkDevice device)
        {
            this.RemovedDevice = device;
        }

        /// <summary>
        /// The GALVONIA device which left the network.
        /// </summary>
        public INetworkDevice RemovedDevice
        {
            get;
            private set;
        }
    }

    /// <summary>
    /// implements the public network inferface of being aware of network devices.
    /// It provides a public way to detect additions/removal of devices and warn about
    /// certain events.
    /// </summary>
    internal sealed class GalvoniaNetwork : IGalvoniaNetwork, IDisposable
    {
        private IDeviceRepository _repository;
        private ITimer _timerNetworkInspection;
        private InspectNetworkCallback _inspectNetworkCallback;
        private int isInInspection;

        /// <summary>
        /// creates an GalvoniaNetworkImplementation object
        /// </summary>
        /// <param name="repository">the device repository</param>
        internal GalvoniaNetwork(IDeviceRepository repository)
            : this(repository, new ThreadingTimer())
        { }

        /// <summary>
        /// creates an GalvoniaNetworkImplementation object
        /// </summary>
        /// <param name="repository">the device repository</param>
        internal GalvoniaNetwork(IDeviceRepository repository, ITimer timer)
        {
            if (timer == null)
            {
                throw new ArgumentNullException("timer");
            }
            this._timerNetworkInspection = timer;
            this._timerNetworkInspection.Elapsed += TimerNetworkInspection_Elapsed;
            this._repository = repository;
            this._repository.DeviceRemoved += Repository_DeviceRemoved;
            this._repository.NewDevice += Repository_NewDevice;
        }

        private void TimerNetworkInspection_Elapsed(object sender, EventArgs e)
        {
            this.InspectNetwork(null);
        }

        /// <summary>
        /// watch for new devices
        /// </summary>
        /// <param name="sender">not used</param>
        /// <param name="e">not used</param>
        private void Repository_NewDevice(object sender, DeviceEventArgs e)
        {
            if (e.Device is IRoutingDevice)
            {
                isInInspection = 0;
            }
            OnNetworkDeviceAdded(e.Device as INetworkDevice);
        }

        /// <summary>
        /// watch for removing devices
        /// </summary>
        /// <param name="sender">not used</param>
        /// <param name="e">not used</param>
        private void Repository_DeviceRemoved(object sender, DeviceEventArgs e)
        {
            OnNetworkDeviceRemoved(e.Device as INetworkDevice);
        }

        /// <summary>
        /// finds the first router in the repository
        /// </summary>
        /// <returns>the routing device or null.</returns>
        private IRoutingDevice GetFirstRouter()
        {
            foreach (IDevice dev in this._repository)
            {
                IRoutingDevice res = dev as IRoutingDevice;
                if (res != null)
                {
                    return res;
                }
            }
            return null;
        }

        /// <summary>
        /// Gets a list of netork devices.
        /// </summary>
        /// <returns>A list of network devices. If there are not devices in the network yet, then 
        /// the list is empty.</returns>
        public System.Collections.Generic.IList<INetworkDevice> GetNetworkDevices()
        {
            List<INetworkDevice> res = new List<INetworkDevice>();
            foreach (IDevice dev in this._repository)
            {
                INetworkDevice netDev = dev as INetworkDevice;
                if (netDev != null)
                {
                    res.Add(netDev);
                }
            }
            return res;
        }

        /// <summary>
        /// Inspects the network asynchronously.
        /// </summary>
        /// <param name="callback">the function to call when the result is available.
        /// it is possible for this parameter to be null. in this case no callback
        /// is excecuted.</param>
        /// <returns>true when the network inspection could be started, false when there
        /// are no devices in the netowork which could detect devices in the network.</returns>
        public bool InspectNetwork(InspectNetworkCallback callback)
        {
            IRoutingDevice router = this.GetFirstRouter();
            if (router == null)
            {
                return false;
            }
            if (Interlocked.CompareExchange(ref isInInspection, 1, 0) == 0)
            {
                this._inspectNetworkCallback = callback;
                bool retVal = router.RequestOMBSNR(new GetSerialNumberCallback(GetSerialNumbersCallback));
                if (!retVal)
                {
                    isInInspection = 0;
                }
                return retVal;
            }
            else
            {
                return false;
            }
        }

        /// <summary>
        /// This function is called by any router device when the new OMB serial numbers
        /// were available. It invokes the inspection callback and ends the inspection.
        /// </summary>
        private void GetSerialNumbersCallback()
        {
            if (_inspectNetworkCallback != null)
            {
                _inspectNetworkCallback.Invoke(this);
            }
            isInInspection = 0;
        }

        /// <summary>
        /// Starts inspection of the network in a specified interval. 
        /// </summary>
        /// <param name="interval">the interval to ask the network for available
        /// devices.</param>
        public void StartNetworkInspection(TimeSpan interval)
        {
            this._timerNetworkInspection.Start(0, (int)interval.TotalMilliseconds);
        }

        /// <summary>
        /// Stops inspecting the network.
        /// </summary>
        public void StopNetworkInspection()
        {
            this._timerNetworkInspection.Stop();
        }

        /// <summary>
        /// raises the <see cref="NetworkDeviceAdded"/> event.
        /// </summary>
        /// <param name="device">a <see cref="INetworkDevice"/> object.</param>
        private void OnNetworkDeviceAdded(INetworkDevice device)
        {
            if (device == null)
            {
                return;
            }

            if (this.NetworkDeviceAdded != null)
            {
                this.NetworkDeviceAdded(this, new NetworkDeviceAddedEventArgs(device));
            }
        }

        /// <summary>
        /// raises the <see cref="NetworkDeviceRemoved"/> event.
        /// </summary>
        /// <param name="device">a <see cref="INetworkDevice"/> object.</param>
        private void OnNetworkDeviceRemoved(INetworkDevice device)
        {
            if (device == null)
            {
                return;
            }

            if (this.NetworkDeviceRemoved != null)
            {
                this.NetworkDeviceRemoved(this, new NetworkDeviceRemovedEventArgs(device));
            }
        }

        /// <summary>
        /// This event is raised when a new network device became available.
        /// </summary>
        public event EventHandler<NetworkDeviceAddedEventArgs> NetworkDeviceAdded;

        /// <summary>
        /// This event is raised when a network device was removed from the network.
        /// </summary>
        public event EventHandler<NetworkDeviceRemovedEventArgs> NetworkDeviceRemoved;

        /// <summary>
        /// resets the first router found in the device repository
        /// </summary>
        /// <returns>true when the reset command was sent, false when there is no
        /// router in the network list</returns>
        public bool ResetNetwork()
        {
            INetworkDevice dev = this.GetFirstRouter();
            if (dev == null)
            {
                return false;
            }
            dev.Reset();
            return true;
        }

        /// <summary>
        /// dispose the network periodically scan timer, release resource and prevent repeated scaning.
        /// </summary>
        public void Dispose()
        {
            IDisposable disposableTimer = this._timerNetworkInspection as IDisposable;
            this._timerNetworkInspection = null; // mark we have been disposed.
            if (disposableTimer != null)
            {
                disposableTimer.Dispose();
            }
            return;
        }
    }
}

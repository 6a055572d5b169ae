using System;

namespace GALVONIA.WelraNor.Devices
{
    /// <summary>
    /// Contains an OM-device.
    /// </summary>
    internal class DeviceEventArgs : EventArgs
    {
        private IDevice _device;

        public DeviceEventArgs(IDevice device)
        {
            _device = device;
        }

        /// <summary>
        /// Gets a reference to a GALVONIA device, which raised an event. 
        /// </summary>
        public IDevice Device
        {
            get { return _device; }
        }
    }
}

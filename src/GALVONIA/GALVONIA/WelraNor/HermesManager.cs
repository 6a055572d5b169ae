/*
 * Relays events from Hermes devices to users of the driver. When the device repository reports a
 * new device, HermesManager subscribes to its power-on and error events if it is a HermesDevice. A
 * power-on is republished as DevicePowerOn, carrying the device and its connection type. Errors
 * are passed on through ErrorProvider with the device as sender.
 */
using System;
using System.Text;
using NLog;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Devices;
using GALVONIA.WelraNor.Devices.Hermes;
using GALVONIA.WelraNor.Hermes;

namespace GALVONIA.WelraNor
{
    public class HermesManager
    {
        private static Logger _logger = LogManager.GetLogger(typeof(HermesManager).ToString());

        private IDeviceRepository _devRepo;

        internal event EventHandler<ErrorProviderEventArgs> ErrorProvider;

        public event EventHandler<PowerOnEventArgs> DevicePowerOn;

        internal HermesManager(IDeviceRepository devRepo)
        {
            _devRepo = devRepo;
            // Only devices reported after construction are handled; devices already in the
            // repository are not subscribed here.
            _devRepo.NewDevice += new EventHandler<DeviceEventArgs>(_devRepo_NewDevice);
        }

        void _devRepo_NewDevice(object sender, Devices.DeviceEventArgs e)
        {
            _logger.Debug("HermesManager._devRepo_NewDevice - dev=" + e.Device.ToString());
            // Other device types are logged but otherwise ignored.
            if (e.Device is HermesDevice)
            {
                HermesDevice hDev = (HermesDevice)e.Device;
                hDev.ReceivedPowerOn += new EventHandler(device_ReceivedPowerOn);
                hDev.ErrorProvider += new EventHandler<ErrorProviderEventArgs>(device_ErrorProvider);
            }
        }

        void device_ErrorProvider(object sender, ErrorProviderEventArgs e)
        {
            if (ErrorProvider != null)
            {
                ErrorProvider(sender, e);
            }
        }

        void device_ReceivedPowerOn(object sender, EventArgs e)
        {
            if (DevicePowerOn != null)
            {
                // The cast holds because this handler is attached only to HermesDevice instances.
                HermesDevice device = (HermesDevice)sender;
                PowerOnEventArgs args = new PowerOnEventArgs(device, device.ConnectionType);
                // The handlers run inside an event scope, so a handler that blocks longer than the
                // event timeout produces repeated warnings.
                using (EventLogger.EventScope("HermesManager", "DevicePowerOn"))
                {
                    DevicePowerOn(this, args);
                }
            }
        }

        public class PowerOnEventArgs : EventArgs
        {
            IHermesDevice _device;
            private readonly ConnectionType _connType;

            public ConnectionType ConnectionType
            {
                get { return _connType; }
            }

            internal PowerOnEventArgs(IHermesDevice device, ConnectionType connType)
            {
                _device = device;
                _connType = connType;
            }

            public IHermesDevice Device
            {
                get { return _device; }
            }

            /// <summary>
            /// The result is the base text followed by, for example, " - ConnectionType=IP;
            /// Device={...}", with the device's own ToString inside the braces.
            /// </summary>
            public override string ToString()
            {
                StringBuilder builder = new StringBuilder();
                builder.Append(base.ToString());
                builder.Append(" - ConnectionType=");
                builder.Append(this.ConnectionType.ToString());
                builder.Append("; Device={");
                builder.Append(this.Device.ToString());
                builder.Append("}");
                return builder.ToString();
            }
        }

        public enum ConnectionType
        {
            RADIO, IP
        }
    }
}

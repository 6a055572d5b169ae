using System;
using System.Collections.Generic;

namespace GALVONIA.WelraNor.Hermes.Bluetooth
{
    /// <summary>
    /// Encapsulates a remote bluetooth device.
    /// </summary>
    public interface IBluetooth
    {
        /// <summary>
        /// All services that have been found on the device asynchronously in
        /// a call of <see cref="GetBTServices"/>.
        /// </summary>
        IList<IBTService> BTServices { get; }

        /// <summary>
        /// Retrieves the <see cref="IBTService">Bluetooth Services</see> from the
        /// device.
        /// </summary>
        /// <param name="callback">is called after the list has been fetched.</param>
        void GetBTServices(BluetoothServiceListReceived callback);

        Boolean PrinterProgressEnabled
        {
            get;
            set;
        }
    }
}

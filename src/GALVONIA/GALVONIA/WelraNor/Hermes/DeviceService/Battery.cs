/*
 * Configures battery reporting on the device and turns incoming battery packets into BatteryEvent
 * notifications carrying the charge percentage and the charging flag. EnableBatteryEvents sends a
 * list of percentage values checked to lie in 0 to 100. HandleSubsystemCommand rejects any
 * charging byte other than 0 or 1, and Reset removes all subscribers.
 */
using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.ProtocolLayer;

namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    public sealed class BatteryEventArgs : EventArgs
    {
        private byte _chargingPercentage;
        private bool _isCharging;

        public BatteryEventArgs(byte chargingPercentage, bool isCharging)
        {
            _chargingPercentage = chargingPercentage;
            _isCharging = isCharging;
        }

        /// <summary>
        /// The charging percentage of the battery.
        /// </summary>
        public byte ChargingPercentage { get { return _chargingPercentage; } }

        /// <summary>
        /// Reveals if the device is currently charging.
        /// </summary>
        public bool Charging { get { return _isCharging; } }
    }

    internal class Battery : SubSystem, IBattery
    {
        private readonly IHermesDevice _device;

        internal Battery(IHermesDevice device)
        {
            _device = device;
        }

        /// <summary>
        /// Sub-command 1 is followed by a count and then the values; for example, {20, 50} becomes
        /// {1, 2, 20, 50}, and null or empty becomes {1, 0}.
        /// </summary>
        public void EnableBatteryEvents(IList<byte> values)
        {
            byte[] cmd;
            if(values == null || values.Count == 0)
            {
                cmd = new byte[] { 1, 0 };
            }
            else
            {
                // Runs before any command is built, so one bad value means nothing is sent.
                CheckIfValuesAllowed(values);
                cmd = new byte[values.Count + 2];
                cmd[0] = 1;
                cmd[1] = (byte)values.Count;
                values.CopyTo(cmd, 2);
            }
            _device.Commands.AddCMDBlock((byte)HermesService.DEVICE, (byte)0x04, false,
                                         ProtocolFactory.CreateCommand(cmd));
        }

        internal void CheckIfValuesAllowed(IList<byte> values)
        {
            foreach (byte val in values)
            {
                // Values are bytes, so only the upper bound needs checking.
                if (val > 100)
                    throw new ArgumentException("values", string.Format("Value {0} not allowed.\nAll values must be between 0 and 100!", val));
            }
        }

        public event EventHandler<BatteryEventArgs> BatteryEvent;

        internal override void HandleSubsystemCommand(IList<byte> commandData)
        {
            byte commandID = commandData[0];

            switch (commandID)
            {
                case 0x10: // Battery Event
                    // Byte 1 holds the percentage and byte 2 the charging flag; any other flag
                    // value throws even when no handler is subscribed.
                    if (commandData[2] == 0x00 || commandData[2] == 0x01)
                    {
                        if (BatteryEvent != null)
                        {
                            // The handler call runs inside a logging scope that is disposed even
                            // if a handler throws.
                            using (EventLogger.EventScope("Battery", "BatteryEvent"))
                            {
                                BatteryEvent(_device, new BatteryEventArgs(commandData[1], (commandData[2] == 0x01)));
                            }
                        }
                    }
                    else
                    {
                        throw new ArgumentException("Did not expect " + commandData[2] + " for Charging only 0x00, or 0x01 are allowed.");
                    }
                    break;
            }
        }

        internal override void Reset()
        {
            BatteryEvent = null;
        }
    }
}

/*
 * Turns a device-service command block into a power-on event object. BuildPWOnData first validates
 * the block through IsPowerOnEvent, which stores its rejection reason in a static field that the
 * thrown exception then carries. It then picks the event subclass from the device-type byte at
 * index 1 and calls Parse on it. DeviceEVENTPowerOn.Parse applies the same checks again and keeps
 * a reference to the block. Its properties read the device type and a four-part version directly
 * from the command data bytes.
 */
using System;
using GALVONIA.WelraNor.Hermes.Data;


namespace GALVONIA.WelraNor.Hermes.Commands
{
    class DeviceEVENTPowerOnFactory
{
        /// <summary>
        /// Holds the message from the most recent failed IsPowerOnEvent call; BuildPWOnData reads
        /// it right after a false result to build its exception.
        /// </summary>
        private static String _lastIsPowerOnEventError = null;

        /// <summary>
        /// Factory for constructing a DeviceEVENTPowerOn event.
        /// </summary>
        /// <param name="cmdBlock">CommandBlock with PowerOn event data.</param>
        /// <returns></returns>
        public static DeviceEVENTPowerOn BuildPWOnData(ICommandBlock cmdBlock)
        {
            if (!IsPowerOnEvent(cmdBlock))
                throw new InvalidOperationException(_lastIsPowerOnEventError);

            DeviceEVENTPowerOn powerOn = null;

            // Byte 1 of the command data names the device; byte 0 has already been checked to be
            // 0x01.
            byte device = cmdBlock.CommandData[1];

            // Only SOL is mapped; any other byte throws with its value in two-digit hex, so a byte
            // of 10 appears as "0x0A".
            if (device == (byte)HermesDeviceType.SOL)
                powerOn = new DeviceEVENTSolPowerOn();
            else
                throw new InvalidOperationException("The device type 0x" + cmdBlock.CommandData[1].ToString("X02") + " is not supported.");

            if (powerOn != null)
                powerOn.Parse(cmdBlock);

            return powerOn;
        }

        /// <summary>
        /// Checks in this order: service, ID 0, at least 16 data bytes, first byte 0x01; the first
        /// check that fails sets _lastIsPowerOnEventError and returns false.
        /// </summary>
        private static bool IsPowerOnEvent(ICommandBlock cmdBlock)
        {
            if (cmdBlock.Service != HermesService.DEVICE)
            {
                _lastIsPowerOnEventError = "Only a device command block can transport power on information.";
                return false;
            }
            if (cmdBlock.ID != 0)
            {
                _lastIsPowerOnEventError = "Only service commands (ID = 0) of a device service can transport power on information.";
                return false;
            }
            if (cmdBlock.CommandData.Count < 16)
            {
                _lastIsPowerOnEventError = "Power on event data contains less than 24 bytes.";
                return false;
            }
            if (cmdBlock.CommandData[0] != 0x01)
            {
                _lastIsPowerOnEventError = "The device sevice command does not represent a PowerOn event. must=0x01, is=0x" + cmdBlock.CommandData[0].ToString("X02");
                return false;
            }
            return true;
        }
    }


    class DeviceEVENTPowerOn
    {
        protected ICommandBlock _cmdBlock;

        public DeviceEVENTPowerOn()
        {
        }

        public virtual void Parse(ICommandBlock cmdBlock)
        {
            if (cmdBlock.Service != HermesService.DEVICE)
                throw new InvalidOperationException("Only a device command block can transport power on information.");
            if (cmdBlock.ID != 0)
                throw new InvalidOperationException("Only service commands (ID = 0) of a device service can transport power on information.");
            if (cmdBlock.CommandData.Count < 16)
                throw new InvalidOperationException("Power on event data contains less than 24 bytes.");
            if (cmdBlock.CommandData[0] != 0x01)
                throw new InvalidOperationException("The device sevice command does not represent a PowerOn event. must=0x01, is=0x" + cmdBlock.CommandData[0].ToString("X02"));

            // The block is kept by reference, and DeviceType and Version read from it on each
            // access, so Parse must run before either property is used.
            _cmdBlock = cmdBlock;
        }

        public HermesDeviceType DeviceType
        {
            get { return (HermesDeviceType)_cmdBlock.CommandData[1]; }
        }
        public System.Version Version
        {
            get
            {
                DataPackageView data = _cmdBlock.CommandData;
                // Bytes 2 to 5 become major, minor, build and revision; bytes 1, 2, 0, 7 give
                // version 1.2.0.7.
                return new System.Version(data[2],
                                            data[3],
                                            data[4],
                                            data[5]);
            }
        }
    }
}

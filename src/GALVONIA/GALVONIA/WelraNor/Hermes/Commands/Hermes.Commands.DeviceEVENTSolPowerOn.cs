/*
 * Reads the power-on event of a Sol device. Parse hands the block to the base event parser and
 * rejects other device types; the getters then read fixed little-endian fields from the block's
 * command bytes. BuildStartSessionCommand builds a reply that echoes the session ID with the
 * current time, and it is the only place SessionTime gets set.
 */
using System.Collections.Generic;

namespace GALVONIA.WelraNor.Hermes.Commands
{
    using SolDevice = GALVONIA.WelraNor.Devices.Hermes.SolDevice;

    /// <summary>
    /// A hermes event to inform the pc that a hermes device has powered up.
    /// </summary>
    internal class DeviceEVENTSolPowerOn : DeviceEVENTPowerOn
    {
        private uint _sessionTime;

        public DeviceEVENTSolPowerOn()
        {
        }

        public override void Parse(ICommandBlock cmdBlock)
        {
            base.Parse(cmdBlock);
            // Runs after base.Parse, so DeviceType has already been read from the block.
            if (DeviceType != (byte)HermesDeviceType.SOL)
            {
                throw new System.InvalidOperationException("Only the hermes device type Sol is supported");
            }
        }

        /// <summary>
        /// Each getter here builds a fresh CommandData view, so it needs a parsed block and shows
        /// the block as it is at the time of the call.
        /// </summary>
        public IList<byte> Data
        {
            get { return _cmdBlock.CommandData; }
        }

        public uint SessionTime
        {
            get { return _sessionTime; }
        }

        /// <summary>
        /// Field offsets within the command bytes: 6 connection type, 7 session ID, 11 resource
        /// checksum, 15 data checksum, 19 hardware options, and 23, 27 and 31 for the reserved
        /// words; each field except the first is four bytes.
        /// </summary>
        public int SessionID
        {
            get { return (int)CommandBlock.GetUInt(_cmdBlock.CommandData, 7); }
        }

        public int ResourceChecksum
        {
            get { return (int)CommandBlock.GetUInt(_cmdBlock.CommandData, 11); }
        }

        public int DataChecksum
        {
            get { return (int)CommandBlock.GetUInt(_cmdBlock.CommandData, 15); }
        }

        public HermesManager.ConnectionType ConnectionType
        {
            get { return (HermesManager.ConnectionType)_cmdBlock.CommandData[6]; }
        }

        public SolDevice.HardwareOptions HardwareOptions
        {
            get { return (SolDevice.HardwareOptions)CommandBlock.GetUInt(_cmdBlock.CommandData, 19); }
        }

        public uint Reserved0
        {
            get { return CommandBlock.GetUInt(_cmdBlock.CommandData, 23); }
        }

        public uint Reserved1
        {
            get { return CommandBlock.GetUInt(_cmdBlock.CommandData, 27); }
        }

        public uint Reserved2
        {
            get { return CommandBlock.GetUInt(_cmdBlock.CommandData, 31); }
        }

        internal SolDevice.Reserved0 Reserved0Options
        {
            get { return (SolDevice.Reserved0)Reserved0; }
        }

        public IList<byte> BuildStartSessionCommand()
        {

            // The payload is nine bytes: command 1, then the session ID and the session time, each
            // four bytes little-endian.
            var data = new List<byte>(5);
            data.Add(1); //Command
            CommandBlock.AddUInt32((uint)SessionID, data); //Session ID

            var date1970 = new System.DateTime(1970, 1, 1, 0, 0, 0, 0);
            // Whole seconds between date1970 and the local clock time, truncated to a uint and
            // kept for SessionTime.
            var ts = (System.DateTime.Now - date1970);
             _sessionTime = (uint)ts.TotalSeconds;
            CommandBlock.AddUInt32(_sessionTime, data); //Session Time

            return data;
        }
    }
}

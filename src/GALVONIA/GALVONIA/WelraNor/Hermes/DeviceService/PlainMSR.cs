/*
 * Reads magnetic stripe tracks in plain form: ReadMSR queues a read, and device packets arriving
 * at HandleSubsystemCommand either carry data in one or more chunks or a result code with no data.
 * Joined data is handed to PlainReadMSRFinishedEventArgs, which splits it into three
 * length-prefixed tracks before PlainReadMSRFinished fires. Raising the event clears the pending
 * flag, which blocks a second read until then. Reset clears that flag and removes all subscribers.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.ProtocolLayer;

namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    public class PlainReadMSRFinishedEventArgs : EventArgs
    {
        PlainReadMSRResult _result;
        byte[] _track1;
        byte[] _track2;
        byte[] _track3;

        /// <summary>
        /// When data is null, the result comes with no data and all three tracks stay null.
        /// </summary>
        public PlainReadMSRFinishedEventArgs(PlainReadMSRResult result, byte[] data)
        {
            _result = result;
            if (data != null)
                GetTracksFromData(data);
        }

        /// <summary>
        /// Tracks are read in order from one shared index, so each track starts where the previous
        /// one ended.
        /// </summary>
        private void GetTracksFromData(byte[] data)
        {
            int indexData = 0;
            GetTrackFromData(data, ref indexData, out _track1);
            GetTrackFromData(data, ref indexData, out _track2);
            GetTrackFromData(data, ref indexData, out _track3);
        }

        /// <summary>
        /// Each track is a length byte followed by that many bytes; for example, {2, a, b, 0, 1, c}
        /// gives Track1 {a, b}, an empty Track2 and Track3 {c}.
        /// </summary>
        private void GetTrackFromData(byte[] data, ref int indexData, out byte[] track)
        {
            track = new byte[data[indexData]];
            Array.Copy(data, indexData + 1, track, 0, track.Length);
            indexData += track.Length + 1;
        }

        public PlainReadMSRResult Result { get { return _result; } }
        public byte[] Track1 { get { return _track1; } }
        public byte[] Track2 { get { return _track2; } }
        public byte[] Track3 { get { return _track3; } }
    }

    internal class PlainMSR : SubSystem, IPlainMSR
    {
        private readonly IHermesDevice _device;

        bool _readIsPending = false;
        List<byte> _msrData = null;

        internal PlainMSR(IHermesDevice device)
        {
            _device = device;
        }

        protected virtual void OnPlainMSRFinished(PlainReadMSRFinishedEventArgs eventArgs)
        {
            // Cleared before handlers run, so a handler may start the next read at once.
            _readIsPending = false;
            if (PlainReadMSRFinished != null)
            {
                using (EventLogger.EventScope("PlainMSR", "PlainReadMSRFinished"))
                {
                    PlainReadMSRFinished(_device, eventArgs);
                }
            }
        }

        /// <summary>
        /// <para>Cancels the MSR reading.</para>
        /// </summary>
        public void CancelReadMSR()
        {
            // Sent whether or not a read is pending, and the pending flag stays set until the
            // device reports a result.
            byte[] cmd = new byte[1] { 0xa4 };
            _device.Commands.AddCMDBlock((byte)HermesService.DEVICE, (byte)0x02, false, ProtocolFactory.CreateCommand(cmd));
        }

        /// <summary>
        /// <para>Tries to read the MSR tracks. When the read has finished the PlainReadMSRFinished event is fired.</para>
        /// </summary>
        public void ReadMSR(byte timeout)
        {
            if (_readIsPending)
                throw new InvalidOperationException("A Read-MSR operation is in progress - cannot start a second one!");

            // Sub-command 0xa1 followed by the timeout byte.
            byte[] cmd = new byte[2] { 0xa1, timeout };
            _device.Commands.AddCMDBlock((byte)HermesService.DEVICE, (byte)0x02, false, ProtocolFactory.CreateCommand(cmd));
            _readIsPending = true;
        }

        public event PlainReadMSRFinishedEventHandler PlainReadMSRFinished;

        private enum MSRDataPackage : byte
        {
            NONE = 0,
            FIRST = 1,
            LAST = 2,
            BOTH = 3
        }

        internal override void HandleSubsystemCommand(IList<byte> commandData)
        {
            byte commandID = commandData[0];

            switch(commandID)
            {
                case 0xa2: // Plain MSR Result
                    if (!_readIsPending)
                    {
                        _readIsPending = false;
                        throw new InvalidOperationException("Did not expect Read Data now!");
                    }

                    // The data packet is laid out as package flags, length and then data bytes.
                    byte msrPackageType = commandData[1];
                    // A FIRST bit starts a fresh buffer, and a value of BOTH marks a single-packet
                    // read.
                    if((msrPackageType & (byte)MSRDataPackage.FIRST) != 0)
                    {
                        _msrData = new List<byte>();
                    }

                    // For example, a length of 3 copies bytes 3 to 5 of the packet.
                    for (int index = 3; index < commandData[2] + 3; index++)
                        _msrData.Add(commandData[index]);

                    if ((msrPackageType & (byte)MSRDataPackage.LAST) != 0)
                    {
                        // Only packets with the LAST bit raise the event, always with the
                        // Successfull result.
                        this.OnPlainMSRFinished(new PlainReadMSRFinishedEventArgs(PlainReadMSRResult.Successfull, _msrData.ToArray()));
                    }
                    
                    break;
                case 0xa3: // Plain MSR Result without data
                    // Byte 1 is cast directly to the result code; this branch raises the event
                    // whether or not a read is pending.
                    this.OnPlainMSRFinished(new PlainReadMSRFinishedEventArgs((PlainReadMSRResult)commandData[1], null));
                    break;
            }
        }

        internal override void Reset()
        {
            _readIsPending = false;
            PlainReadMSRFinished = null;
        }
    }
}

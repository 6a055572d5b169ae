/*
 * Implements the NFC reader subsystem. ReadUID adds a 0xb0 request with a timeout and marks a read
 * as pending; the device's 0xb1 results come back through HandleSubsystemCommand. A successful
 * result may span several packages: the FIRST flag starts a fresh buffer, each package appends its
 * bytes, and the LAST flag triggers parsing into NFCTag values and the ReadUIDFinished event. Only
 * one read may be pending at a time, and the flag clears when that event fires or on Reset.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.ProtocolLayer;

namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    /// <summary>
    /// One tag reported by the device; UID holds the array passed in, not a copy.
    /// </summary>
    public struct NFCTag {
        public byte[] UID;
        public NFCISONorm ISONorm;

        public NFCTag(NFCISONorm isoNorm, byte[] uid) {
            this.ISONorm = isoNorm;
            this.UID = uid;
        }
    }

    internal class NFC : SubSystem, INFC
    {
        private readonly IHermesDevice _device;
        
        internal NFC(IHermesDevice device)
        {
            _device = device;
        }

        /// <summary>
        /// Set by ReadUID and cleared only by FireUIDFinishedEvent or Reset. CancelReadUID leaves
        /// it set, so a new read must wait for the device's result.
        /// </summary>
        bool _readIsPending = false;

        /// <summary>
        /// Collects tag bytes across the packages of one successful result; it is recreated by a
        /// FIRST package and parsed after a LAST package.
        /// </summary>
        List<byte> _sentData = null;

        /// <summary>
        /// <para>Tries to read an NFC tag. When the read has finished the ReadUIDFinished event is fired.</para>
        /// </summary>
        /// <param name="timeout">Time to wait for an NFC tag; 0 is not allowed.</param>
        public void ReadUID(byte timeout)
        {
            if (_readIsPending)
                throw new InvalidOperationException("A Read-UID operation is in progress - cannot start a second one!");

            // Zero is rejected before anything is added, so a failed call leaves no read pending.
            if (timeout == 0)
                throw new ArgumentException("timeout", "Timeout 0 is not allowed!");

            byte[] cmd = new byte[2] { 0xb0, timeout };
            _device.Commands.AddCMDBlock((byte)HermesService.DEVICE, (byte)0x03, false, ProtocolFactory.CreateCommand(cmd));
            _readIsPending = true;
        }

        public void CancelReadUID()
        {
            if (_readIsPending)
            {
                byte[] cmd = new byte[1] { 0xb1 };
                _device.Commands.AddCMDBlock((byte)HermesService.DEVICE, (byte)0x03, false, ProtocolFactory.CreateCommand(cmd));
            }
        }

        public event NFCReadUIDFinishedEventHandler ReadUIDFinished;

        /// <summary>
        /// Bit flags in byte 2 of a result package. BOTH marks a single package that both starts
        /// and ends the data.
        /// </summary>
        private enum NFCDataPackage : byte
        {
            NONE = 0,
            FIRST = 1,
            LAST = 2,
            BOTH = 3
        }

        internal override void HandleSubsystemCommand(IList<byte> commandData)
        {
            byte commandID = commandData[0];

            switch (commandID)
            {
                case 0xb1: // Read NFC Result
                    if (!_readIsPending)
                    {
                        // An unexpected result discards any partial data before throwing.
                        _sentData = null;
                        throw new InvalidOperationException("Did not expect Read Result now!");
                    }

                    ReadNFCResult readMSRResult = (ReadNFCResult)commandData[1];
                    if (readMSRResult == ReadNFCResult.Successfull)
                    {
                        byte msrPackageType = commandData[2];
                        if ((msrPackageType & (byte)NFCDataPackage.FIRST) != 0)
                        {
                            _sentData = new List<byte>();
                        }

                        // Byte 3 is the payload length, and the payload starts at index 4.
                        // Example: flags 0x03 with length 5 copies bytes 4 to 8 into a new buffer
                        // and fires the event at once.
                        for (int index = 4; index < commandData[3] + 4; index++)
                            _sentData.Add(commandData[index]);

                        if ((msrPackageType & (byte)NFCDataPackage.LAST) != 0)
                        {
                            this.FireUIDFinishedEvent(new NFCReadUIDFinishedEventArgs(readMSRResult, this.GetNFCTagsFromSentData()));
                        }
                    }
                    else
                    {
                        // Any non-successful result ends the read with null Tags.
                        this.FireUIDFinishedEvent(new NFCReadUIDFinishedEventArgs(readMSRResult, null));
                    }

                    break;
            }
        }

        /// <summary>
        /// The buffer holds a tag count, then for each tag an ISO-norm byte, a UID length byte and
        /// that many UID bytes. Example: bytes 01, 02, 07 followed by seven UID bytes give one tag
        /// of norm 2 with a 7-byte UID. Any index or copy error is rethrown as
        /// InvalidOperationException.
        /// </summary>
        NFCTag[] GetNFCTagsFromSentData()
        {
            List<NFCTag> tags = new List<NFCTag>();
            try
            {
                int indexByte = 0;
                int numberOfTagsSent = _sentData[indexByte++];

                for (int i = 0; i < numberOfTagsSent; i++)
                {
                    NFCISONorm isoNorm = (NFCISONorm)_sentData[indexByte++];
                    int uidLength = _sentData[indexByte++];

                    byte[] uid = new byte[uidLength];
                    _sentData.CopyTo(indexByte, uid, 0, uidLength);
                    indexByte += uidLength;
                    tags.Add(new NFCTag(isoNorm, uid));
                }
            }
            catch (Exception)
            {
                throw new InvalidOperationException("Could not parse the NFC tag data from the device!");    
            }

            return tags.ToArray();
        }

        private void FireUIDFinishedEvent(NFCReadUIDFinishedEventArgs eventArgs)
        {
            // The pending flag is cleared before handlers run, so a handler can start the next
            // ReadUID. The sender is the device, not this object.
            _readIsPending = false;
            if (ReadUIDFinished != null)
            {
                using (EventLogger.EventScope("NFC", "ReadUIDFinished"))
                {
                    ReadUIDFinished(_device, eventArgs);
                }
            }
        }

        /// <summary>
        /// Drops subscribers and the pending flag but keeps any partial buffer, which the next
        /// FIRST package replaces.
        /// </summary>
        internal override void Reset()
        {
            _readIsPending = false;
            ReadUIDFinished = null;
        }
    }
}

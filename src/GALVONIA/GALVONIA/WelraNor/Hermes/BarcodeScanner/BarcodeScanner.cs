/*
 * Runs one barcode scan at a time on the device: StartScan queues a start command and marks a scan
 * as in progress, and later device packets are routed to HandleSubsystemCommand. A successful
 * result may span several packets, which are joined in _receivedData until the last one arrives
 * and ScanResultReceived fires. Raising the event clears the in-progress flag. Reset clears that
 * flag and removes all subscribers.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.ProtocolLayer;

namespace GALVONIA.WelraNor.Hermes.BarcodeScanner
{
    internal class BarcodeScanner : SubSystem, IBarcodeScanner
    {
        /// <summary>
        /// Cleared only when a result is raised or on Reset, so CancelScan alone does not allow a
        /// new scan.
        /// </summary>
        private bool _isScanningInProgress = false;
        private readonly IHermesDevice _device;
        /// <summary>
        /// Built up across packets of one result; created by a packet flagged FIRST.
        /// </summary>
        List<byte> _receivedData = null;

        internal BarcodeScanner(IHermesDevice device)
        {
            _device = device;
        }
        public event EventHandler<BarcodeScanResultEventArgs> ScanResultReceived;

        public void StartScan(byte timeout, BarcodeScannerOption flags, params BarcodeType[] barcodeTypes)
        {
            if (_isScanningInProgress)
                throw new InvalidOperationException("A scanning operation is in progress - cannot start a second one!");
            if (timeout == 0)
                throw new ArgumentOutOfRangeException("timeout", "Timeout has to be greater than zero");

            // Each type's enum value n sets bit n of a 64-bit mask, sent below as two 32-bit
            // words, low word first.
            ulong barcodeBitMask = GetBarcodeBitMask(barcodeTypes);
            Utils.Hermes.HermesDataStream stream = new Utils.Hermes.HermesDataStream();
            stream.WriteByte(0x01);
            stream.WriteByte(timeout);
            stream.WriteByte((byte)flags);
            stream.WriteDWord((uint)(barcodeBitMask & 0xFFFFFFFF));
            stream.WriteDWord((uint)((barcodeBitMask >> 32) & 0xFFFFFFFF));

            // Rewinds the stream after writing so the read below returns the whole command from
            // its first byte.
            stream.ResetReadPosition();

            byte[] cmd = (stream.ReadBytes(stream.Size));

            _device.Commands.AddCMDBlock((byte)HermesService.DEVICE, (byte)0x06, false, ProtocolFactory.CreateCommand(cmd));
            // Set only after the command is queued, so if queuing throws, no scan is marked as
            // running.
            _isScanningInProgress = true;
        }
        
        private static ulong GetBarcodeBitMask(IEnumerable<BarcodeType> barcodeTypes)
        {
            ulong result = 0;
            foreach (var type in barcodeTypes)
            {
                // C# masks a ulong shift count to its low six bits, so only values 0 to 63 map to
                // distinct bits; for example, types 0 and 3 give 0x9.
                result |= (1UL << (int)type);
            }

            return result;
        }

        public void CancelScan()
        {
            // Queues the cancel sub-command only while a scan is pending and leaves the flag set
            // until the device answers with a result.
            if (_isScanningInProgress)
            {
                byte[] cmd = new byte[1] { 0x02 };
                _device.Commands.AddCMDBlock((byte)HermesService.DEVICE, (byte)0x06, false, ProtocolFactory.CreateCommand(cmd));
            }
        }
        
        private enum DataPackage : byte
        {
            FIRST = 1,
            LAST = 2
        }

        internal override void HandleSubsystemCommand(IList<byte> commandData)
        {
            // Byte 0 selects the sub-command; the scan result packet is laid out as result, type,
            // package flags, length and then data.
            byte commandID = commandData[0];

            switch (commandID)
            {
                case 0x01: // Scan Result
                    // Reset also drops all event subscribers before the exception leaves.
                    if (!_isScanningInProgress)
                    {
                        Reset();
                        throw new InvalidOperationException("Did not expect Scan Result now!");
                    }

                    BarcodeScanResult readResult = (BarcodeScanResult)commandData[1];
                    if (readResult == BarcodeScanResult.SUCCESS)
                    {
                        BarcodeType barcodeType = (BarcodeType)commandData[2];
                        byte msrPackageType = commandData[3];
                        // A packet with both FIRST and LAST set (value 3) is a complete
                        // single-packet result.
                        if ((msrPackageType & (byte)DataPackage.FIRST) != 0)
                        {
                            _receivedData = new List<byte>();
                        }

                        // For example, a length of 4 copies bytes 5 to 8 of the packet.
                        int dataSize = commandData[4];
                        for (int index = 5; index < dataSize + 5; index++)
                            _receivedData.Add(commandData[index]);

                        // The barcode type reported is the one carried by this last packet.
                        if ((msrPackageType & (byte)DataPackage.LAST) != 0)
                        {
                            OnScanResultReceived(readResult, _receivedData.ToArray(), barcodeType);
                        }
                    }
                    else
                    {
                        // A failed scan raises the event at once with no data and a fixed barcode
                        // type, so handlers should check Result first.
                        OnScanResultReceived(readResult, null, BarcodeType.AztecCode);
                    }

                    break;
            }
        }

        private void OnScanResultReceived(BarcodeScanResult result, byte[] data, BarcodeType barcodeType)
        {
            // Cleared before handlers run, so a handler can start the next scan from inside the
            // event.
            _isScanningInProgress = false;
            if (ScanResultReceived != null)
                ScanResultReceived(_device, new BarcodeScanResultEventArgs(result, data, barcodeType));
        }


        internal override void Reset()
        {
            _isScanningInProgress = false;
            ScanResultReceived = null;
        }
    }
}

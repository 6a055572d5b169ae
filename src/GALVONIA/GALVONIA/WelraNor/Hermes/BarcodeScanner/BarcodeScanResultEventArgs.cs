/*
 * Carries the outcome of one barcode scan to ScanResultReceived handlers: the result code, the
 * assembled payload bytes and the barcode type, all fixed at construction.
 */
using System;

namespace GALVONIA.WelraNor.Hermes.BarcodeScanner
{
    /// <summary>
    /// Event Args for the scan result event.
    /// </summary>
    public class BarcodeScanResultEventArgs : System.EventArgs
    {
        public BarcodeScanResult Result { get; private set; }

        /// <summary>
        /// Null when the scanner reports a non-success result; otherwise the bytes joined from
        /// every packet of the scan.
        /// </summary>
        public byte[] Data { get; private set; }

        public BarcodeType BarcodeType { get; private set; }

        public BarcodeScanResultEventArgs(BarcodeScanResult result, byte[] data, BarcodeType barcodeType)
        {
            this.Result = result;
            this.Data = data;
            this.BarcodeType = barcodeType;
        }
    }
}

using System;

namespace GALVONIA.WelraNor.Hermes.Bluetooth
{
    public delegate void BluetoothServiceListReceived();

    /// <summary>
    /// Encapsulates a very basic service on any remote device. Might be further
    /// specialized e.g. as BeltPrinter.
    /// </summary>
    public interface IBTService
    {
        BTServiceType BTServiceType { get; }
        Boolean HasExtendedInformation { get; }
        String DeviceName { get; }
    }

    /// <summary>
    /// Encapsulates a specialized <see cref="IBTService"/>, that represents a BluePrint.
    /// </summary>
    public interface IBeltPrinter : IBTService
    {
        [Obsolete("Use GALVONIA.WelraNor.Hermes.Bluetooth.IBeltPrinter.CreateBeltPrinterMacro2 instead", false)]
        IBeltPrinterMacro CreateBeltPrinterMacro();
        IBeltPrinterMacro2 CreateBeltPrinterMacro2();
        IBeltPrinterJob CreateBeltPrinterJob();

        /// <summary>
        /// <value>is <c>true</c>, if this Belt Printer device supports QR Codes (Print, Upload) according to API V6.9</value>
        /// </summary>
        Boolean SupportsQRCodes { get; }
    }
}

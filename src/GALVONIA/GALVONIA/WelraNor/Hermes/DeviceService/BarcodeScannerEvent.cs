/*
 * The barcode scanner subsystem's single event byte.
 */
namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    internal enum BarcodeScannerEvent : byte
    {
        SCAN_RESULT = 0x01
    }
}

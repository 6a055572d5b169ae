/*
 * Barcode scanner command bytes for starting and cancelling a scan.
 */
namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    internal enum BarcodeScannerCommand: byte /* From Hermes_Dev.h # HERMES_DEV_BARCODESCANNER_COMMANDS */
    {
        START = 0x01,
        CANCEL = 0x02
    }
}

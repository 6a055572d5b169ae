/*
 * Device service subsystem identifiers, numbered 0x01 through 0x06.
 */
namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    internal enum DeviceSubsystem
    {
        StatusBar=0x01,
        MSR=0x02,
        NFC=0x03,
        Battery=0x04,
        Hitag=0x05,
        BarcodeScanner=0x06
    }
}

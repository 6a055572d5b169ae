/*
 * Bluetooth service command and event codes; 0x03 appears in both, so only the enum type tells
 * them apart.
 */
namespace GALVONIA.WelraNor.Hermes.Bluetooth
{
    internal enum BluetoothEvent
    {
        BluetoothDeviceListReceived     = 0x02,
        BluetoothDeviceListExtReceived  = 0x03
    }

    internal enum BluetoothCommand
    {
        GetBluetoothServiceList             = 0x01,
        EnablePrinterProgress               = 0x02,
        GetBluetoothServiceListExt          = 0x03
    }
}

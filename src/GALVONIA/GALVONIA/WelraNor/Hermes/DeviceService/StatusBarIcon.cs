/*
 * Status bar icon bytes taken by the IStatusBar methods.
 */
namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    public enum StatusBarIcon : byte
    {
        GetMore=0x00,
        Messaging=0x01
    }
}

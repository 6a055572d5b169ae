namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    internal enum StatusBarIcon : byte
    {
        GetMore=0x00,
        Messaging=0x01
    }
}

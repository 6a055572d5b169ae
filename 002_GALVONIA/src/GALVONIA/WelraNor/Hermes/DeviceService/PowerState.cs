namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    internal enum PowerState
    {
        POWEROFF,
        STANDBY,
        WAKEUP
    }
}

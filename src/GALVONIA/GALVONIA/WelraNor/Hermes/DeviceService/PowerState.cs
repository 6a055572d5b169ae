/*
 * Power states valued 0 to 2; POWEROFF is the default value.
 */
namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    public enum PowerState
    {
        POWEROFF,
        STANDBY,
        WAKEUP
    }
}

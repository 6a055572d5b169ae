/*
 * Battery codes that hold a command (0x01) and an event (0x10) in one enum.
 */
namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    internal enum BatterySubsystem: byte
    {
        ENABLE_BATTERY_EVENTS_COMMAND = 0x01,
        BATTERY_STATE_EVENT = 0x10
    }
}

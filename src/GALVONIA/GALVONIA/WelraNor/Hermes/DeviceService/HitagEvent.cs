/* From Hermes_Dev.h # HERMES_DEV_HITAG_EVENTS */
namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    internal enum HitagEvent: byte /* From Hermes_Dev.h # HERMES_DEV_HITAG_EVENTS */
    {
        READ_RESULT = 0x01
    }
}

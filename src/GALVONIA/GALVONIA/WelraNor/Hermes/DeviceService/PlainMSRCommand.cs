/*
 * Plain MSR bytes lie in the 0xA1 to 0xA4 range, apart from MSRCommand's 0x01 to 0x14 codes.
 */
namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    internal enum PlainMSREvent : byte /* From Hermes_Dev.h # HERMES_DEV_MSR_EVENTS */
    {
        READ_DATA = 0xA2,
        READ_ERROR = 0xA3
    }

    internal enum PlainMSRCommand : byte /* From Hermes_Dev.h # HERMES_DEV_MSR_COMMANDS */
    {
        BEGIN_READ = 0xA1,
        CANCEL_READ = 0xA4
    }
}

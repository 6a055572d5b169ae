/*
 * Hitag command bytes for starting and cancelling a UID read.
 */
namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    internal enum HitagCommand: byte /* From Hermes_Dev.h # HERMES_DEV_HITAG_COMMANDS */
    {
        READ_UID = 0x01,
        CANCEL_READ = 0x02
    }
}

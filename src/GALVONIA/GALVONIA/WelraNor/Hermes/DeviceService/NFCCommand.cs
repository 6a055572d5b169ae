namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    internal enum NFCEvent : byte /* From Hermes_Dev.h # HERMES_DEV_NFC_EVENTS */
    {
        READ_RESULT = 0xB1
    }

    internal enum NFCCommand : byte /* From Hermes_Dev.h # HERMES_DEV_NFC_COMMANDS */
    {
        READ_UID = 0xB0,
        CANCEL_READ = 0xB1
    }
}

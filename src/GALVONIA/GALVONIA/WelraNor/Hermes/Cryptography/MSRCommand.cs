/*
 * MSR event and command bytes; the commands form two groups, 0x01 with 0x03 and 0x10 to 0x14, and
 * 0x10 to 0x13 follow the order of IMSR's StartAuth, StartReadMSR, StopReadMSR and CancelReadMSR.
 */
namespace GALVONIA.WelraNor.Hermes.Cryptography
{
    internal enum MSREvent : byte
    {
        HHT_AUTHENTICATION = 0x02,
        HOST_AUTHENTICATION = 0x03,
        READ_DATA = 0x04,
        READ_ERROR = 0x05,
        ENCRYPTED_SESSION_CREATED = 0x06,
        ENCRYPTED_SESSION_INVALIDATED = 0x07
    }

    internal enum MSRCommand : byte
    {
        BEGIN_READ  = 0x01,
        AUTHENTICATE_HOST  = 0x03,
        START_AUTH = 0x10,
        START_READ = 0x11,
        STOP_READ = 0x12,
        CANCEL_READ = 0x13,
        CREATE_SESSION = 0x14
    }
}

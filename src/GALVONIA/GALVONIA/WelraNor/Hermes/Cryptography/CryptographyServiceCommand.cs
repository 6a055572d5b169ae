/*
 * Cryptography service event and command bytes; only 0x04 appears in both, as STORAGE_RESULT and
 * PUBLIC_KEY_VAR.
 */
namespace GALVONIA.WelraNor.Hermes.Cryptography
{
    internal enum CryptographyServiceEvent: byte
    {
        TEMP_KEY     = 0x02,
        STORAGE_RESULT = 0x04,
        TEMP_KEY_VAR = 0x05
    }

    internal enum CryptographyServiceCommand: byte
    {
        PUBLIC_KEY      = 0x01,
        PRE_MASTER_SECRET = 0x03,
        PUBLIC_KEY_VAR = 0x04
    }
}

/*
 * Cryptography subsystem identifiers, valued 0, 1 and 2 by declaration order.
 */
namespace GALVONIA.WelraNor.Hermes.Cryptography
{
    internal enum CryptographySubsystems
    {
        CryptographyService,
        MSR,
        RUBICON_MSR
    }
}

/*
 * Delegate receiving one int checksum, which SendAndUncompressFile uses twice.
 */
namespace GALVONIA.WelraNor.Hermes.FileIO
{
    public delegate void UncompressFileCheckSumCallback(int checksum);
}

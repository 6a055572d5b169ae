namespace GALVONIA.WelraNor.Hermes.FileIO
{
    internal delegate void UncompressFileCheckSumCallback(int checksum);
}

using System;

namespace GALVONIA.WelraNor.Hermes.Hitag
{
    internal enum Mode
    {
        Hitag1 = 0x01,
        Classic = 0x02
    }

    internal enum ReadHitagResult
    {
        Successfull,
        Timeout,
        Cancelled,
        IoError
    }

    internal interface IHitag
    {
        void ReadHitag(Mode mode, Byte timeout);
        void ReadHitag(Mode mode, int timeout);
        void CancelReadHitag();

        event EventHandler<ResultEventArgs> ReadFinished;
    }
}

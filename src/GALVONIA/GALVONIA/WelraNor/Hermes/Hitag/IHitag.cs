/*
 * Declares Hitag reading in Hitag1 or Classic mode with a timeout, its cancellation and
 * ReadFinished; ReadHitagResult lists the outcomes.
 */
using System;

namespace GALVONIA.WelraNor.Hermes.Hitag
{
    public enum Mode
    {
        Hitag1 = 0x01,
        Classic = 0x02
    }

    public enum ReadHitagResult
    {
        Successfull,
        Timeout,
        Cancelled,
        IoError
    }

    public interface IHitag
    {
        void ReadHitag(Mode mode, Byte timeout);
        /// <summary>
        /// An int timeout beside the Byte overload, which stops at 255.
        /// </summary>
        void ReadHitag(Mode mode, int timeout);
        void CancelReadHitag();

        event EventHandler<ResultEventArgs> ReadFinished;
    }
}

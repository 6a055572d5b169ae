/*
 * Declares MSR reading either in one ReadMSR call with a timeout and master key or as separate
 * StartAuth, StartReadMSR and StopReadMSR calls, with cancellation and a ReadMSRFinished event.
 */
using System;

namespace GALVONIA.WelraNor.Hermes.Cryptography
{
    public enum ReadMSRResult
    {
        Successfull,
        Timeout,
        Canceled,
        AuthenticationFailedOnDevice,
        IoError,
        MSRTestPending
    }

    public delegate void ReadMSRFinishedEventHandler(Object sender, ReadMSRFinishedEventArgs e);

    public interface IMSR
    {
        /// <summary>
        /// timeout is a Byte, so it cannot exceed 255.
        /// </summary>
        void ReadMSR(Byte timeout, SecureByteArray masterKey);
        void StartAuth(SecureByteArray masterKey);
        void StartReadMSR();
        void StopReadMSR();
        void CancelReadMSR();

        event ReadMSRFinishedEventHandler ReadMSRFinished;
    }
}

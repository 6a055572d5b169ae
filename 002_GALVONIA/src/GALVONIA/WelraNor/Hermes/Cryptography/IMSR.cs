using System;

namespace GALVONIA.WelraNor.Hermes.Cryptography
{
    internal enum ReadMSRResult
    {
        Successfull,
        Timeout,
        Canceled,
        AuthenticationFailedOnDevice,
        IoError,
        MSRTestPending
    }

    internal delegate void ReadMSRFinishedEventHandler(Object sender, ReadMSRFinishedEventArgs e);

    internal interface IMSR
    {
        void ReadMSR(Byte timeout, SecureByteArray masterKey);
        void StartAuth(SecureByteArray masterKey);
        void StartReadMSR();
        void StopReadMSR();
        void CancelReadMSR();

        event ReadMSRFinishedEventHandler ReadMSRFinished;
    }
}

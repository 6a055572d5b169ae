using System;

namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    internal enum PlainReadMSRResult
    {
        Successfull,
        Timeout,
        Canceled,
        IoError = 4,
        MSRTestPending
    }

    internal delegate void PlainReadMSRFinishedEventHandler(Object sender, PlainReadMSRFinishedEventArgs e);

    internal interface IPlainMSR
    {
        void ReadMSR(Byte timeout);
        void CancelReadMSR();

        event PlainReadMSRFinishedEventHandler PlainReadMSRFinished;
    }
}

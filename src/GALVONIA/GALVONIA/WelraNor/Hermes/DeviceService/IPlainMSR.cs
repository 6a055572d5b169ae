/*
 * Declares plain MSR reading with a Byte timeout, cancellation and the PlainReadMSRFinished event.
 */
using System;

namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    public enum PlainReadMSRResult
    {
        Successfull,
        Timeout,
        Canceled,
        /// <summary>
        /// Skipping 3 keeps IoError at 4 and MSRTestPending at 5, the same as their ReadMSRResult
        /// values.
        /// </summary>
        IoError = 4,
        MSRTestPending
    }

    public delegate void PlainReadMSRFinishedEventHandler(Object sender, PlainReadMSRFinishedEventArgs e);

    public interface IPlainMSR
    {
        void ReadMSR(Byte timeout);
        void CancelReadMSR();

        event PlainReadMSRFinishedEventHandler PlainReadMSRFinished;
    }
}

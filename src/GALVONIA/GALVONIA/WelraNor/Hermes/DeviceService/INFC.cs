/*
 * Declares NFC UID reading with a Byte timeout (0 to 255), its cancellation and the
 * ReadUIDFinished event; ReadNFCResult lists the outcomes.
 */
using System;

namespace GALVONIA.WelraNor.Hermes.DeviceService
{

    public enum ReadNFCResult
    {
        Successfull,
        Timeout,
        Cancelled,
        ReadIOError,
        NFCTestPending
    }

    // see hermes_dev.h
    public enum NFCISONorm
    {
        /// <summary>
        /// The values are sparse (0x00, 0x20, 0x30) rather than sequential.
        /// </summary>
        Unknown = 0x00,
        ISO15693 = 0x20,
        ISO14443A = 0x30
    }

    public delegate void NFCReadUIDFinishedEventHandler(Object sender, NFCReadUIDFinishedEventArgs e);

    public interface INFC
    {
        void ReadUID(Byte timeout);
        void CancelReadUID();
        event NFCReadUIDFinishedEventHandler ReadUIDFinished;
    }
}

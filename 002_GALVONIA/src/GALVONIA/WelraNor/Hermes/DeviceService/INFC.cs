using System;

namespace GALVONIA.WelraNor.Hermes.DeviceService
{

    internal enum ReadNFCResult
    {
        Successfull,
        Timeout,
        Cancelled,
        ReadIOError,
        NFCTestPending
    }

    // see hermes_dev.h
    internal enum NFCISONorm
    {
        Unknown = 0x00,
        ISO15693 = 0x20,
        ISO14443A = 0x30
    }

    internal delegate void NFCReadUIDFinishedEventHandler(Object sender, NFCReadUIDFinishedEventArgs e);

    internal interface INFC
    {
        void ReadUID(Byte timeout);
        void CancelReadUID();
        event NFCReadUIDFinishedEventHandler ReadUIDFinished;
    }
}

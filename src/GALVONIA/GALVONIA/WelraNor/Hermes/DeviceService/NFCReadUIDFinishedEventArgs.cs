/*
 * Carries the outcome of an NFC UID read: the result code and the tags parsed from the device's
 * data. When NFC reports a non-successful result, Tags is null.
 */
using System;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Hermes.NFC;
using NLog;

namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    public class NFCReadUIDFinishedEventArgs : EventArgs
    {
        private ReadNFCResult _result;
        private NFCTag[] _tags;

        public NFCReadUIDFinishedEventArgs(ReadNFCResult result, NFCTag[] tags)
        {
            _result = result;
            _tags = tags;
        }

        public ReadNFCResult Result
        {
            get { return _result; }
        }

        public NFCTag[] Tags
        {
            get { return _tags; }
        }
    }
}

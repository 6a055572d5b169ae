/*
 * Event data carrying one received ClassicTelegram; it is serializable, and Tele stays publicly
 * settable after construction.
 */
using System;

namespace GALVONIA.WelraNor.Special.Interop.CommonObject
{
    [Serializable]
    public class ClassicDataReceivedEventArgs : EventArgs
    {
        private ClassicTelegram _tele;

        public ClassicDataReceivedEventArgs(ClassicTelegram tele)
        {
            Tele = tele;
        }

        public ClassicTelegram Tele
        {
            get { return _tele; }
            set { _tele = value; }
        }
    }
}

/*
 * Event data for a received telegram, with a settable telegram and an IsOverEthernet flag that
 * defaults to false.
 */
using System;

namespace GALVONIA.WelraNor.Utils
{
    class ReceivedTelegramEventArgs : EventArgs
    {
        /// <summary>
        /// Leaves Telegram null until it is set through the property.
        /// </summary>
        internal ReceivedTelegramEventArgs()
            : base()
        {
        }

        public ReceivedTelegramEventArgs(ITelegram tele)
            : base()
        {
            this._tele = tele;
        }

        public ITelegram Telegram
        {
            get { return _tele; }
            set { _tele = value; }
        }

        internal bool IsOverEthernet
        {
            get { return _isOverEthernet; }
            set { _isOverEthernet = value; }
        }

        ITelegram _tele;
        bool _isOverEthernet = false;
    }
}

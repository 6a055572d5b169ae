/*
 * Narrows the received-telegram event data to ITelegramType0.
 */
namespace GALVONIA.WelraNor.Utils
{
    class ReceivedTelegramType0EventArgs : ReceivedTelegramEventArgs
    {
        internal ReceivedTelegramType0EventArgs()
            : base()
        {
        }

        public ReceivedTelegramType0EventArgs(ITelegramType0 tele)
            : base(tele)
        {
        }

        public ITelegramType0 Telegram
        {
            // Hides the base property; a stored telegram that is not an ITelegramType0 comes back
            // as null.
            get { return base.Telegram as ITelegramType0; }
        }
    }
}

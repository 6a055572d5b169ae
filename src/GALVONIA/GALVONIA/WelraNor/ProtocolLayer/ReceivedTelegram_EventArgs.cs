using System;

using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.ProtocolLayer
{
	/// <summary>
	/// receive event arguments for backward compatibility.
	/// </summary>
	[Obsolete("This class is obsolete. Use the ReceivedTelegramEventArgs instead.")]
	class ReceivedTelegram_EventArgs : ReceivedTelegramEventArgs
	{
		TelegramType0 _OLD_AND_OBOSOLETE_telegramType0;
		ITelegramType0 _NEW_telegramType0;

		internal ReceivedTelegram_EventArgs(ITelegramType0 tele)
			: base(tele)
		{
			_NEW_telegramType0 = tele;
		}
		/// <summary>
		/// keep for backward compatibility
		/// </summary>
		public ReceivedTelegram_EventArgs(TelegramType0 telegramData)
		{
			_OLD_AND_OBOSOLETE_telegramType0 = telegramData;
		}

		/// <summary>
		/// Convert the Telegram type 0 to the old and obsolete TelegramType0
		/// </summary>
		public TelegramType0 TelegramType0Data
		{
			get
			{
				if (this._OLD_AND_OBOSOLETE_telegramType0 == null && this._NEW_telegramType0 != null)
				{
					_OLD_AND_OBOSOLETE_telegramType0 = new TelegramType0(_NEW_telegramType0.SerialNumber,
						_NEW_telegramType0.TelegramNumber,
						_NEW_telegramType0.Type0InstructionAsValue,
						_NEW_telegramType0.TelegramData);
				}
				return _OLD_AND_OBOSOLETE_telegramType0;
			}
		}

		/// <summary>
		/// always return 0, because the Type0 telegram is only valid parameter for constructor
		/// </summary>
		public int TelegramType
		{
			get
			{
				return 0;
			}
		}

		/// <summary>
		/// Returns the Type0 telegram
		/// </summary>
		public new ITelegramType0 Telegram
		{
			get
			{
				return (ITelegramType0)base.Telegram;
			}
			set
			{
				base.Telegram = value;
			}
		}
	}
}

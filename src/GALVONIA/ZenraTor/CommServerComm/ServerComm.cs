/*
 * Adapts a ClassicCommClient to the IOMComm interface. The constructor subscribes to the client's
 * connected, connection-lost and received-telegram events and re-raises each one as this object's
 * own event, with this object as sender. Incoming telegrams are converted to type 0 through
 * TelegramConverter. Send works the other way: it converts a type-0 telegram to a ClassicTelegram
 * and hands it to the client. Dispose detaches the three handlers and drops the client, so Send
 * must not be called after Dispose.
 */
using System;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Special.Interop;
using GALVONIA.WelraNor.Special.Interop.CommonObject;

namespace ZenraTor.CommServerComm
{
	class ServerComm : IOMComm
	{
		private static NLog.Logger _logger = NLog.LogManager.GetLogger("INTEROP_CLIENT");
		
		private ClassicCommClient _classicComm;

		public ServerComm(ClassicCommClient client)
		{
			// The client is kept until Dispose sets this field to null.
			this._classicComm = client;
			_classicComm.NetworkConnected += new EventHandler(_classicComm_NetworkConnected);
			_classicComm.NetworkConnectionLost += new EventHandler(_classicComm_NetworkConnectionLost);
			_classicComm.ReceivedTelegram += new EventHandler<GALVONIA.WelraNor.Special.Interop.CommonObject.ClassicDataReceivedEventArgs>(_classicComm_ReceivedTelegram);
		}


		private void _classicComm_NetworkConnectionLost(object sender, EventArgs e)
		{
			_logger.Info("Galvonia network connection lost.");
			if (ConnectionLost != null)
				ConnectionLost(this, e);
			
		}

		private void _classicComm_NetworkConnected(object sender, EventArgs e)
		{
			_logger.Info("Galvonia network connection established.");
			if (Connected != null)
				Connected(this, e);
		}

		private void _classicComm_ReceivedTelegram(object sender, ClassicDataReceivedEventArgs e)
		{
			// The telegram is logged even when nobody listens. The conversion below only runs when
			// ReceivedTelegram has a subscriber.
			_logger.Debug("ReceivedTelegram: " + e.Tele.ToString());

			if (ReceivedTelegram != null)
			{
				ReceivedTelegramEventArgs receivedTelegramEventArgs = new ReceivedTelegramEventArgs();
				ITelegramType0 t = TelegramConverter.ToType0Telegram(e.Tele);
				receivedTelegramEventArgs.Telegram = t;

				ReceivedTelegram(this, receivedTelegramEventArgs);

			}
		}

		#region IOMComm Members

		public event EventHandler Connected;
		public event EventHandler ConnectionLost;
		public event EventHandler<ErrorProviderEventArgs> ErrorProvider;
		public event ConnectingEventHandler ConnectingStateChanged;
		
		public void Send(ITelegram tele)
		{
			// Only type-0 telegrams can be sent. Any other ITelegram makes this cast throw
			// InvalidCastException.
			GALVONIA.WelraNor.Utils.ITelegramType0 t = (ITelegramType0)tele;
			ClassicTelegram ct=TelegramConverter.ToClassicRemotingTelegram(t);

			_logger.Debug("Sending Telegram: " + ct.ToString());
			
			this._classicComm.Send(ct);
		}

		public event EventHandler<ReceivedTelegramEventArgs> ReceivedTelegram;
		
		#endregion

		#region IDisposable Members

		public void Dispose()
		{
			if (_classicComm != null)
			{
				// Removing a newly created delegate still detaches the original handler, because
				// delegate equality compares target and method.
				_classicComm.NetworkConnected -= new EventHandler(_classicComm_NetworkConnected);
				_classicComm.NetworkConnectionLost -= new EventHandler(_classicComm_NetworkConnectionLost);
				_classicComm.ReceivedTelegram -= new EventHandler<GALVONIA.WelraNor.Special.Interop.CommonObject.ClassicDataReceivedEventArgs>(_classicComm_ReceivedTelegram);
				// Because the field is cleared, a second Dispose call does nothing.
				_classicComm = null;
			}
		}

		#endregion
	}
}

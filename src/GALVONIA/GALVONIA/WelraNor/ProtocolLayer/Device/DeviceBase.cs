/*
 * Keeps a per-device send queue whose head is the telegram awaiting acknowledgement, and filters
 * incoming type-0 telegrams before raising them on the protocol handler. Outgoing telegrams get a
 * running number and go out at once only if the queue was empty. A matching ACK drops the head and
 * sends the next, a matching NAK is resolved by the subclass's GetActionForNak, and timer ticks
 * resend the head. Power-on and certain status telegrams clear both the queue and the duplicate
 * filter.
 */
using System;
using System.Collections;
using System.Windows.Forms;

using GALVONIA.Utils.Statistics;
using GALVONIA.WelraNor.ProtocolLayer.Compression;
using GALVONIA.WelraNor.Utils;
using NLog;

namespace GALVONIA.WelraNor.ProtocolLayer.Device
{
	/// <summary>
	/// Summary description for DeviceBase.
	/// </summary>
	internal abstract class DeviceBase : ITelegramSender
	{
		/// <summary>
		/// Answer chosen by a subclass for a NAK that matches the head telegram: DROP discards it
		/// and sends the next, REPEAT resends it after optimizing, RESET empties the whole queue.
		/// </summary>
		protected enum NakAction
		{
			DROP = 0,
			REPEAT,
			RESET
		}

		private int __serialNumber;

		protected virtual int _serialNumber
		{
			get { return __serialNumber; }
			set { __serialNumber = value; }
		}
	
		/// <summary>
		/// 0xFFFF acts as "nothing received yet": the next non-ACK/NAK telegram is forwarded unless
		/// its number equals this value.
		/// </summary>
		protected ushort _lastReceivedTelegramNumber = 0xFFFF;
		protected byte _telegramNumber=1;
		protected int _timeBaseCount;
		private int _retryCounter;

		/// <summary>
		/// The default of 1 means a resend on every second timer tick when no send comes in
		/// between.
		/// </summary>
		protected int _timeBaseMultiplier=1;

		/// <summary>
		/// Other threads can reach this list, so compound check-and-act steps lock SyncRoot; index
		/// 0 is the telegram last transmitted and still awaited.
		/// </summary>
		protected ArrayList _sendBuffer= ArrayList.Synchronized( new ArrayList() );
		protected ICommunication _protocolFramer;
		protected ProtocolHandler _protocolHandler;

		protected ITelegramOptimizer _telegramOptimizer;
		private ITelegramType0 _lastReceivedTelegram;
		private int _gesparteTelegramme;
		private static Logger _logger=LogManager.GetLogger("GALVONIA.WelraNor.ProtocolLayer.Device.DeviceBase");

		#region Constructor and Init
		public DeviceBase(int serialNr, ICommunication protocframer, ProtocolHandler protocolhandler)
		{
			_logger.Debug("DeviceBase.DeviceBase(int,ICommunication, ProtocolHandler)  start");
			_serialNumber = serialNr;
			_protocolFramer = protocframer; 
			_protocolHandler = protocolhandler;
			_logger.Debug("DeviceBase.DeviceBase(int,ICommunication, ProtocolHandler)  end");
		}

		#endregion

		#region	Handling
		protected virtual void DoTimerEvent()
		{
			try
			{
				// Example with multiplier 1: a tick at count 0 raises it to 1, the next tick finds
				// 1 >= 1, resends and resets to 0, so a resend happens every multiplier+1 ticks.
				if  (_timeBaseCount >= _timeBaseMultiplier)
				{
					HandleRepeateTimeout();
					_timeBaseCount = 0;
				}
				else
					_timeBaseCount++;
			}
			catch(Exception ex)
			{
				_logger.Warn("DeviceBase.DoTimerEvent ex=" + ex.ToString());
			}
		}

		protected virtual void HandleRepeateTimeout()
		{
			RepeatTele(false);
		}

		#endregion

		public virtual void ReceivedTelegramType0(ITelegramType0 data)
		{
			_logger.Debug("DeviceBase.ReceivedTelegramType0 start - snr={0} instr={1} telNr={2} _lastReceivedTelegramNumber={3}", data.SerialNumber, data.Instruction, data.TelegramNumber, _lastReceivedTelegramNumber);
			try
			{
				if (data.Instruction == Type0_Instruction.GALVONIA_POWER_ON_INSTR)
				{
					ResetLastTelegramNumber();
				}

				byte[] tmp = data.Data.RawData;
				// This is read for every telegram, so RawData shorter than three bytes throws, and
				// the catch below only logs it.
				byte StatusByte=tmp[2];

				// Bit 0x80 of that status byte is handled like a power-on: queue and duplicate
				// filter are reset before this telegram is checked, so it then passes the
				// duplicate check.
				if (data.Instruction == Type0_Instruction.RF_PRINTER_STATUS_INSTR
					&& (StatusByte & 0x80) != 0)
				{
					ResetLastTelegramNumber();
				}

			//if ACK/NACK suppressed, then ack/nack telegrams are not forwarded
				if (( data.Instruction == Type0_Instruction.ACK_INSTR 
					|| data.Instruction == Type0_Instruction.NAK_INSTR ))
				{
					if (!ProtocolFactory.Configuration.AckNackFilterEnabled)
					{
						_protocolHandler.RiseReceivedTelegram_Event(new ReceivedTelegram_EventArgs( data ) );
					}
				}
				else if( _lastReceivedTelegramNumber != data.TelegramNumber )
				{
					// The number is remembered before raising the event, so an immediate resend
					// with the same number is dropped by the branch below.
					_lastReceivedTelegramNumber = data.TelegramNumber;
					_lastReceivedTelegram = data;
					_protocolHandler.RiseReceivedTelegram_Event(new ReceivedTelegram_EventArgs( data ) );
				}
				else
				{
					_logger.Warn(@"DeviceBase.ReceivedTelegramType0 !! IGNORING received telegram because telegram number was already received. _lastReceivedTelegramNumber={0}; tele={1}", 
						_lastReceivedTelegramNumber, data.ToString());
				}
			}
			catch(Exception ex)
			{
				_logger.Fatal("DeviceBase.ReceivedTelegramType0 EXCEPTION - " + ex.ToString());
			}
			_logger.Debug("DeviceBase.ReceivedTelegramType0 end");
		}

		/// <summary>
		/// Clears pending sends as well as the receive filter, so telegrams queued before the reset
		/// are discarded rather than retransmitted.
		/// </summary>
		private void ResetLastTelegramNumber()
		{
			_lastReceivedTelegramNumber = 0xFFFF;

			
			lock (_sendBuffer.SyncRoot)
			{
				_sendBuffer.Clear();
			}
			UpdateStatistics(0);

			_logger.Debug("DeviceBase.ReceivedTelegramType0 - SendBuffer cleared");
		}



		protected ICompressibleTelegram GetLastTelegram()
		{
			return GetLastTelegram(false);
		}

		private ICompressibleTelegram GetLastTelegram(bool remove)
		{
			ICompressibleTelegram tele=null;

			lock (_sendBuffer.SyncRoot)
			{
				if (_sendBuffer.Count>0)
				{
					tele = (ICompressibleTelegram)_sendBuffer[0];

					if( remove)
					{
						_sendBuffer.RemoveAt(0);
					}
				}
			}

			return tele;
		}

		private void SendNextTeleRemoveOld()
		{
			if (_logger.IsDebugEnabled)
			{
				ITelegramType0 oldSent = GetLastTelegram();
				_logger.Debug("DeviceBase.SendNextTeleRemoveOld start - oldSent={0}", oldSent.ToString());
			}

			//remove the telegram with the ACK // this doesn't take telgram numbers into account... so ack is interpreted as the ack of the first tele
			GetLastTelegram(true);

			// The ACK is taken as belonging to the head telegram; the remaining count decides
			// whether another is sent and is what the statistics report.
			int count;
			lock (_sendBuffer.SyncRoot)
			{
				count = _sendBuffer.Count;
			}
			if (count  >0)
			{
				Optimize();

				SendTelegram( GetLastTelegram() );
			}

			UpdateStatistics(count);

			_logger.Debug("DeviceBase.SendNextTeleRemoveOld end");

		}


		private void RepeatTele()
		{
			RepeatTele(true);
		}
		/// <summary>
		/// The first count check runs without the lock only to skip work; the head is re-read under
		/// the lock because the queue may have been cleared meanwhile, and SendTelegram ignores a
		/// null.
		/// </summary>
		private void RepeatTele(bool allowOptimize)
		{
			if( _sendBuffer.Count>0)
			{
				_logger.Debug( "DeviceBase.RepeatTele start (optimize=" + allowOptimize.ToString() + ") SendBufferCount = " + _sendBuffer.Count );

			//most recent tele is the first
				if( allowOptimize )
					Optimize();
				
				ICompressibleTelegram tele = null;
				lock (_sendBuffer.SyncRoot)
				{
					if (_sendBuffer.Count>0)
					{
						tele = (ICompressibleTelegram)_sendBuffer[0];
					}
				}

				SendTelegram(tele);
				_logger.Debug("Handled RepeatTele for " + SerialNumber );
			}
		
			if (allowOptimize)
				UpdateStatistics(_sendBuffer.Count);
		}

		/// <summary>
		/// Runs only with an optimizer set and at least two queued telegrams; OptimizeQueue works
		/// on the list in place, and any drop in count is added to the total. Example: 5 queued, 3
		/// left, total rises by 2.
		/// </summary>
		protected virtual void Optimize()
		{
			_logger.Debug("DeviceBase.Optimize start sendBufferTeleCount={0}", _sendBuffer.Count);

			if (_telegramOptimizer==null )
				return;

			lock (_sendBuffer.SyncRoot)
			{
				if (_sendBuffer.Count>1)
				{
					int tmp = _sendBuffer.Count;
					_telegramOptimizer.OptimizeQueue( _sendBuffer );
					int gespart = tmp - _sendBuffer.Count;
					if (gespart>0)
					{
						_gesparteTelegramme += gespart;
						_logger.Info("SNR " + SerialNumber +":Teleoptimizer hat ganzes Telegram gespart!!!! (Nr. "+ _gesparteTelegramme + ")");
					}
				}
			}

			_logger.Debug("DeviceBase.Optimize end sendBufferTeleCount={0}", _sendBuffer.Count);
		}


		protected void ResetStatistics()
		{
			StatManager<int,int>.GetManager("GALVONIA.ProtocolLayer.Device.SEND_BUF_SIZE").SetAll(0);
		}

		private void UpdateStatistics(int sendBuffSize)
		{
			StatManager<int,int>.GetManager("GALVONIA.ProtocolLayer.Device.SEND_BUF_SIZE")[SerialNumber].Value = sendBuffSize;
		}
	
		// send a telgram
		// custom implementation in subclasses
		protected virtual void SendOverride(ICompressibleTelegram tele)
		{
			_logger.Debug("DeviceBase.Send: " + tele.ToString() );

			try
			{
				// The number is set before queuing, so a later ACK or NAK can be matched against
				// the head by it.
				tele.TelegramNumber = _telegramNumber++;
				
				// This is decided before Add: only a telegram entering an empty queue goes out
				// now; others wait until an ACK or NAK advances the queue.
				int sendnow = _sendBuffer.Count==0?1:0;

				_sendBuffer.Add(tele);
					
				if(sendnow==1)
					SendTelegram( tele );

				_logger.Debug("DeviceBase.Send - SendBuffer.Count=" + _sendBuffer.Count);

				UpdateStatistics(_sendBuffer.Count);
			}
			catch (Exception ex)
			{
				_protocolHandler.RiseErrorProvider_Event( new GALVONIA.WelraNor.Utils.ErrorProviderEventArgs( ex,"DeviceBase.Send(ITelegram): "  + ex.Message ) );
				
			}
		}

		private void SendTelegram(ICompressibleTelegram tele)
		{
			if (tele!=null)
			{
				// Clearing the tick counter around the send restarts the resend timeout from this
				// transmission.
				_timeBaseCount = 0;
				_protocolFramer.SendTelegram(tele, _retryCounter);
				_timeBaseCount = 0;
			}
		}

		public int SerialNumber
		{
			get { return _serialNumber; }
		}


	#region ITelegramSender Member

		/// <summary>
		/// The cast to ITelegramType0 sits outside any try, so another telegram type throws to the
		/// caller.
		/// </summary>
		void ITelegramSender.Send(ITelegram tele)
		{
			CompressibleTelegram tmp = new CompressibleTelegram( (ITelegramType0)tele ); 
			SendOverride( tmp );
		}

		void ITelegramSender.ReceivedAck(int telegramNumber)
		{
			ITelegramType0 oldSentTele = this.GetLastTelegram();
			// An ACK whose number is not the head's is ignored, leaving the head to be resent by
			// the timer.
			if (oldSentTele!=null && oldSentTele.TelegramNumber == telegramNumber)
			{
				_retryCounter = 0;
				this.SendNextTeleRemoveOld();
			}
		}

		protected abstract NakAction GetActionForNak(NakReason reason);

		void ITelegramSender.ReceivedNak(int telegramNumber, NakReason reason)
		{
			ITelegramType0 oldSentTele = this.GetLastTelegram();
			
			if (oldSentTele!=null && oldSentTele.TelegramNumber == telegramNumber)
			{
				switch (GetActionForNak(reason))
				{
					case NakAction.DROP:
						SendNextTeleRemoveOld();
						break;
					case NakAction.REPEAT:
						RepeatTele();
						break;
					case NakAction.RESET:
						this.ResetSend();
						break;
				}
			}
		}

		#endregion


		void ITelegramSender.TimerFired()
		{
			this.DoTimerEvent();
		}

	#region ITelegramSender Member

		/// <summary>
		/// Same effect as a power-on reset: empties the queue, publishes size 0 and re-arms the
		/// duplicate filter.
		/// </summary>
		protected void ResetSend()
		{
			lock (_sendBuffer.SyncRoot)
			{
				_sendBuffer.Clear();
				_logger.Debug(@"Resetting send buffer");
			}

			UpdateStatistics(_sendBuffer.Count);
			
			_lastReceivedTelegramNumber=0xFFFF;
		}

		#endregion

	}
}

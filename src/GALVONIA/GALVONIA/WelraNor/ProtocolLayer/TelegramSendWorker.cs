using System.Collections;
using System.Collections.Generic;
using System.Threading;

using NLog;

using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.ProtocolLayer
{
	/// <summary>
	/// worker thread that uses the ITelegramSenderRepository to
	/// route the outstanding Feedback telegrams to the responsible TelegramSender
	/// </summary>
	class TelegramSendWorker
	{
		private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.ProtocolLayer.ProtocolHandler");

		#region abstract workitem
		abstract class WorkItem
		{
			public abstract void Execute();
		}
		#endregion abstract workitem
		
		#region derieved classes for different work items
		/// <summary>
		/// mapping to TelegramSender.Send is done in the WorkerThread
		/// </summary>
		class SendWorkItem : WorkItem
		{
			readonly ITelegramSenderRepository _repos;
			readonly ITelegram _tele;

			public SendWorkItem(ITelegramSenderRepository repos, ITelegram tele)
			{
				_repos = repos;
				_tele = tele;
			}

			public override void Execute()
			{
				ITelegramSender send = _repos.GetTelegramSender(_tele.SerialNumber);
				if (send != null)
				{
					send.Send(_tele);
				}
			}
		}

		/// <summary>
		/// mapping to TelegramSender.ReceivedAck is done in the WorkerThread
		/// </summary>
		class AckWorkItem : WorkItem
		{
			readonly ITelegramSenderRepository _repos;
			readonly int _snr;
			readonly int _telNr;

			public AckWorkItem(ITelegramSenderRepository repos, int snr, int telNr)
			{
				_repos = repos;
				_snr = snr;
				_telNr = telNr;
			}

			public override void Execute()
			{
				ITelegramSender send = _repos.GetTelegramSender(_snr);
				if (send != null)
				{
					send.ReceivedAck(_telNr);
				}
			}
		}

		/// <summary>
		/// mapping to TelegramSender.ReceivedNak is done in the WorkerThread
		/// </summary>
		class NakWorkItem : WorkItem
		{
			readonly ITelegramSenderRepository _repos;
			readonly int _snr;
			readonly int _telNr;
			readonly NakReason _reason;

			public NakWorkItem(ITelegramSenderRepository repos, int snr, int telNr, NakReason reason)
			{
				_repos = repos;
				_snr = snr;
				_telNr = telNr;
				_reason = reason;
			}

			public override void Execute()
			{
				ITelegramSender send = _repos.GetTelegramSender(_snr);
				if (send != null)
				{
					send.ReceivedNak(_telNr, _reason);
				}
			}
		}
		#endregion


		Thread _workerThread;
		AutoResetEvent _event;
		volatile bool _quit;
		volatile bool _timerFired;
		Queue<WorkItem> _work = new Queue<WorkItem>();

		ITelegramSenderRepository _repository;

		/// <summary>
		/// setup the  worker
		/// </summary>
		public void Init(ITelegramSenderRepository repos)
		{
			_repository = repos;
			_event = new AutoResetEvent(false);
			_workerThread = new Thread(new ThreadStart(ThreadStart));
			_workerThread.Name = "TelegramSendWorker";
			_workerThread.Start();
		}

		/// <summary>
		/// Stop the worker
		/// </summary>
		public void Close()
		{
			_quit = true;
			if (_event != null)
			{
				_event.Set();
				if (_workerThread != null)
				{
					_workerThread.Join();
					_workerThread = null;
				}
				_event.Close();
			}
		}

		/// <summary>
		/// enqueue the input to the worker and return without blocking
		/// </summary>
		public void Send(ITelegram tele)
		{
			lock (_work)
			{
				_work.Enqueue(new SendWorkItem(_repository, tele));
			}
			_event.Set();
		}

		/// <summary>
		/// enqueue the input to the worker and return without blocking
		/// </summary>
		public void ReceivedAck(int snr, int telNr)
		{
			lock (_work)
			{
				_work.Enqueue(new AckWorkItem(_repository, snr, telNr));
			}
			_event.Set();
		}

		/// <summary>
		/// enqueue the input to the worker and return without blocking
		/// </summary>
		public void ReceivedNak(int snr, int telNr, NakReason reason)
		{
			lock (_work)
			{
				_work.Enqueue(new NakWorkItem(_repository, snr, telNr, reason));
			}
			_event.Set();
		}

		private void ThreadStart()
		{
			_logger.Debug("TelegramSendWorker started");
			while (!_quit)
			{
				_event.WaitOne(); // one and the queue is locked -> cpu busy
				while (!_quit)
				{
					WorkItem item;
					lock (_work)
					{
						if (_work.Count == 0)
						{
							break;
						}
						item = _work.Dequeue();
					}

					item.Execute();
				}

				if (!_quit && _timerFired)
				{
					_timerFired = false;
					foreach (ITelegramSender sender in _repository.GetSenderList())
					{
						sender.TimerFired();
					}
				}
			}
			_logger.Debug("TelegramSendWorker ended");
		}

		public void TimerFired()
		{
			_timerFired = true;
			_event.Set();
		}


	}

}

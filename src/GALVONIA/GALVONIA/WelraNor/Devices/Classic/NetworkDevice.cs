/*
 * Serializes traffic to a base station through one queue. An item that waits for a response blocks
 * the queue until an XMT_ROUTER_INSTR reply arrives, or, for a serial-number scan, until the
 * timeout fires. Each reply is decoded according to the sub-command that was sent (version,
 * channel number or base-station serial numbers) and handed to that item's callback. A
 * serial-number scan also reconciles the device repository, so network devices that did not answer
 * are removed and newly found ones are created. The queue, the current item and the host-login
 * flag are shared by sending, receiving and timer code.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.Threading;
using GALVONIA.WelraNor.ProtocolLayer;
using static GALVONIA.WelraNor.ProtocolLayer.TelegramType0;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Logging;
using GALVONIA.Utils;

namespace GALVONIA.WelraNor.Devices.Classic
{
	internal class NetworkDevice : ClassicDeviceImpl, INetworkDevice
	{
		/// <summary>
		/// Milliseconds a serial-number scan waits for its answer before it is ended as if no
		/// devices were found.
		/// </summary>
		internal const int NETWORK_INSPECTION_TIMEOUT = 5000;
		
		/// <summary>
		/// Set when a HOST_LOGIN_INSTR telegram arrives that was not consumed as a router reply.
		/// Serial-number scans are refused until then, and Dispose clears it.
		/// </summary>
		protected bool _hostLoginReceived;
		/// <summary>
		/// The sent item still waiting for its XMT_ROUTER_INSTR answer; while this has a value,
		/// DequeueInstr sends nothing else.
		/// </summary>
		private CmdInstructionQueueItem? _currentRouterInstruction;
		private Queue<CmdInstructionQueueItem> _routerCmdInstrQueue = new Queue<CmdInstructionQueueItem>();
		/// <summary>
		/// Scan timeout; its Elapsed event is wired in the constructor.
		/// </summary>
		private ITimer _timerTimeout;
		/// <summary>
		/// Repository reconciled by scan answers and timeouts; it must be set before either can
		/// occur.
		/// </summary>
		private IEditableDeviceRepository _devRepo;

		#region ** constructor(s) **
		/// <summary>
		/// Supplies a ThreadingTimer for the scan timeout; the other constructor accepts any
		/// ITimer.
		/// </summary>
		protected NetworkDevice(GALVONIADeviceType devType, int serialNumber, IOMCommOut output, IOMCommIn input)
			: this(devType, serialNumber, output, input, new ThreadingTimer())
		{
		}

		protected NetworkDevice(GALVONIADeviceType devType, int serialNumber, IOMCommOut output, IOMCommIn input, ITimer timerTimeout)
			: base(devType, serialNumber, output, input , null)
		{
			_timerTimeout = timerTimeout;
			_timerTimeout.Elapsed += _timerTimeout_Elapsed;
		}
		#endregion ** constructor(s) **

		internal IEditableDeviceRepository DevRepo
		{
			get
			{
				return _devRepo;
			}
			set
			{
				_devRepo = value;
			}
		}

		#region ** TelegramInterpreterClassic2 implementation **
		/// <summary>
		/// Tells the base interpreter that ROUTER_CMD_INSTR is this device's default instruction.
		/// </summary>
		protected override Type0_Instruction GetDefaultInstruction()
		{
			return Type0_Instruction.ROUTER_CMD_INSTR;
		}
		#endregion ** TelegramInterpreterClassic2 implementation **

		#region ** device manipulation methods/API **
		/// <summary>
		/// Queues a router sub-command without arming the scan timeout.
		/// </summary>
		private void EnqueueRouterCmdInstr(RouterSubCommand routerSubInstruction, Delegate callback, bool waitForResponse)
		{
			EnqueueRouterCmdInstr(routerSubInstruction, callback, false, waitForResponse);
		}

		/// <summary>
		/// Enqueues and immediately tries to send, so a new item goes out at once if nothing is
		/// waiting for an answer.
		/// </summary>
		private void EnqueueInstr(CmdInstructionQueueItem instruction)
		{
			lock (((ICollection)_routerCmdInstrQueue).SyncRoot)
			{
				_routerCmdInstrQueue.Enqueue(instruction);
				DequeueInstr();
			}
		}
		private void EnqueueRouterCmdInstr(RouterSubCommand routerSubInstruction, Delegate callback, bool timeout, bool waitForResponse)
		{
			EnqueueInstr(new CmdInstructionQueueItem(new RouterCmdInstrQueueItem(routerSubInstruction, callback, timeout), waitForResponse));
		}

		/// <summary>
		/// Sends queued items in order while no item is pending. An item that waits for a response
		/// becomes current and stops the loop; one that does not is sent and the loop goes on.
		/// Example: for a queue of a SET_CHANNEL_NR telegram, a channel request and a version
		/// request, it sends the telegram and the channel request, then stops; the version request
		/// waits for the next XMT_ROUTER_INSTR. The lock is re-entrant, so being called from
		/// EnqueueInstr while the lock is held is allowed.
		/// </summary>
		private void DequeueInstr()
		{

			lock (((ICollection)_routerCmdInstrQueue).SyncRoot)
			{
				bool tryDeQueue;
				do
				{
					tryDeQueue = false;
					if (!_currentRouterInstruction.HasValue && _routerCmdInstrQueue.Count > 0)
					{
						var instruction = _routerCmdInstrQueue.Dequeue();
						if (instruction.WaitForResponse)
						{
							_currentRouterInstruction = instruction;
						}
						else
						{
							// continue to dequeue if telegram can not be finished by an answer.
							tryDeQueue = true;
						}

						if (instruction.RouterCmd.HasValue)
						{
							SendRouterCmdInstr(instruction.RouterCmd.Value.RouterSubCommand);
							if (instruction.RouterCmd.Value.Timeout)
							{
								// Only items created with the timeout flag arm the timer, and in
								// this class those are serial-number scans; the elapsed handler
								// then ends the wait.
								_timerTimeout.Start(NETWORK_INSPECTION_TIMEOUT, Timeout.Infinite);
							}
						}
						else if (instruction.Telegram != null)
						{
							// Pre-built telegrams go to base.Send, not this class's Send override,
							// because the override would put them back in the queue.
							base.Send(instruction.Telegram);
						}
					}
				} while (tryDeQueue);
			}
		}
		/// <summary>
		/// Wraps one sub-command byte as the data of a ROUTER_CMD_INSTR telegram for this device's
		/// serial number, and sends it directly without queuing.
		/// </summary>
		protected void SendRouterCmdInstr(RouterSubCommand routerSubInstruction)
		{
			var data = new byte[] { (byte)routerSubInstruction };
			SendRouterCmdInstr(data);
		}

		private void SendRouterCmdInstr(byte[] data)
		{
			ITelegramType0 tele = ProtocolFactory.CreateTelegramType0(SerialNumber, Type0_Instruction.ROUTER_CMD_INSTR);

			tele.Data.Add(ProtocolFactory.CreateCommand(data));

			base.Send(tele);
		}

		/// <summary>
		/// Routes every outgoing telegram through the queue. Router commands whose first byte names
		/// a known request are rebuilt through the API methods with a null callback, so their
		/// answers are matched and decoded but nobody is notified. SYSTEM_RESET also discards
		/// everything already queued. A base-station serial request made before host login is
		/// refused, so that telegram is dropped.
		/// </summary>
		protected override void Send(ITelegramType0 type0Tele)
		{
			Type0_Instruction instruction = type0Tele.Instruction;
			if (instruction == Type0_Instruction.ROUTER_CMD_INSTR)
			{
				// Expects at least one data byte, whose value selects the sub-command.
				switch ((RouterSubCommand)type0Tele.TelegramData[0])
				{
					case RouterSubCommand.SYSTEM_RESET:
						Reset();
						break;
					case RouterSubCommand.GET_SOFTWARE_VERSION:
						GetVersion(null);
						break;
					case RouterSubCommand.GET_CHANNEL_NR:
						GetChannelNumber(null);
						break;
					case RouterSubCommand.SET_CHANNEL_NR:
						// A channel change is queued as is and does not wait for an answer.
						EnqueueInstr(new CmdInstructionQueueItem(type0Tele));
						break;
					case RouterSubCommand.GET_BASE_STATIONS_SNR:
						RequestOMBSNR((GetSerialNumberCallback)null);
						break;
					default:
						EnqueueInstr(new CmdInstructionQueueItem(type0Tele));
						break;
				}
			}
			else
			{
				EnqueueInstr(new CmdInstructionQueueItem(type0Tele));
			}
		}

		#endregion
		
		#region ** OMInterpreterUSBCLASSIC3 implementation **
		/// <summary>
		/// Sealed so every incoming telegram passes the queue logic. First the current router item
		/// may consume an XMT_ROUTER_INSTR reply; then subclasses see the telegram through
		/// OnReceivedTelegramInternal; the base handler gets only telegrams neither consumed. The
		/// direct cast assumes every telegram is ITelegramType0.
		/// </summary>
		protected sealed override void OnReceivedTelegram(ITelegram telegram)
		{
			ITelegramType0 tele = (ITelegramType0)telegram;

			bool handled = HandleXmtInstruction(tele);
			if (!handled && tele.Instruction == Type0_Instruction.HOST_LOGIN_INSTR)
			{
				_hostLoginReceived = true;
			}

			// The non-short-circuit | makes OnReceivedTelegramInternal run even when the reply was
			// already handled, so subclasses see every telegram.
			if (!(handled | OnReceivedTelegramInternal(telegram)))
			{
				base.OnReceivedTelegram(telegram);
			}

			// internal dequeue - each telegram initiated here has to be finished with a response from base station (e.g. xmt_router_instr)!!
			if (tele.Instruction == Type0_Instruction.XMT_ROUTER_INSTR)
			{
				// HandleXmtInstruction has already cleared the pending router item, so this sends
				// the next queued items.
				DequeueInstr();
			}
		}

		/// <summary>
		/// Subclass hook; returning true keeps the telegram away from the base handler.
		/// </summary>
		protected virtual bool OnReceivedTelegramInternal(ITelegram telegram)
		{
			return false;
		}

		/// <summary>
		/// Decodes an XMT_ROUTER_INSTR reply according to the sub-command the pending item sent,
		/// then clears the pending item whatever the decoding result. A decoder returns true only
		/// if it accepted the data and found a callback of the expected type. A reset reply, or a
		/// sub-command without a case, counts as handled.
		/// </summary>
		private bool HandleXmtInstruction(ITelegramType0 tele)
		{
			if (tele.Instruction == Type0_Instruction.XMT_ROUTER_INSTR)
			{
				if (_currentRouterInstruction.HasValue)
				{
					if (_currentRouterInstruction.Value.RouterCmd.HasValue)
					{
						var currentRouterInstrQueueItem = _currentRouterInstruction.Value.RouterCmd.Value;

						Delegate callback = currentRouterInstrQueueItem.Callback;
						bool handled = true;

						//router instruction
						switch (currentRouterInstrQueueItem.RouterSubCommand)
						{
							case RouterSubCommand.GET_BASE_STATIONS_SNR:
								handled = HandleOMBSNRAnswer(tele.TelegramData, callback);
								break;

							case RouterSubCommand.GET_CHANNEL_NR:
								handled = HandleChannelNumberAnswer(tele.TelegramData, callback);
								break;

							case RouterSubCommand.GET_SOFTWARE_VERSION:
								handled = HandleFirmwareVersionAnswer(tele.TelegramData, callback);
								break;

							case RouterSubCommand.SYSTEM_RESET:
								break;
						}

						lock (((ICollection)_routerCmdInstrQueue).SyncRoot)
						{
							_currentRouterInstruction = null;
						}

						return handled;
					}
				}
			}

			return false;
		}
		#endregion

		#region ** INetworkDevice implementation **
		/// <summary>
		/// Queues a version request that waits for its answer; the callback may be null.
		/// </summary>
		public void GetVersion(GetVersionCallback callback)
		{
			EnqueueRouterCmdInstr((RouterSubCommand)0x82, callback, true);
		}

		/// <summary>
		/// Needs exactly two bytes: the first is the minor part and the second the major part, so
		/// bytes 03 01 give version 1.3. The version is stored even without a callback, but the
		/// reply counts as handled only when a GetVersionCallback was given.
		/// </summary>
		private bool HandleFirmwareVersionAnswer(byte[] xmtRouterInstructionData, Delegate callback)
		{
			bool handled = false;
			if (xmtRouterInstructionData != null && xmtRouterInstructionData.Length == 2)
			{
				Version version = new Version(xmtRouterInstructionData[1], xmtRouterInstructionData[0]);
				SetVersion(version);

				var cb = callback as GetVersionCallback;
				if (cb != null)
				{
					cb(this, version);
				}

				handled = (cb != null);
			}

			return handled;
		}

		/// <summary>
		/// Queues a channel-number request that waits for its answer.
		/// </summary>
		public virtual void GetChannelNumber(GetChannelNumberCallback callback)
		{
			EnqueueRouterCmdInstr((RouterSubCommand)0x83, callback, true);
		}

		/// <summary>
		/// The public form always arms the scan timeout.
		/// </summary>
		public bool RequestOMBSNR(GetSerialNumberCallback callback)
		{
			return RequestOMBSNR(callback, true);
		}
		/// <summary>
		/// Returns false and queues nothing until a host login has been seen. Otherwise it queues a
		/// scan that waits for its answer, with or without the timeout.
		/// </summary>
		protected bool RequestOMBSNR(GetSerialNumberCallback callback, bool timeout)
		{
			if (_hostLoginReceived)
			{
				EnqueueRouterCmdInstr((RouterSubCommand)0x81, callback, timeout, true);
				return true;
			}
			return false;
		}

		/// <summary>
		/// Reads the data as pairs of little-endian 16-bit serial numbers, and only accepts the
		/// reply if the first one is this device's own. Example: bytes 34 12 78 56 give 0x1234 and
		/// 0x5678, accepted only if SerialNumber is 0x1234. Empty or odd-length data, or a
		/// different first number, is ignored and the timeout keeps running. On acceptance the
		/// timeout stops and the repository is reconciled before the callback runs.
		/// </summary>
		private bool HandleOMBSNRAnswer(byte[] xmtRouterInstructionData, Delegate callback)
		{
			bool handled = false;
			if (xmtRouterInstructionData.Length > 0 && (xmtRouterInstructionData.Length % 2) == 0)
			{
				IList<int> foundSerialNumbers = new List<int>();
				//Add base station serial number to collection of found serial numbers
				int number = (xmtRouterInstructionData[0] + (xmtRouterInstructionData[1] << 8));
				if (number == SerialNumber)
				{
					_timerTimeout.Stop();

					foundSerialNumbers.Add(number);
					// add all other found serial numbers
					for (int i = 2; i < xmtRouterInstructionData.Length; i += 2)
					{
						number = (xmtRouterInstructionData[i] + (xmtRouterInstructionData[i + 1] << 8));
						foundSerialNumbers.Add(number);
					}

					UpdateDeviceRepository(foundSerialNumbers);

					var cb = callback as GetSerialNumberCallback;
					if (cb != null)
					{
						cb();
					}

					handled = (cb != null);
				}
			}

			return handled;
		}

		/// <summary>
		/// Acts only when the pending item is a serial-number scan; other pending items ignore the
		/// timeout. The scan is treated as finding nothing, so every device the factory classes as
		/// a network device leaves the repository. Then the callback runs, the pending item is
		/// cleared and the next queued item is sent.
		/// </summary>
		private void _timerTimeout_Elapsed(Object sender, EventArgs e)
		{
			if (!_currentRouterInstruction.HasValue) return;
			if (!_currentRouterInstruction.Value.RouterCmd.HasValue) return;

			var currentRouterInstrQueueItem = _currentRouterInstruction.GetValueOrDefault().RouterCmd.GetValueOrDefault();
			switch (currentRouterInstrQueueItem.RouterSubCommand)
			{
				case RouterSubCommand.GET_BASE_STATIONS_SNR:
					UpdateDeviceRepository(new int[] { });
					var cb = currentRouterInstrQueueItem.Callback as GetSerialNumberCallback;
					if (cb != null)
					{
						cb();
					}

					lock (((ICollection)_routerCmdInstrQueue).SyncRoot)
					{
						_currentRouterInstruction = null;
					}
					DequeueInstr();
					break;
			}
		}

		/// <summary>
		/// Discards all queued items and any pending wait. It then queues the reset without waiting
		/// for an answer, so the reset goes out immediately and the queue keeps flowing.
		/// </summary>
		public void Reset()
		{
			lock (((ICollection)_routerCmdInstrQueue).SyncRoot)
			{
				_routerCmdInstrQueue.Clear();
				_currentRouterInstruction = null;
			}
			EnqueueRouterCmdInstr(RouterSubCommand.SYSTEM_RESET, null, false);
		}

		/// <summary>
		/// Needs exactly one byte, which is the channel number itself; the reply counts as handled
		/// only when a GetChannelNumberCallback was supplied.
		/// </summary>
		private bool HandleChannelNumberAnswer(byte[] xmtRouterInstructionData, Delegate callback)
		{
			if (xmtRouterInstructionData != null && xmtRouterInstructionData.Length == 1)
			{
				int channelNumber = xmtRouterInstructionData[0];

				var cb = callback as GetChannelNumberCallback;
				if (cb != null)
				{
					cb(this, channelNumber);
				}

				return (cb != null);
			}

			return false;
		}

		/// <summary>
		/// Makes the repository match a scan. Network devices missing from the found list are
		/// removed first. Then each found number without an entry gets a new device that shares
		/// this device's output and input. An OMB found this way is created as OMB_SLAVE, and a
		/// ROUTER_OMT as OMT_BASE.
		/// </summary>
		private void UpdateDeviceRepository(IList<int> foundSerialNumbers)
		{
			var serialNumbersToRemove = new List<int>();
			foreach (IDevice device in DevRepo)
			{
				if (DeviceFactory.IsOMNetworkDevice(device.SerialNumber))
				{
					if (!foundSerialNumbers.Contains(device.SerialNumber))
					{
						//device not online => remove device from device repository
						serialNumbersToRemove.Add(device.SerialNumber);
					}
				}
			}
			serialNumbersToRemove.ForEach(DevRepo.RemoveDevice);

			foreach (int serialNumber in foundSerialNumbers)
			{
				//if device is not in repository add it to repository...
				if (DevRepo[serialNumber] == null)
				{
					GALVONIADeviceType devType = DeviceFactory.GetNetworkDeviceType(serialNumber);
					if (devType == GALVONIADeviceType.OMB)
					{
						devType = GALVONIADeviceType.OMB_SLAVE;
					}
					if (devType == GALVONIADeviceType.ROUTER_OMT)
					{
						devType = GALVONIADeviceType.OMT_BASE;
					}

					IDevice newDevice = DevRepo.DeviceFactory.CreateDevice(devType, serialNumber, _output, _input);

					DevRepo.AddNewDevice(newDevice);
				}
			}
		}
		#endregion

		/// <summary>
		/// Drops the queue and any pending item without calling their callbacks.
		/// </summary>
		public override void Dispose()
		{
			_hostLoginReceived = false;
			_currentRouterInstruction = null;
			_routerCmdInstrQueue.Clear();
			base.Dispose();
		}

		/// <summary>
		/// Queue entry holding either a router sub-command built by this class or a pre-built
		/// telegram. Only router entries can wait for a response, so a pending item always carries
		/// RouterCmd.
		/// </summary>
		private struct CmdInstructionQueueItem
		{
			private RouterCmdInstrQueueItem? routerCmd;
			private ITelegramType0 telegram;
			private bool waitForResponse;

			public CmdInstructionQueueItem(RouterCmdInstrQueueItem routerCmd, bool waitForResponse)
			{
				this.telegram = null;
				this.routerCmd = routerCmd;
				this.waitForResponse = waitForResponse;
			}

			public CmdInstructionQueueItem(ITelegramType0 telegram)
			{
				this.routerCmd = null;
				this.telegram = telegram;
				this.waitForResponse = false;
			}

			public RouterCmdInstrQueueItem? RouterCmd { get { return this.routerCmd; } }
			public ITelegramType0 Telegram { get { return this.telegram; } }
			public bool WaitForResponse { get { return this.waitForResponse; } }
		}

		/// <summary>
		/// A sub-command with the callback that receives its decoded answer, and whether the scan
		/// timeout is armed when it is sent.
		/// </summary>
		private struct RouterCmdInstrQueueItem
		{
			public RouterSubCommand RouterSubCommand;
			public Delegate Callback;
			public bool Timeout;

			public RouterCmdInstrQueueItem(RouterSubCommand routerSubInstruction, Delegate callback, bool timeout)
			{
				this.RouterSubCommand = routerSubInstruction;
				this.Callback = callback;
				this.Timeout = timeout;
			}
		}
	}
}

/*
 * Adds periodic network inspection to a network device. While maintenance mode is on and a host
 * login has been seen, a timer keeps requesting base-station serial numbers, which refreshes the
 * device repository. Inspection starts on a host login or a router reply in maintenance mode, or
 * when the mode is switched on. It stops when the mode is switched off, on dispose, or before most
 * router commands are sent.
 */
using System.Runtime.CompilerServices;
using System.Threading;
using GALVONIA.WelraNor.ProtocolLayer;
using static GALVONIA.WelraNor.ProtocolLayer.TelegramType0;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Logging;

namespace GALVONIA.WelraNor.Devices.Classic
{
	internal class RoutingDevice : NetworkDevice, IRoutingDevice
	{
		internal const int NETWORK_INSPECTION_DELAY_MS = 3000;
		
		private Timer _timerNetInspection;

		#region ** constructor(s) **
		protected RoutingDevice(GALVONIADeviceType devType, int serialNumber, IOMCommOut output, IOMCommIn input)
			: base(devType, serialNumber, output, input)
		{
			ProtocolFactory.Configuration.MaintenanceModeChanged += Configuration_MaintenanceModeChanged;
		}
		#endregion ** constructor(s) **

		public override void Dispose()
		{
			StopNetworkInspection();
			ProtocolFactory.Configuration.MaintenanceModeChanged -= Configuration_MaintenanceModeChanged;
			base.Dispose();
		}

		#region ** device manipulation methods/API **
		/// <summary>
		/// Stops inspection before sending a single-byte router command other than
		/// GET_ROUTER_STATUS or SET_MODE_CLIENT. The next router reply in maintenance mode restarts
		/// it.
		/// </summary>
		protected override void Send(ITelegramType0 type0Tele)
		{
			if (type0Tele.Instruction == Type0_Instruction.ROUTER_CMD_INSTR
				&& type0Tele.Data.RawDataLength == 1
				&& type0Tele.Data.RawData[0] != (byte)RouterSubCommand.GET_ROUTER_STATUS
				&& type0Tele.Data.RawData[0] != (byte)RouterSubCommand.SET_MODE_CLIENT)
			{
				StopNetworkInspection();
			}
			base.Send(type0Tele);
		}

		#endregion

		#region ** OMInterpreterUSBCLASSIC3 implementation **
		protected override bool OnReceivedTelegramInternal(ITelegram telegram)
		{
			ITelegramType0 tele = (ITelegramType0)telegram;

			if (tele.Instruction == Type0_Instruction.HOST_LOGIN_INSTR)
			{
				HandleHostLoginInstr();
			}
			else if (tele.Instruction == Type0_Instruction.XMT_ROUTER_INSTR
				&& ProtocolFactory.Configuration.MaintenanceMode)
			{
				StartNetworkInspection();
			}

			// Always false, so NetworkDevice still passes the telegram to the base handler.
			return false;
		}
		#endregion
		
		private void Configuration_MaintenanceModeChanged(object sender, object oldVal, object newVal)
		{
			if ((bool)newVal == true)
			{
				StartNetworkInspection();
			}
			else
			{
				StopNetworkInspection();
			}
		}

		[MethodImpl(MethodImplOptions.Synchronized)]
		private void StartNetworkInspection()
		{
			StartNetworkInspection(NETWORK_INSPECTION_DELAY_MS);
		}

		/// <summary>
		/// Synchronized on the instance so there is at most one timer; nothing starts before host
		/// login. The first tick fires at once, and later ticks come every interval milliseconds.
		/// </summary>
		[MethodImpl(MethodImplOptions.Synchronized)]
		internal void StartNetworkInspection(int interval)
		{
			if (_hostLoginReceived && _timerNetInspection == null)
			{
				_timerNetInspection = new Timer(DoNetworkInspection, interval, 0, interval);
			}
		}

		[MethodImpl(MethodImplOptions.Synchronized)]
		internal void StopNetworkInspection()
		{
			if (_timerNetInspection != null)
			{
				_timerNetInspection.Dispose();
				_timerNetInspection = null;
			}
		}

		private void HandleHostLoginInstr()
		{
			if (ProtocolFactory.Configuration.MaintenanceMode)
			{
				StartNetworkInspection();
			}
		}

		private void DoNetworkInspection(object state)
		{
			// Scans without the timeout and with an empty callback, so results only update the
			// repository.
			RequestOMBSNR((GetSerialNumberCallback)delegate { }, false);
		}
	}
}

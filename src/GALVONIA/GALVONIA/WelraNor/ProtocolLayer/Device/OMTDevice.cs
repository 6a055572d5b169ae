/*
 * Device variant that uses DeviceBase's receive handling unchanged and only decides how a NAK is
 * answered.
 */
using GALVONIA.WelraNor.Utils;
using NLog;

namespace GALVONIA.WelraNor.ProtocolLayer.Device
{
	/// <summary>
	/// Summary description for OMTDevice.
	/// </summary>
	internal class OMTDevice : DeviceBase
	{
		public OMTDevice(int serialNr, ICommunication protocolFramer, ProtocolHandler ProtocolHandler)
			: base(serialNr,protocolFramer,ProtocolHandler)
		{
		}

		public override void ReceivedTelegramType0(ITelegramType0 data)
		{
			base.ReceivedTelegramType0(data);

		}

		#region implementation of the abstract class

		/// <summary>
		/// Unlike the handheld, no reason empties the queue: a repeated telegram number drops the
		/// head, and anything else resends it.
		/// </summary>
		protected override NakAction GetActionForNak(NakReason reason)
		{	
			if (reason == NakReason.SAME_TEL_NR)
				return NakAction.DROP;
			else
				return NakAction.REPEAT;
		}

		#endregion
	}

}

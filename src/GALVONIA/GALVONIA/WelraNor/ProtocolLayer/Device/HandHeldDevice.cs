/*
 * Handheld device variant that logs each received type-0 telegram before the shared processing in
 * DeviceBase and maps NAK reasons to queue actions.
 */
using GALVONIA.WelraNor.Utils;
using NLog;

namespace GALVONIA.WelraNor.ProtocolLayer.Device
{
	/// <summary>
	/// Zusammenfassung für hancheld.
	/// </summary>
	internal class HandHeldDevice : DeviceBase
	{
        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.ProtocolLayer.Device.HandHeldDevice");

		public HandHeldDevice(int serialNr, ICommunication protocolFramer, ProtocolHandler ProtocolHandler)
			: base(serialNr,protocolFramer,ProtocolHandler)
		{
		}

		public override void ReceivedTelegramType0(ITelegramType0 tele)
		{
			LogTele(tele);

			base.ReceivedTelegramType0(tele);
		}

		/// <summary>
		/// Virtual so a subclass can change or silence the per-telegram log line.
		/// </summary>
		protected virtual void LogTele(ITelegramType0 tele0)
		{
			_logger.Debug(@"HandHeldDevice.ReceivedTelegramType0 start - snr={0} instr={1} telNr={2}", 
					tele0.SerialNumber, tele0.Instruction, tele0.TelegramNumber);
		}

		#region implementation of the abstract class

        /// <summary>
        /// Same telegram number drops the head and moves on, waiting for power-on clears the whole
        /// queue, and every other reason resends the head.
        /// </summary>
        protected override NakAction GetActionForNak(NakReason reason)
        {
            if (reason == NakReason.SAME_TEL_NR)
                return NakAction.DROP;
            if (reason == NakReason.WAIT_FOR_POWER_ON)
                return NakAction.RESET;
            return NakAction.REPEAT;

        }

		#endregion
	}
}

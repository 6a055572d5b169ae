/*
 * Lets an emulating classic device report its IP address. It sends an IP request instruction, then
 * checks each received telegram until an address is known, parsing a matching five-byte reply into
 * IPAddress.
 */
using System.Net;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Logging;

namespace GALVONIA.WelraNor.Devices.Classic
{
	internal class ClassicDeviceWithIPImpl : ClassicDeviceImpl
	{
		private static readonly NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.WelraNor.OMDeviceManagement.ClasClassicDeviceWithIPImplsicDeviceImpl");
		private const int GET_IP_ADDRESS_INSTR = 152;
		/// <summary>
		/// Does nothing unless IsEmulation is true. Any commands already in the list are
		/// transmitted first, so they go out before the request. Then a single zero byte is sent
		/// under the IP instruction.
		/// </summary>
		internal void SendIPRequestCommand()
		{
			if(!IsEmulation) {
				return;
			}
			
			if (Commands.CommandList.Count > 0)
			{
				Transmit();
			}
			Commands.SendSequence(new byte[] { 0 });
			Transmit((byte)GET_IP_ADDRESS_INSTR);
		}

		internal ClassicDeviceWithIPImpl(GALVONIADeviceType devType, int serialNumber, IOMCommOut output, IOMCommIn input,
			ITelegramType0 powerOnTele)
			: base(devType, serialNumber, output, input, powerOnTele)
		{

		}

		public IPAddress IPAddress { get; protected set; }

		protected override void OnReceivedTelegram(ITelegram telegram)
		{
			base.OnReceivedTelegram(telegram);
			// Once IPAddress holds a value, including IPAddress.None, later telegrams are no
			// longer parsed.
			if (IPAddress == null && IsEmulation )
			{
				GetIpAdress(telegram);
			}
		}

		private void GetIpAdress(ITelegram telegram)
		{
			ITelegramType0 tele = telegram as ITelegramType0;
			if (tele == null) return;

			var data = tele.Data.RawData;
			// A reply counts only with the IP instruction, exactly five bytes and a zero first
			// byte. Bytes 1 to 4 become the address in order, and if all four are zero the result
			// is IPAddress.None.
			if (tele.Type0InstructionAsValue == GET_IP_ADDRESS_INSTR && data.Length == 5 && data[0] == 0x00)
			{
				var adr = new[] { data[1], data[2], data[3], data[4] };
				var noAdr = (data[1] == 0 && data[2] == 0 && data[3] == 0 && data[4] == 0);
				IPAddress = noAdr ? IPAddress.None : new IPAddress(adr);
			}
		}
	}
}

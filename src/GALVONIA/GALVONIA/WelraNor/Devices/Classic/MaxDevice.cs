/*
 * Classic MAX device with IP support. It decodes its power-on telegram into its own
 * PowerOnInstruction after the base step, exposes its commands as IMaxCommands, and takes
 * emulation from that decoded power-on data.
 */
using GALVONIA.WelraNor.RalraRia.Classic;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Logging;

namespace GALVONIA.WelraNor.Devices.Classic
{
	internal class MaxDevice : ClassicDeviceWithIPImpl, IMax
	{
		public MaxDevice(int serialNumber, IOMCommOut output, IOMCommIn input, ITelegramType0 powerOnTele) :
		base(GALVONIADeviceType.MAX, serialNumber, output, input, powerOnTele)
		{

		}

		protected override void DecodePowerOnTele(ITelegramType0 powerOnTele)
		{
			base.DecodePowerOnTele(powerOnTele);
			this.PowerOnData = new Commands.PowerOnInstruction(powerOnTele);
		}

		public new IMaxCommands Commands
		{
			get
			{
				return (IMaxCommands)CommandsInterface;
			}
		}

		public override bool IsEmulation
		{
			get
			{
				return this.PowerOnData.IsEmulation;
			}
		}
	}
}

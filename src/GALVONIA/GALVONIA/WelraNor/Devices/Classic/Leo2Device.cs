/*
 * Classic LEO_2 device without IP support. After the base decoding it replaces PowerOnData with
 * its own PowerOnInstruction, and it exposes its command set cast to ILeo2Commands.
 */
using GALVONIA.WelraNor.RalraRia.Classic;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Logging;

namespace GALVONIA.WelraNor.Devices.Classic
{
	internal class Leo2Device : ClassicDeviceImpl, ILeo2
	{
		public Leo2Device(int serialNumber, IOMCommOut output, IOMCommIn input, ITelegramType0 powerOnTele) :
		base(GALVONIADeviceType.LEO_2, serialNumber, output, input, powerOnTele)
		{

		}

		protected override void DecodePowerOnTele(ITelegramType0 powerOnTele)
		{
			base.DecodePowerOnTele(powerOnTele);
			this.PowerOnData = new Commands.PowerOnInstruction(powerOnTele);
		}

		public new ILeo2Commands Commands
		{
			get
			{
				return (ILeo2Commands)CommandsInterface;
			}
		}
	}
}

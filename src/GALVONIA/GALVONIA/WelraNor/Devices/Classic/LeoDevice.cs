/*
 * Classic LEO device that is constructed with a null power-on telegram. When one is decoded it
 * becomes its own PowerOnInstruction, and its command set is exposed as ILeoCommands.
 */
using GALVONIA.WelraNor.RalraRia.Classic;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Logging;

namespace GALVONIA.WelraNor.Devices.Classic
{

	internal class LeoDevice : ClassicDeviceImpl, ILeo
	{
		public LeoDevice(int serialNumber, IOMCommOut output, IOMCommIn input) :
			base(GALVONIADeviceType.LEO, serialNumber, output, input, null)
		{

		}
		protected override void DecodePowerOnTele(ITelegramType0 powerOnTele)
		{
			base.DecodePowerOnTele(powerOnTele);
			this.PowerOnData = new Commands.PowerOnInstruction(powerOnTele);
		}

		public new ILeoCommands Commands
		{
			get
			{
				return (ILeoCommands)CommandsInterface;
			}
		}
	}
}

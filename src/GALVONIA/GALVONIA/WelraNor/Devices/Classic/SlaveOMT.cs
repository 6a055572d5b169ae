/*
 * Classic OMT_BASE device, constructed with a null power-on telegram, that reports
 * ROUTER_CMD_INSTR as its default instruction.
 */
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Logging;

namespace GALVONIA.WelraNor.Devices.Classic
{
	internal class SlaveOMT : ClassicDeviceImpl
	{
		public SlaveOMT(int serialNumber, IOMCommOut output, IOMCommIn input)
			: base(GALVONIADeviceType.OMT_BASE, serialNumber, output, input, null)
		{
		}

		protected override Type0_Instruction GetDefaultInstruction()
		{
			return Type0_Instruction.ROUTER_CMD_INSTR;
		}
	}
}

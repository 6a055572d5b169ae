/*
 * Classic OMT device, constructed with a null power-on telegram, that exposes its command set cast
 * to IOmtCommands.
 */
using GALVONIA.WelraNor.RalraRia.Classic;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Logging;

namespace GALVONIA.WelraNor.Devices.Classic
{
	internal class OmtDevice : ClassicDeviceImpl, IOmt
	{
		public OmtDevice(int serialNumber, IOMCommOut output, IOMCommIn input) :
		base(GALVONIADeviceType.OMT, serialNumber, output, input, null)
		{

		}

		public new IOmtCommands Commands
		{
			get
			{
				return (IOmtCommands)CommandsInterface;
			}
		}
	}
}

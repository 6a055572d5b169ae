/*
 * Network device that adds nothing to NetworkDevice and is created for a given device type.
 */
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Logging;

namespace GALVONIA.WelraNor.Devices.Classic
{
	internal class OMB : NetworkDevice
    {
		public OMB(GALVONIADeviceType type, int serialNumber, IOMCommOut output, IOMCommIn input)
			: base(type, serialNumber, output, input)
		{
        }
    }
}

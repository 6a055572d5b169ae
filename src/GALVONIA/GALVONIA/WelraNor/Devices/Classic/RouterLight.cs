/*
 * Routing device fixed to the ROUTER_LIGHT type, with all behaviour taken from RoutingDevice.
 */
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Logging;

namespace GALVONIA.WelraNor.Devices.Classic
{
	internal class RouterLight : RoutingDevice 
	{
		public RouterLight(int serialNumber, IOMCommOut output, IOMCommIn input) : base(GALVONIADeviceType.ROUTER_LIGHT, serialNumber, output, input)
		{
		}
	}
}

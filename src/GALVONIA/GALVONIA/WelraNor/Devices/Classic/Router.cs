/*
 * Routing device fixed to the ROUTER type; all behaviour comes from RoutingDevice.
 */
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Logging;

namespace GALVONIA.WelraNor.Devices.Classic
{
	internal class Router : RoutingDevice 
	{
		public Router(int serialNumber, IOMCommOut output, IOMCommIn input) : base(GALVONIADeviceType.ROUTER, serialNumber, output, input)
		{
		}
	}
}

/*
 * Routing device fixed to the ROUTER_OMT type; all behaviour comes from RoutingDevice.
 */
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Logging;

namespace GALVONIA.WelraNor.Devices.Classic
{
	internal class RouterOMT : RoutingDevice 
	{
		public RouterOMT(int serialNumber, IOMCommOut output, IOMCommIn input) : base(GALVONIADeviceType.ROUTER_OMT, serialNumber, output, input)
		{
		}
	}
}

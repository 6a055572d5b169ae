/*
 * Network device type codes. Each equals the GALVONIADeviceType member of the same name, so OMT is
 * 0xFF00 + 1 = 0xFF01.
 */
namespace GALVONIA.Core
{
	internal enum GALVONIANetworkDeviceType
	{
		OMT =				(0xFF00 + 1),
		ROUTER =			(0xFF00 + 2),
		OMB =				(0xFF00 + 3),
		OMB_SLAVE =			(0xFF00 + 4),
		ROUTER_LIGHT =		(0xFF00 + 5),
		ROUTER_OMT =		(0xFF00 + 6),
		OMT_BASE		=	(0xFF00 + 7),
		UNDEFINED =			(0xFFFF)
	}
}

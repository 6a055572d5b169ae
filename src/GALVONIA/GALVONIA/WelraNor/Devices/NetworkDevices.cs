// Written from its caller (DeviceFactory.GetNetworkDeviceType): no file of the part holds it, nor the serial
// number range list it stands for ("true when the serial number is in range of a network device range list").
using System.Collections.Generic;

namespace GALVONIA.WelraNor.Devices
{
    /// <summary>Kinds of the classic network's own devices (bases, routers), as DeviceFactory maps them.</summary>
    internal enum GALVONIANetworkDeviceType
    {
        UNDEFINED,
        OMB,
        OMB_SLAVE,
        OMT,
        OMT_BASE,
        ROUTER,
        ROUTER_LIGHT,
        ROUTER_OMT,
    }

    /// <summary>
    /// The serial number ranges of the network devices. The files hold no range list, so the list is empty:
    /// every serial number counts as a handheld's.
    /// </summary>
    internal static class NetworkDevices
    {
        private struct Range
        {
            public int First;
            public int Last;
            public GALVONIANetworkDeviceType Type;
        }

        private static readonly List<Range> _ranges = new List<Range>();

        internal static GALVONIANetworkDeviceType GetNetworkDeviceType(int serialNumber)
        {
            foreach (Range range in _ranges)
            {
                if (serialNumber >= range.First && serialNumber <= range.Last)
                    return range.Type;
            }
            return GALVONIANetworkDeviceType.UNDEFINED;
        }
    }
}

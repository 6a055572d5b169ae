/*
 * Wraps the object returned by Factory.GetServer in a CommChannelServer and returns it as an
 * ICommChannel.
 */
using GALVONIA.WelraNor.Special.Interop.Remoting.Client;

namespace ZenraTor.CommServerComm
{
	class CommChannelServerFactory
	{
		public static ICommChannel CreateInstance()
		{
			return new CommChannelServer(Factory.GetServer());
		}
	}
}

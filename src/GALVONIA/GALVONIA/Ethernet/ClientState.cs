/*
 * The three connection states. DISCONNECTED is zero, so it is the default value.
 */
namespace GALVONIA.Ethernet
{
	internal enum ClientState
	{
		DISCONNECTED,
		CONNECTING,
		CONNECTED
	}
}

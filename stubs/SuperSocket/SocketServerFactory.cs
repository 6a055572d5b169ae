// Stand-in for SuperSocket's socket engine factory: the servers here open their own TCP listener.
namespace SuperSocket.SocketEngine
{
    public class SocketServerFactory
    {
    }
}

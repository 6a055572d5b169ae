// Stand-in for SuperSocket's enumerations and session event delegate.
namespace SuperSocket.SocketBase
{
    public enum ServerState { NotInitialized, Initializing, NotStarted, Starting, Running, Stopping }

    public enum IsolationMode { None, AppDomain, Process }

    public enum SocketMode { Tcp, Udp }

    public enum CloseReason { Unknown, ServerShutdown, ClientClosing, ServerClosing, ApplicationError, SocketError, TimeOut, ProtocolError, InternalError }

    public delegate void SessionHandler<TAppSession>(TAppSession session);

    public delegate void SessionHandler<TAppSession, TParam>(TAppSession session, TParam value);

    /// <summary>The transport side of a session: the peer's address.</summary>
    public interface ISocketSession
    {
        System.Net.IPEndPoint RemoteEndPoint { get; }
    }
}

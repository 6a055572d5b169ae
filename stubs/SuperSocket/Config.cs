// Stand-in for SuperSocket's configuration classes: only the members Back end sets.
namespace SuperSocket.SocketBase.Config
{
    public class RootConfig
    {
        public IsolationMode Isolation { get; set; }
    }

    public class ServerConfig
    {
        public string Security { get; set; }
        public string Name { get; set; }
        /// <summary>"Any" listens on every interface; otherwise an address.</summary>
        public string Ip { get; set; }
        public int Port { get; set; }
        public string ServerType { get; set; }
        public string ServerTypeName { get; set; }
        public SocketMode Mode { get; set; }
        public int MaxConnectionNumber { get; set; } = 100;
        public string TextEncoding { get; set; }
    }
}

// The client side of the comm server's remoting, written from its callers (ClassicRemotingClient,
// ClassicCommClient, HermesCommClient, ZenraTor's CommChannelServerFactory) and from CommServer, which
// listens on the IPC port "340BC529055D4725BE4C91A1879A1B32": no file of the part holds it.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Net;
using System.Runtime.Remoting;
using System.Runtime.Remoting.Channels;
using System.Runtime.Remoting.Channels.Ipc;
using System.Runtime.Serialization.Formatters;
using GALVONIA.WelraNor.Special.Interop.CommonObject;
using GALVONIA.WelraNor.Utils.Hermes;
using NLog;

namespace GALVONIA.WelraNor.Special.Interop.Remoting
{
    /// <summary>
    /// A client of one of the comm server's remoting objects. It opens an IPC channel of its own (its port name)
    /// so the server can call it back, and reaches the server object at ipc://[server port]/[uri].
    /// </summary>
    internal abstract class RemotingClient<T> : MarshalByRefObject, IClient, ILogging, IDisposable where T : class, IConnectibleInterop
    {
        internal const string SERVER_PORT_NAME = "340BC529055D4725BE4C91A1879A1B32";
        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.Special.Interop.Remoting.RemotingClient");
        private static readonly object _channelLock = new object();
        /// <summary>
        /// Ports already registered in this process, keyed by the port name given to
        /// RegisterChannel. Static fields of a generic class exist once per type argument, so each
        /// closed RemotingClient&lt;T&gt; type keeps its own dictionary and its own _channelLock.
        /// </summary>
        private static readonly Dictionary<string, IpcChannel> _channels = new Dictionary<string, IpcChannel>();

        private readonly string _objectUri;
        private readonly string _portName;
        /// <summary>
        /// The server proxy: null before Connect and after Dispose, which is what the Server
        /// property checks.
        /// </summary>
        private T _server;

        public event EventHandler NetworkConnected;
        public event EventHandler NetworkConnectionLost;
        public event EventHandler<LoggingChangedEventArgs> LoggingChanged;

        protected RemotingClient(string objectUri, string portName)
        {
            _objectUri = objectUri;
            _portName = portName;
        }

        /// <summary>
        /// Every call to the comm server passes through here, so SetLogging, LogPath and Log throw
        /// InvalidOperationException when used before Connect or after Dispose.
        /// </summary>
        protected T Server
        {
            get
            {
                if (_server == null)
                    throw new InvalidOperationException("Not connected to the comm server.");
                return _server;
            }
        }

        public virtual void Connect()
        {
            _logger.Debug("RemotingClient.Connect() uri=" + _objectUri);
            RegisterChannel(_portName);
            _server = (T)Activator.GetObject(typeof(T), "ipc://" + SERVER_PORT_NAME + "/" + _objectUri);
        }

        /// <summary>
        /// Opens (once a process) this client's IPC channel: it reaches the server and lets the server call back.
        /// </summary>
        internal static void RegisterChannel(string portName)
        {
            lock (_channelLock)
            {
                if (!_channels.ContainsKey(portName))
                {
                    // TypeFilterLevel.Full lets incoming calls carry object references, such as
                    // the client itself, which HermesRemotingClient passes to Server.Connect so
                    // that the server can call back through this channel.
                    BinaryServerFormatterSinkProvider provider = new BinaryServerFormatterSinkProvider();
                    provider.TypeFilterLevel = TypeFilterLevel.Full;
                    IDictionary props = new Hashtable();
                    // The process id is appended so two processes using the same client port name
                    // do not open the same IPC pipe; for example, with process 4242 the pipe is
                    // [port name]_4242.
                    props["portName"] = portName + "_" + System.Diagnostics.Process.GetCurrentProcess().Id;
                    // A channel name must differ from every other channel registered in the
                    // application domain; the dictionary check above keeps that true for names
                    // registered through this method.
                    props["name"] = portName;
                    IpcChannel channel = new IpcChannel(props, new BinaryClientFormatterSinkProvider(), provider);
                    // false: the channel is registered without requiring security.
                    ChannelServices.RegisterChannel(channel, false);
                    _channels[portName] = channel;
                }
            }
        }

        public void SetLogging(LogType logType)
        {
            Server.SetLogging(logType);
        }

        public string LogPath
        {
            get { return Server.LogPath; }
        }

        public void Log(string message, LogTarget logTarget)
        {
            Server.Log(message, logTarget);
        }

        #region IClient Members

        /// <summary>
        /// The explicit IClient members are what the comm server calls back over remoting; each
        /// re-raises the matching public event with this client as sender, on the thread the
        /// remoting call arrived on.
        /// </summary>
        void IClient.NetworkConnected()
        {
            // The handler is copied first so that a subscriber leaving between the null check and
            // the call cannot cause a NullReferenceException.
            EventHandler handler = NetworkConnected;
            if (handler != null)
                handler(this, EventArgs.Empty);
        }

        void IClient.NetworkConnectionLost()
        {
            EventHandler handler = NetworkConnectionLost;
            if (handler != null)
                handler(this, EventArgs.Empty);
        }

        /// <summary>
        /// Does nothing: a call that returns without a remoting error is itself the answer.
        /// </summary>
        void IClient.IsAlive()
        {
        }

        void IClient.LoggingChanged(LogType logType)
        {
            EventHandler<LoggingChangedEventArgs> handler = LoggingChanged;
            if (handler != null)
                handler(this, new LoggingChangedEventArgs(logType));
        }

        #endregion

        /// <summary>
        /// Only drops the proxy; the registered channel stays open for the rest of the process.
        /// </summary>
        public virtual void Dispose()
        {
            _server = null;
        }
    }

    /// <summary>Remoting client for the Hermes handhelds: the comm server's Hermes connection as this process's IHermesComm.</summary>
    internal class HermesRemotingClient : RemotingClient<IHermesInterop>, IHermesClient, IHermesComm
    {
        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.Special.Interop.Remoting.HermesClient");

        internal HermesRemotingClient()
            : base("GALVONIA_Hermes_Server.rem", "D0A5A5C3C2C34D8C9F0A1F8E5E5B6C21")
        {
        }

        public event EventHandler<CommandBlocksReceivedEventArgs> Received;

        public override void Connect()
        {
            base.Connect();
            // Passes this object by reference to the server, whose callbacks then arrive at
            // IHermesClient.Received; this is the first call that actually reaches the server.
            Server.Connect(this);
        }

        public void Send(int receiverId, IEnumerable<RawCommandBlock> commandBlocks)
        {
            // Each RawCommandBlock is copied into a RemotingCommandBlock, the form the server
            // interface takes; Data becomes a new array, so the server never holds the caller's
            // buffer.
            List<RemotingCommandBlock> blocks = new List<RemotingCommandBlock>();
            foreach (RawCommandBlock block in commandBlocks)
            {
                RemotingCommandBlock rb = new RemotingCommandBlock();
                rb.ServiceID = block.ServiceId;
                rb.Address = block.Address;
                rb.Data = new List<byte>(block.Data).ToArray();
                rb.IsSensitive = block.Sensitive;
                blocks.Add(rb);
            }
            Server.Send(receiverId, blocks);
        }

        /// <summary>
        /// Reverses the conversion in Send: each RemotingCommandBlock becomes a RawCommandBlock
        /// with the same service id, address, sensitivity and data, and the whole list is raised
        /// once through Received with the sender's id.
        /// </summary>
        void IHermesClient.Received(int sourceID, IEnumerable<RemotingCommandBlock> cmdBlocks)
        {
            _logger.Debug("HermesRemotingClient.Received snr=" + sourceID);
            List<RawCommandBlock> blocks = new List<RawCommandBlock>();
            foreach (RemotingCommandBlock rb in cmdBlocks)
                blocks.Add(new RawCommandBlock(rb.ServiceID, rb.Address, rb.IsSensitive, rb.Data));
            EventHandler<CommandBlocksReceivedEventArgs> handler = Received;
            if (handler != null)
                handler(this, new CommandBlocksReceivedEventArgs(sourceID, blocks));
        }

        public IPAddress GetIPAddress(int receiverId)
        {
            // the comm server does not pass the handhelds' addresses on
            return null;
        }

        public override void Dispose()
        {
            try
            {
                // Server throws if Connect never ran or Dispose already ran; that exception, like
                // the remoting error of an unreachable server, is only logged, so base.Dispose
                // still clears the proxy.
                Server.Disconnect(this);
            }
            catch (Exception ex)
            {
                _logger.Debug("HermesRemotingClient.Dispose: " + ex.Message);
            }
            base.Dispose();
        }

        /// <summary>
        /// A null lease means remoting never ends this object's lifetime, so server callbacks keep
        /// reaching it however long it stays idle.
        /// </summary>
        public override object InitializeLifetimeService()
        {
            return null;
        }
    }
}

namespace GALVONIA.WelraNor.Special.Interop.Remoting.Client
{
    /// <summary>Reaches the comm server's "GALVONIA_Server.rem" object.</summary>
    internal static class Factory
    {
        /// <summary>
        /// The port name of this process's own channel for the version query; it is registered
        /// through RemotingClient&lt;IClassicInterop2&gt;, whose dictionary stops it from being
        /// registered twice.
        /// </summary>
        private const string CLIENT_PORT_NAME = "F3C5B0E2A1D94C7E8B6A2D4F1E0C9B7A";

        public static IServer GetServer()
        {
            RemotingClient<IClassicInterop2>.RegisterChannel(CLIENT_PORT_NAME);
            // As in Connect, only a proxy is built here; ServerVersion is fetched from the server
            // when it is first read.
            return (IServer)Activator.GetObject(typeof(IServer), "ipc://" + RemotingClient<IClassicInterop2>.SERVER_PORT_NAME + "/GALVONIA_Server.rem");
        }
    }
}

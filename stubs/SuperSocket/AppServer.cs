// Stand-in for SuperSocket's application server: a TCP listener on the configured address and
// port that hands each accepted connection to the server type built on it.
using System;
using System.Collections.Generic;
using System.Net;
using System.Net.Sockets;
using System.Security.Cryptography.X509Certificates;
using System.Threading;
using SuperSocket.SocketBase.Config;
using SuperSocket.SocketEngine;

namespace SuperSocket.SocketBase
{
    public abstract class AppServerBase : IDisposable
    {
        private TcpListener _listener;
        private Thread _acceptThread;
        private readonly List<Socket> _open = new List<Socket>();
        private volatile ServerState _state = ServerState.NotInitialized;

        public ServerConfig Config { get; private set; }
        public RootConfig RootConfig { get; private set; }
        public ServerState State { get { return _state; } }
        /// <summary>The certificate loaded at setup when Security is "tls"; null for plain connections.</summary>
        protected X509Certificate2 Certificate { get; private set; }

        public bool Setup(RootConfig rootConfig, ServerConfig config, SocketServerFactory socketServerFactory)
        {
            return Setup(rootConfig, config, socketServerFactory, null, null, null, null);
        }

        /// <summary>
        /// The receive filter factory, log factory, connection filters and command loaders passed
        /// here are ignored, whereas SuperSocket uses them to build the server's request parsing,
        /// logging and command set.
        /// </summary>
        public bool Setup(RootConfig rootConfig, ServerConfig config, SocketServerFactory socketServerFactory,
                          object receiveFilterFactory, object logFactory, object connectionFilters, object commandLoaders)
        {
            // Only TCP mode passes setup in this stub, where SuperSocket can also serve UDP.
            if (config == null || config.Port <= 0 || config.Port > 65535 || config.Mode != SocketMode.Tcp)
                return false;
            if (ListenAddress(config) == null)
                return false;
            Certificate = null;
            // Only "tls" or an empty Security value passes here, so values SuperSocket accepts,
            // such as "None", "Ssl3" or "Default", make setup fail.
            if (string.Equals(config.Security, "tls", StringComparison.OrdinalIgnoreCase))
            {
                try { Certificate = config.Certificate.Load(); }
                catch (Exception) { return false; }
            }
            else if (!string.IsNullOrEmpty(config.Security))
                return false;
            RootConfig = rootConfig;
            Config = config;
            _state = ServerState.NotStarted;
            return true;
        }

        private static IPAddress ListenAddress(ServerConfig config)
        {
            if (string.IsNullOrEmpty(config.Ip) || string.Equals(config.Ip, "Any", StringComparison.OrdinalIgnoreCase))
                return IPAddress.Any;
            if (string.Equals(config.Ip, "IPv6Any", StringComparison.OrdinalIgnoreCase))
                return IPAddress.IPv6Any;
            IPAddress address;
            return IPAddress.TryParse(config.Ip, out address) ? address : null;
        }

        public bool Start()
        {
            if (_state != ServerState.NotStarted)
                return false;
            _state = ServerState.Starting;
            try
            {
                _listener = new TcpListener(ListenAddress(Config), Config.Port);
                _listener.Start();
            }
            catch (SocketException)
            {
                _listener = null;
                _state = ServerState.NotStarted;
                return false;
            }
            _acceptThread = new Thread(AcceptLoop) { IsBackground = true, Name = "AppServer " + Config.Port };
            _acceptThread.Start();
            _state = ServerState.Running;
            return true;
        }

        public void Stop()
        {
            if (_state != ServerState.Running)
                return;
            _state = ServerState.Stopping;
            try { _listener.Stop(); } catch (SocketException) { }
            Socket[] open;
            lock (_open) { open = _open.ToArray(); }
            foreach (var s in open)
                OnServerStopping(s);
            _acceptThread.Join(5000);
            _state = ServerState.NotStarted;
        }

        public void Dispose()
        {
            Stop();
        }

        private void AcceptLoop()
        {
            while (_state == ServerState.Running || _state == ServerState.Starting)
            {
                Socket client;
                try { client = _listener.AcceptSocket(); }
                catch (SocketException) { return; }
                catch (ObjectDisposedException) { return; }
                lock (_open)
                {
                    if (_open.Count >= Config.MaxConnectionNumber)
                    {
                        client.Close();
                        continue;
                    }
                    _open.Add(client);
                }
                var worker = new Thread(() =>
                {
                    try { HandleConnection(client); }
                    finally
                    {
                        lock (_open) { _open.Remove(client); }
                        try { client.Close(); } catch (ObjectDisposedException) { }
                    }
                }) { IsBackground = true };
                worker.Start();
            }
        }

        /// <summary>Serves one accepted connection until it closes.</summary>
        protected abstract void HandleConnection(Socket client);

        /// <summary>Called for each open connection when the server stops.</summary>
        protected virtual void OnServerStopping(Socket client)
        {
            try { client.Close(); } catch (ObjectDisposedException) { }
        }
    }

    /// <summary>SuperSocket's plain server: it accepts connections and holds them until they close;
    /// Back end attaches no command handlers to it.</summary>
    public class AppServer : AppServerBase
    {
        protected override void HandleConnection(Socket client)
        {
            var buffer = new byte[4096];
            try
            {
                // Received bytes are read and discarded in this stub, whereas SuperSocket's
                // AppServer parses them into requests and hands them to its commands and session
                // events.
                while (client.Receive(buffer) > 0) { }
            }
            catch (SocketException) { }
            catch (ObjectDisposedException) { }
        }
    }
}

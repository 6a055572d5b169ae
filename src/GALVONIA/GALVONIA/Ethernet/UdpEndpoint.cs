/*
 * Listens on one bound UDP socket and demultiplexes datagrams by sender address into Client
 * objects, creating one on the first datagram from a new address. Each datagram starts with a text
 * header of LF-terminated ASCII lines, parsed by ProtocolHeader, and the parsed header plus raw
 * buffer are handed to that Client. The Client reports decoded packets back through
 * client_Received, which raises ReceivedClientPacket. Clients claim a name through RegisterName,
 * and that name is how GetClientByName finds a send target. Two dictionaries guarded by
 * _clientSync hold these mappings; Close empties both and closes every client.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;
using System.Net.Sockets;
using System.Net;

namespace GALVONIA.Ethernet
{
    internal class UdpEndpoint
    {
        public event EventHandler<ClientPacketReceivedEventArgs> ReceivedClientPacket;
        public event EventHandler<ClientConnectedEventArgs> ClientConnected;
        /// <summary>
        /// Layout: the first line is the command, then name=value lines until an empty line.
        /// Example: bytes "CMD\nA=1\nB\n\n" give Command CMD, A mapped to 1, B mapped to an empty
        /// string, and HeaderSize 11.
        /// </summary>
        public class ProtocolHeader
        {
            private string _command;
            public string Command
            {
                get { return _command; }
            }

            private Dictionary<string, string> _options = new Dictionary<string, string>();

            private int _headerSize;
            public int HeaderSize
            {
                get { return _headerSize; }
            }

            public ProtocolHeader(byte[] packet, int size)
            {
                string str;
                int curPos = ReadLine(0, packet, size, out str);
                _command = str;

                while (true)
                {
                    curPos = ReadLine(curPos, packet, size, out str);
                    if (str == String.Empty)
                    {   // Empty line is th end of the section
                        break;
                    }
                    // Splits at the first '=', so any later '=' stays in the value; a repeated
                    // name keeps its last value.
                    int sep = str.IndexOf('=');
                    string name, value;
                    if (sep != -1)
                    {   // Value available
                        name = str.Substring(0, sep);
                        value = str.Substring(sep + 1);
                    }
                    else
                    {   // Value missing, provide empty string
                        name = str;
                        value = String.Empty;
                    }

                    _options[name] = value;
                }

                // HeaderSize is the offset just past the terminating empty line, where the payload
                // starts.
                _headerSize = curPos;
            }

            private int ReadLine(int start, byte[] packet, int size, out string line)
            {
                Encoding enc = Encoding.ASCII;

                // Only LF ends a line, so a preceding CR stays part of the text. Running out of
                // bytes before an LF throws, which ReceivedPacket treats as a malformed datagram.
                for (int i = start; i < size; ++i)
                {
                    if (packet[i] == 0x0A)
                    {
                        line = enc.GetString(packet, start, i - start);
                        return ++i;
                    }
                }

                throw new InvalidOperationException("Packet header contains no end marker");
            }

            public override string ToString()
            {
                StringBuilder sb = new StringBuilder();
                sb.Append("cmd=");
                sb.Append(Command);
                sb.Append(@"headerSize=");
                sb.Append(HeaderSize);
                sb.Append("options=[");
                foreach (KeyValuePair<string, string> option in _options)
                {
                    sb.Append(option.Key);
                    sb.Append("=");
                    sb.Append(option.Value);
                    sb.Append(";");
                }
                return sb.ToString();
            }

            /// <summary>
            /// Returns null when the option was not present.
            /// </summary>
            public string GetOptionValue(string optionName)
            {
                string ret;
                _options.TryGetValue(optionName, out ret);
                return ret;
            }
        }


        
        private Socket _socket;
        /// <summary>
        /// One buffer serves every receive; the next receive is posted only after the current
        /// datagram has been handed to its client, so the contents stay intact during that call.
        /// </summary>
        private byte[] _receiveBuffer = new byte[4096];
        private readonly string _hostName;
        private Protocol _allowedProtocols;
        /// <summary>
        /// Set before the socket is closed so the receive error handler does not re-arm a receive
        /// on a closing socket.
        /// </summary>
        private volatile bool _closed = false;

        private Dictionary<IPEndPoint, Client> _addressToClient = new Dictionary<IPEndPoint, Client>();
        private Dictionary<string, Client> _nameToClient = new Dictionary<string, Client>();
        private object _clientSync = new object();

        private static NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.Ethernet.UdpEndpoint");

        public UdpEndpoint(IPEndPoint localEndPoint, string hostName, Protocol allowedProtocols)
        {
            _allowedProtocols = allowedProtocols;
            _hostName = hostName;
            _socket = new Socket(AddressFamily.InterNetwork, SocketType.Dgram, ProtocolType.Udp);
            try
            {
                _socket.Bind(localEndPoint);
            }
            catch (Exception e)
            {
                _logger.Error("Could not bind " + localEndPoint + " to socket: " + e.Message);
                throw e;
            }
        }

        public void Start()
        {
            _logger.Info("Starting UDP Endpoint; Listening at {0}", _socket.LocalEndPoint);

            // The sender placeholder is overwritten with the actual source address by
            // EndReceiveFrom.
            EndPoint sender = new IPEndPoint(IPAddress.Any, 0);
            _socket.BeginReceiveFrom(_receiveBuffer, 0, _receiveBuffer.Length, SocketFlags.None,
                ref sender, new AsyncCallback(ReceivedPacket), null);
        }

        private void ReceivedPacket(IAsyncResult result)
        {
            try
            {
                EndPoint sender = new IPEndPoint(IPAddress.Any, 0);
                int recSize = _socket.EndReceiveFrom(result, ref sender);
                _logger.Info("Received {0} bytes", recSize);
                
                ProtocolHeader header;
                try
                {
                    header = new ProtocolHeader(_receiveBuffer, recSize);
                }
                catch (InvalidOperationException e)
                {
                    // A malformed header discards only that datagram; receiving continues.
                    _logger.Warn("Discarding packet from {0}: {1}", sender, e.Message);
                    _socket.BeginReceiveFrom(_receiveBuffer, 0, _receiveBuffer.Length, SocketFlags.None,
                        ref sender, new AsyncCallback(ReceivedPacket), null);
                    return;
                }
                IPEndPoint senderIP = (IPEndPoint)sender;
                Client receiver;

                // Lookup and insertion share the lock with Reconnect, RemoveClient, RegisterName
                // and Close, so the address table is never changed mid-check.
                lock (_clientSync)
                {
                    _addressToClient.TryGetValue(senderIP, out receiver);
                    if(receiver == null)
                    {
                        receiver = new Client(this, senderIP, _allowedProtocols);
                        receiver.Received+=new EventHandler<PacketReceivedEventArgs>(client_Received);
                        _addressToClient.Add(senderIP, receiver);
                    }
                }

                // The client processes the datagram synchronously before the next receive is
                // armed.
                receiver.ReceivedPacket(header, _receiveBuffer, recSize);

                _socket.BeginReceiveFrom(_receiveBuffer, 0, _receiveBuffer.Length, SocketFlags.None,
                    ref sender, new AsyncCallback(ReceivedPacket), null);
            }
            catch (SocketException)
            {
                // A socket error on an open endpoint re-arms the receive; if that fails too, the
                // failure is logged as fatal and no further datagrams are read.
                if(!_closed)
                {
                    EndPoint sender = new IPEndPoint(IPAddress.Any, 0);
                    try
                    {
                        _socket.BeginReceiveFrom(_receiveBuffer, 0, _receiveBuffer.Length, SocketFlags.None,
                                                 ref sender, new AsyncCallback(ReceivedPacket), null);
                    }
                    catch(Exception e)
                    {
                        _logger.FatalException("UDP connection is broken", e);
                    }
                }
            }
            catch (ObjectDisposedException)
            {
                // Exception is thrown when socket was closed. Fine
            }
        }

        /// <summary>
        /// Drops both the name and address entries and re-adds only the address, so the client must
        /// register its name again before GetClientByName finds it.
        /// </summary>
        internal void Reconnect(Client client)
        {
            _logger.Debug("Client {0} is reconnecting", client);
            RemoveClient(client);
            lock (_clientSync)
            {
                _addressToClient.Add(client.RemoteEndPoint, client);
            }
        }

        private void RemoveClient(Client client)
        {
            _logger.Debug("Removing client {0}", client);
            lock (_clientSync)
            {
                _addressToClient.Remove(client.RemoteEndPoint);
                _nameToClient.Remove(client.Name);
            }
        }

        private void client_Received(object sender, PacketReceivedEventArgs e)
        {
            if (ReceivedClientPacket != null)
            {
                ReceivedClientPacket(this, new ClientPacketReceivedEventArgs((Client)sender, e.Command, e.Data));
            }
        }

        internal void RegisterName(string name, Client client)
        {
            Client registeredClient = null;
            lock (_clientSync)
            {
                // A client must already be known by address before it can own a name.
                if (!_addressToClient.ContainsValue(client))
                {   // This is an internal implementation error, should never happen
                    InvalidOperationException e =
                        new InvalidOperationException(String.Format(
                        "Client {0} tries to register name, but the client has not be known before", client));
                    _logger.FatalException("Internal error while registering name of client", e);
                    throw e;
                }

                _nameToClient.TryGetValue(name, out registeredClient);
                // The new client always takes over the name; a different previous holder is closed
                // after the lock is released, so its close logic runs without _clientSync held.
                _nameToClient[name] = client;
            }

            if (registeredClient != null)
            {
                if (registeredClient != client)
                {   // Name was registered before, close the other connection
                    _logger.Info("Disconnection client {0}, because client {1} connected with the same serial number",
                        registeredClient, client);
                    registeredClient.Close();
                }
            }
            else
            {
                _logger.Info("New client connected: {0}", client);
            }
        }

        internal void SendHelloClient(IPEndPoint clientEndPoint, Protocol protocol)
        {
            string hello = "HELLO_CLIENT\nName=" + _hostName + "\n";
            // HERMES_TCP wins when both flags are set; with neither, no Protocol line is sent. The
            // trailing empty line terminates the header as ProtocolHeader expects.
            if ((protocol & Protocol.HERMES_TCP) != 0)
            {
                hello += "Protocol=HERMESTCP\n";
            }
            else if ((protocol & Protocol.HERMES_CLASSIC_TCP) != 0)
            {
                hello += "Protocol=HERMES_CLASSICTCP\n";
            }
            hello += "\n";
            byte[] helloBuf = Encoding.ASCII.GetBytes(hello);
            _socket.SendTo(helloBuf, clientEndPoint);
        }

        internal Client GetClientByName(string name)
        {
            Client ret;
            lock (_clientSync)
            {
                _nameToClient.TryGetValue(name, out ret);
            }
            return ret; ;
        }


        /// <summary>
        /// Repeated calls do nothing. Clients are snapshotted and the maps cleared under the lock,
        /// then each is closed outside it.
        /// </summary>
        internal void Close()
        {
            if (!_closed)
            {
                _logger.Debug("Closing Udp Endpoint");
                _closed = true;
                _socket.Close();
                List<Client> toClose;
                lock (_clientSync)
                {
                    toClose = new List<Client>(_addressToClient.Values);
                    _addressToClient.Clear();
                    _nameToClient.Clear();
                }

                foreach (Client client in toClose)
                {
                    client.Close();
                }
            }
        }

        /// <summary>
        /// Both mappings are removed first, so no lookup reaches the client while it closes.
        /// </summary>
        internal void CloseClient(Client receiver)
        {
            RemoveClient(receiver);
            receiver.Close();
        }

        internal void OnClientConnected(Client client)
        {
            if (ClientConnected != null)
            {
                ClientConnected(this, new ClientConnectedEventArgs(client));
            }
        }
    }
}

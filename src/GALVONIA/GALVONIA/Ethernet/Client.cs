/*
 * Tracks one remote peer found over UDP, negotiates a TCP link with it, and relays traffic over
 * that link. The owning UdpEndpoint feeds packets into ReceivedPacket, which dispatches on the
 * client state. HELLO_HOST records the peer's name and protocol list, moves to CONNECTING and may
 * answer with SendHelloClient. An accepted GO opens a TcpEndpoint to the advertised port and
 * registers the client by name. Both packet kinds pass a UdpPackageRefuser first; afterwards Send
 * and the Received event carry commands, each logged to a separate debug channel, and a TCP
 * disconnect surfaces as Disconnected.
 */
using System;
using System.Net;
using NLog;
using GALVONIA.WelraNor.Utils.Logging;
using System.Collections.Generic;
using System.Text;

namespace GALVONIA.Ethernet
{
	class Client 
	{
		private const int MAX_PAYLOAD_SIZE = 4096;
		private const int UDP_PACKAGE_REFUSE_TIME_MS = 500;

		private static Logger _logger = LogManager.GetLogger("GALVONIA.Ethernet.Client");
		private static Logger _tcpDataLogger = LogManager.GetLogger("GALVONIA_TCP_CHANNEL");

		/// <summary>
		/// Read only in HandleHelloHost: when false, a client that offers classic TCP alone gets no
		/// SendHelloClient reply.
		/// </summary>
		public static bool IS_LSC_MODE = false;
		internal const string HERMES_TCP_ID = "HERMESTCP";
		internal const string HERMES_CLASSICTCP_ID = "HERMES_CLASSICTCP";
		
		private ClientState _state = ClientState.DISCONNECTED;
		private Protocol _protocols = Protocol.NONE;
		/// <summary>
		/// Never NONE, because the constructor rejects that; HandleHelloHost intersects the peer's
		/// offer with it.
		/// </summary>
		private readonly Protocol _allowedProtocols = Protocol.NONE;
		private readonly IPEndPoint _clientEndPoint;
		private string _name = String.Empty;
		private UdpEndpoint _endpoint;
		private TcpEndpoint _tcpEndpoint;
		/// <summary>
		/// Built with a 500 ms span and consulted before each HELLO_HOST and GO is acted on; each
		/// accepted packet is then marked as processing on it.
		/// </summary>
		private UdpPackageRefuser _updPackageRefuser;

		public Client(UdpEndpoint enpoint, IPEndPoint clientEndPoint, Protocol allowedProtocols)
		{
			if (allowedProtocols == Protocol.NONE)
				throw new InvalidOperationException("Must specify at least one allowed protocol");
			_allowedProtocols = allowedProtocols;
			_clientEndPoint = clientEndPoint;
			_endpoint = enpoint;
			_updPackageRefuser = new UdpPackageRefuser(TimeSpan.FromMilliseconds(UDP_PACKAGE_REFUSE_TIME_MS));
		}

		/// <summary>
		/// Gets a value indicating the clients remote endpoint.
		/// </summary>
		internal IPEndPoint RemoteEndPoint
		{
			get { return _clientEndPoint; }
		}

		/// <summary>
		/// Gets the name of the Client. The name will be provided by the client.
		/// </summary>
		public string Name
		{
			get { return _name; }
		}

		public int MaxPayloadSize
		{
			get { return MAX_PAYLOAD_SIZE; }
		}

		/// <summary>
		/// Gets the bitmask of protocols which are supported by this client.
		/// </summary>
		public Protocol Protocols
		{
			get { return _protocols; }
		}

		/// <summary>
		/// States other than these two have no case, so their packets are ignored here.
		/// </summary>
		internal void ReceivedPacket(UdpEndpoint.ProtocolHeader header, byte[] data, int dataSize)
		{
			switch (_state)
			{
				case ClientState.DISCONNECTED:
					DisconnectedReceivedPacket(header, data, dataSize);
					break;
				case ClientState.CONNECTING:
					ConnectingReceivedPacket(header, data, dataSize);
					break;
			}
		}

		/// <summary>
		/// Handle packets received while in the state where the server waits for a GO packet.
		/// </summary>
		/// <param name="header"></param>
		/// <param name="data"></param>
		/// <param name="dataSize"></param>
		private void ConnectingReceivedPacket(UdpEndpoint.ProtocolHeader header, byte[] data, int dataSize)
		{
			// HELLO_HOST is still honoured while connecting, so a peer can restart the handshake
			// and change its name or protocol list before sending GO.
			if (header.Command == "HELLO_HOST")
			{
				HandleHelloHost(header);
				return;
			}
			else if (header.Command == "GO")
			{
				_logger.Debug("ClientInstance received 'GO'");

				// A declined GO is only logged at debug level; nothing is sent back.
				if (_updPackageRefuser.IsGoAllowed())
				{
				_logger.Debug("ClientInstance accepted 'GO'");
				_updPackageRefuser.SetGoProcessing();
				// Unlike HELLO_HOST, GO names a single protocol; either TCP identifier leads to
				// the same TCP setup.
				string proto = header.GetOptionValue("Protocol");
				if (proto == HERMES_TCP_ID||proto == HERMES_CLASSICTCP_ID)
				{
					// A Port value that Int32.Parse cannot read makes it throw out of this handler
					// before any existing TCP link is touched.
					int tcpPort = Int32.Parse(header.GetOptionValue("Port"));
					// A repeated accepted GO replaces the link: the old TcpEndpoint is closed and
					// Reconnect is called before OnClientConnected announces the client again.
					if (_tcpEndpoint != null)
					{
						_tcpEndpoint.Close();
						_endpoint.Reconnect(this);
						}

						_endpoint.OnClientConnected(this);

						// The client has accepted the protocol extension to use tcp connections
						_tcpEndpoint = new TcpEndpoint(new IPEndPoint(_clientEndPoint.Address, tcpPort));
					_tcpEndpoint.Received += _tcpEndpoint_Received;
					_tcpEndpoint.Disconnected += _tcpEndpoint_Disconnected;
					// The name here always comes from an accepted HELLO_HOST, since GO is only
					// handled in the CONNECTING state that HandleHelloHost sets.
					_endpoint.RegisterName(this.Name, this);
				}
				else if (proto == String.Empty)
				{
					// Indicate old clients that they can not connect
					_logger.Error("Old Client {0} tries to connect: Not supported", this);
				}
				else
				{
					_logger.Error("Received invalid protocol type '{0}'", proto);
				}
				}
				else
				{
					_logger.Debug("ClientInstance refused 'GO'");
				}
			}
		}

		private void _tcpEndpoint_Disconnected(object sender, EventArgs e)
		{
			OnDisconnected();
		}

		/// <summary>
		/// Produces "CMD=&lt;command&gt; " followed by whatever OMTeleLogFormater appends for
		/// direction, client name and payload bytes.
		/// </summary>
		private static string BuildLogData(bool input, string name, Command cmd, IList<byte> data)
		{
			StringBuilder sb = new StringBuilder(1024);
			sb.Append("CMD=");
			sb.Append(cmd.ToString());
			sb.Append(" ");
			OMTeleLogFormater.AppendLog(sb, input, name, data);
			return sb.ToString();
		}

		/// <summary>
		/// The IsDebugEnabled check skips building the string entirely when the TCP channel logger
		/// is not at debug level.
		/// </summary>
		private void DoTcpLog(bool input, string name, Command cmd, IList<byte> data)
		{
			if (_tcpDataLogger.IsDebugEnabled)
			{
				_tcpDataLogger.Debug(BuildLogData(input, name, cmd, data));
		}
		}

		/// <summary>
		/// Same prefix as BuildLogData, but only the formatter's header and the marker " Sensitive
		/// data" are written, so payload bytes of sensitive commands never reach this log.
		/// </summary>
		private void DoTcpLogSensitive(bool input, string name, Command cmd)
		{
			if (_tcpDataLogger.IsDebugEnabled)
			{
				StringBuilder sb = new StringBuilder(1024);
				sb.Append("CMD=");
				sb.Append(cmd.ToString());
				sb.Append(" ");
				OMTeleLogFormater.AppendLogHeader(sb, input, name);
				sb.Append(" Sensitive data");
				_tcpDataLogger.Debug(sb.ToString());
			}
		}

		/// <summary>
		/// Packets are logged and forwarded only when something subscribes to Received; with no
		/// subscriber they are dropped without logging.
		/// </summary>
		private void _tcpEndpoint_Received(object sender, PacketReceivedEventArgs e)
		{
			if (Received != null)
			{
				if (e.Sensitive)
				{
					DoTcpLogSensitive(true, _name, e.Command);
				}
				else
				{
					DoTcpLog(true, _name, e.Command, e.Data);
		}
				Received(this, e);
				}
			}

		private void HandleHelloHost(UdpEndpoint.ProtocolHeader header)
		{
			if (!_updPackageRefuser.IsHelloHostAllowed())
			{
				_logger.Debug("HELLO_HOST telegram refused");
				return;
			}
			// Marked as processing before the Name check, so a HELLO_HOST without a Name still
			// counts for the refuser while leaving state, name and protocols unchanged.
			_updPackageRefuser.SetHelloHostProcessing();

			_logger.Debug("Client.HandleHelloHost - " + header.ToString());
			string __name = header.GetOptionValue("Name");

			if (__name == null)
			{
				// Invalid packet, ignore
				_logger.Error("HELLO_HOST packet from {0} does not contain a Name", _clientEndPoint);
				return;
			}

			_name = __name;
			// State moves to CONNECTING even when no common protocol is found below, so a later GO
			// is still examined.
			_state = ClientState.CONNECTING;
			_protocols = Protocol.NONE;

			Protocol proto = Protocol.NONE;
			// The plural "Protocols" option wins and "Protocol" is read only when it is absent;
			// tokens other than the two TCP identifiers are ignored, so "HERMESTCP;FOO" gives
			// HERMES_TCP alone.
			string value = header.GetOptionValue("Protocols");
			
			if (value == null)
				value = header.GetOptionValue("Protocol");
				
			if (value != null)
			{
				string[] protocols = value.Split(';');
				foreach (string proto_candidate in protocols)
				{
					if (proto_candidate == HERMES_TCP_ID)
					{
						_protocols |= Protocol.HERMES_TCP;
							}
					else if (proto_candidate == HERMES_CLASSICTCP_ID)
					{
						_protocols |= Protocol.HERMES_CLASSIC_TCP;
					}
				}
			}

			// Hack: to support ADvanced classic with IP devices; for non-classic connections, HERMES_CLASSIC_TCP is not supported
			bool sendResponse = true;
			// Tested before masking with the allowed set: in non-LSC mode an offer of exactly
			// HERMES_CLASSICTCP suppresses the reply, while "HERMESTCP;HERMES_CLASSICTCP" sets
			// both bits and is answered.
			if (!IS_LSC_MODE && _protocols == Protocol.HERMES_CLASSIC_TCP)
			{
				sendResponse = false;
			}

			// Example: both bits offered with only HERMES_TCP allowed leaves HERMES_TCP. If
			// HERMES_TCP survives it wins over classic; if nothing survives, proto stays NONE and
			// the reply carries NONE.
			_protocols &= _allowedProtocols;
			if ((_protocols & Protocol.HERMES_TCP) != 0)
			{
				proto = Protocol.HERMES_TCP;
				_logger.Info("Using Galvonia TCP protocol");
			}
			else if ((_protocols & Protocol.HERMES_CLASSIC_TCP) != 0)
			{
				proto = Protocol.HERMES_CLASSIC_TCP;
				_logger.Info("Using Galvonia TCP protocol for Classic instruction transport");
			}
			else
			{
				_logger.Error("Client {0} does not support the OMTCP protocol, client version may be outdated", this);
			}
			if (sendResponse)
			{
				_endpoint.SendHelloClient(_clientEndPoint, proto);
			}
			}

		private void DisconnectedReceivedPacket(UdpEndpoint.ProtocolHeader header, byte[] data, int dataSize)
		{
			if (header.Command == "HELLO_HOST")
			{
				HandleHelloHost(header);
				return;
			}
		else
				{
				_logger.Error("Received invalid command while in the disconnected state: {0}", header.Command);
				return;
			}
		}

		/// <summary>
		/// Raised from the TCP endpoint's Disconnected handler; it changes neither _state nor the
		/// endpoint reference.
		/// </summary>
		internal void OnDisconnected()
		{
			if (Disconnected != null)
				Disconnected(this, EventArgs.Empty);
		}

		/// <summary>
		/// Before a GO has created the TCP endpoint, the command is discarded without logging or
		/// error.
		/// </summary>
		public void Send(Command cmd, bool sensitive, IList<byte> data)
		{
			if (_tcpEndpoint != null)
			{
				if (sensitive)
				{
					DoTcpLogSensitive(false, _name, cmd);
				}
				else
				{
					DoTcpLog(false, _name, cmd, data);
				}
				_tcpEndpoint.Send(cmd, sensitive, data);
			}
			}

		public event EventHandler<PacketReceivedEventArgs> Received;
		public event EventHandler Disconnected;

		/// <summary>
		/// Closes the connection with the Client.
		/// </summary>
		public void Close()
		{
			// Only the TCP link is closed; the endpoint reference and the client state are kept.
			_logger.Debug("Closing client {0}", this);
			if (_tcpEndpoint != null)
				_tcpEndpoint.Close();
		}
		
		public override string ToString()
		{
			return string.Format("Ethernet.Client(remoteEndpoint={0}, name={1}", _clientEndPoint, _name);
		}
	}

	internal class ClientConnectedEventArgs : EventArgs
	{
		private readonly Client _client;
		internal Client Client { get { return _client; } }
		public ClientConnectedEventArgs(Client client) { _client = client; }
	}

	/// <summary>
	/// Always passes false as the sensitive flag to the base class.
	/// </summary>
	internal class ClientPacketReceivedEventArgs : PacketReceivedEventArgs
	{
		private readonly Client _client;
		/// <summary>
		/// Gets the client that sent the received packet.
		/// </summary>
		public Client Client { get { return _client; } }

		public ClientPacketReceivedEventArgs(Client client, Command command, IList<byte> data)
			: base(command, false, data)
		{
			_client = client;
		}
	}

	/// <summary>
	/// Immutable after construction; Sensitive is what makes Client's TCP logging omit the payload.
	/// </summary>
	internal class PacketReceivedEventArgs : EventArgs
	{
		/// <summary>
		/// Gets the packet data.
		/// </summary>
		public IList<byte> Data { get { return _data; } }

		/// <summary>
		/// Gets the received command.
		/// </summary>
		public Command Command { get { return _command; } }

		/// <summary>
		/// Gets a value indicating whether the packet contains sensitive data (such as a delivery adresses).
		/// </summary>
		public bool Sensitive { get { return _sensitive; } }

		public PacketReceivedEventArgs(Command command, bool sensitive, IList<byte> data)
		{
			_data = data;
			_command = command;
			_sensitive = sensitive;
		}

		private readonly IList<byte> _data;
		private readonly Command _command;
		private readonly bool _sensitive;
	}
}

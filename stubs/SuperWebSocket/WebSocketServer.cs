// Stand-in for SuperWebSocket's server: an RFC 6455 WebSocket server (handshake, text frames,
// ping and close, over TLS when the configuration asks for it) on SuperSocket's TCP listener,
// raising the events Back end handles.
using System;
using System.Collections.Generic;
using System.IO;
using System.Net.Security;
using System.Net.Sockets;
using System.Security.Cryptography;
using System.Text;
using SuperSocket.SocketBase;

namespace SuperWebSocket
{
    public class WebSocketServer : AppServerBase
    {
        private const string HandshakeGuid = "258EAFA5-E914-47DA-95CA-C5AB0DC85B11";

        private readonly Dictionary<string, WebSocketSession> _sessions = new Dictionary<string, WebSocketSession>();

        public event SessionHandler<WebSocketSession> NewSessionConnected;
        public event SessionHandler<WebSocketSession, string> NewMessageReceived;
        public event SessionHandler<WebSocketSession, CloseReason> SessionClosed;

        /// <summary>The open session with this id, or null.</summary>
        public WebSocketSession GetSessionByID(string sessionID)
        {
            WebSocketSession session;
            lock (_sessions)
                return sessionID != null && _sessions.TryGetValue(sessionID, out session) ? session : null;
        }

        protected override void HandleConnection(Socket client)
        {
            Stream stream = new NetworkStream(client, false);
            if (Certificate != null)
            {
                var ssl = new SslStream(stream, false);
                try { ssl.AuthenticateAsServer(Certificate); }
                catch (Exception) { return; }
                stream = ssl;
            }
            if (!Handshake(stream))
                return;
            var session = new WebSocketSession(this, client, stream);
            lock (_sessions)
                _sessions.Add(session.SessionID, session);
            var connected = NewSessionConnected;
            if (connected != null)
                connected(session);
            var reason = CloseReason.Unknown;
            try
            {
                reason = ReadFrames(session, stream);
            }
            catch (IOException) { reason = CloseReason.SocketError; }
            catch (SocketException) { reason = CloseReason.SocketError; }
            catch (AggregateException) { reason = CloseReason.SocketError; } // Mono's SslStream wraps its transport errors
            catch (ObjectDisposedException) { reason = State == ServerState.Stopping ? CloseReason.ServerShutdown : CloseReason.SocketError; }
            session.MarkClosed();
            lock (_sessions)
                _sessions.Remove(session.SessionID);
            var closed = SessionClosed;
            if (closed != null)
                closed(session, reason);
        }

        private static bool Handshake(Stream stream)
        {
            var request = new StringBuilder();
            var one = new byte[1];
            while (!request.ToString().EndsWith("\r\n\r\n"))
            {
                if (stream.Read(one, 0, 1) <= 0 || request.Length > 16384)
                    return false;
                request.Append((char)one[0]);
            }
            string key = null;
            foreach (var line in request.ToString().Split(new[] { "\r\n" }, StringSplitOptions.RemoveEmptyEntries))
            {
                int colon = line.IndexOf(':');
                if (colon > 0 && line.Substring(0, colon).Trim().Equals("Sec-WebSocket-Key", StringComparison.OrdinalIgnoreCase))
                    key = line.Substring(colon + 1).Trim();
            }
            // A request without Sec-WebSocket-Key gets a 400 reply, so only RFC 6455 clients
            // connect here, whereas SuperWebSocket also answers the older draft handshake that
            // sends Sec-WebSocket-Key1 and Sec-WebSocket-Key2.
            if (key == null)
            {
                var refusal = Encoding.ASCII.GetBytes("HTTP/1.1 400 Bad Request\r\nConnection: close\r\n\r\n");
                stream.Write(refusal, 0, refusal.Length);
                return false;
            }
            string accept;
            using (var sha1 = SHA1.Create())
                accept = Convert.ToBase64String(sha1.ComputeHash(Encoding.ASCII.GetBytes(key + HandshakeGuid)));
            var reply = Encoding.ASCII.GetBytes("HTTP/1.1 101 Switching Protocols\r\nUpgrade: websocket\r\nConnection: Upgrade\r\nSec-WebSocket-Accept: " + accept + "\r\n\r\n");
            stream.Write(reply, 0, reply.Length);
            return true;
        }

        private CloseReason ReadFrames(WebSocketSession session, Stream stream)
        {
            var message = new MemoryStream();
            while (true)
            {
                var head = ReadExactly(stream, 2);
                if (head == null)
                    return CloseReason.ClientClosing;
                bool fin = (head[0] & 0x80) != 0;
                int opcode = head[0] & 0x0F;
                bool masked = (head[1] & 0x80) != 0;
                long length = head[1] & 0x7F;
                if (length == 126)
                {
                    var ext = ReadExactly(stream, 2);
                    if (ext == null) return CloseReason.ClientClosing;
                    length = (ext[0] << 8) | ext[1];
                }
                else if (length == 127)
                {
                    var ext = ReadExactly(stream, 8);
                    if (ext == null) return CloseReason.ClientClosing;
                    length = 0;
                    for (int i = 0; i < 8; i++) length = (length << 8) | ext[i];
                }
                if (length < 0 || length > int.MaxValue
                    || (Config.MaxRequestLength > 0 && message.Length + length > Config.MaxRequestLength))
                    return CloseReason.ProtocolError;
                byte[] mask = masked ? ReadExactly(stream, 4) : null;
                var payload = ReadExactly(stream, (int)length);
                if (payload == null || (masked && mask == null))
                    return CloseReason.ClientClosing;
                if (masked)
                    for (int i = 0; i < payload.Length; i++) payload[i] ^= mask[i % 4];

                switch (opcode)
                {
                    case 0x8: // close: answer with a close and end the session
                        session.SendFrame(0x8, payload);
                        return CloseReason.ClientClosing;
                    case 0x9: // ping
                        session.SendFrame(0xA, payload);
                        break;
                    case 0xA: // pong
                        break;
                    case 0x0:
                    case 0x1:
                    // Binary frames are added to the same buffer as text and raised through
                    // NewMessageReceived as UTF-8 text in this stub, whereas SuperWebSocket raises
                    // binary messages through its separate NewDataReceived event.
                    case 0x2:
                        message.Write(payload, 0, payload.Length);
                        if (fin)
                        {
                            var text = Encoding.UTF8.GetString(message.ToArray());
                            message.SetLength(0);
                            var received = NewMessageReceived;
                            if (received != null)
                                received(session, text);
                        }
                        break;
                    default:
                        return CloseReason.ProtocolError;
                }
            }
        }

        private static byte[] ReadExactly(Stream stream, int count)
        {
            var buffer = new byte[count];
            int done = 0;
            while (done < count)
            {
                int n = stream.Read(buffer, done, count - done);
                if (n <= 0)
                    return null;
                done += n;
            }
            return buffer;
        }
    }
}

// Stand-in for SuperWebSocket's session: one connected WebSocket client.
using System;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Text;
using SuperSocket.SocketBase;
using SuperSocket.SocketBase.Config;

namespace SuperWebSocket
{
    public class WebSocketSession : ISocketSession
    {
        private readonly WebSocketServer _server;
        private readonly Socket _client;
        private readonly Stream _stream;
        private readonly object _sendLock = new object();
        private volatile bool _closed;

        internal WebSocketSession(WebSocketServer server, Socket client, Stream stream)
        {
            _server = server;
            _client = client;
            _stream = stream;
            SessionID = Guid.NewGuid().ToString();
        }

        public string SessionID { get; private set; }

        /// <summary>The server the session belongs to.</summary>
        public WebSocketServer AppServer { get { return _server; } }

        /// <summary>The configuration of the server the session belongs to.</summary>
        public ServerConfig Config { get { return _server.Config; } }

        /// <summary>The transport side of the session.</summary>
        public ISocketSession SocketSession { get { return this; } }

        public IPEndPoint RemoteEndPoint { get { return (IPEndPoint)_client.RemoteEndPoint; } }

        /// <summary>Sends a text message; a closed session sends nothing.</summary>
        public void Send(string message)
        {
            SendFrame(0x1, Encoding.UTF8.GetBytes(message));
        }

        internal void SendFrame(int opcode, byte[] payload)
        {
            if (_closed)
                return;
            var frame = new MemoryStream();
            frame.WriteByte((byte)(0x80 | opcode));
            if (payload.Length < 126)
                frame.WriteByte((byte)payload.Length);
            else if (payload.Length <= 0xFFFF)
            {
                frame.WriteByte(126);
                frame.WriteByte((byte)(payload.Length >> 8));
                frame.WriteByte((byte)payload.Length);
            }
            else
            {
                frame.WriteByte(127);
                long len = payload.Length;
                for (int i = 7; i >= 0; i--) frame.WriteByte((byte)(len >> (8 * i)));
            }
            frame.Write(payload, 0, payload.Length);
            var bytes = frame.ToArray();
            lock (_sendLock)
            {
                try { _stream.Write(bytes, 0, bytes.Length); }
                catch (IOException) { _closed = true; }
                catch (ObjectDisposedException) { _closed = true; }
                catch (AggregateException) { _closed = true; }
            }
        }

        internal void MarkClosed()
        {
            _closed = true;
        }
    }
}

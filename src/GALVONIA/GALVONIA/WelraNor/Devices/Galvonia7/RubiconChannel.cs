using System;
using System.Net;
using System.Net.Sockets;

namespace GALVONIA.WelraNor.Devices.Galvonia7
{
    internal class RubiconChannel : IRubiconChannel, IDisposable
    {
        /// <summary>
        /// TCPClient object
        /// </summary>
        private TcpClient _client = new TcpClient();

        /// <summary>
        /// The endpoint we would like to connect to
        /// </summary>
        private IPEndPoint _endPoint;

        /// <summary>
        /// The rubicon port
        /// </summary>
        private const int rubiconPort = 7005;

        /// <summary>
        /// Instantiate a new rubicon channel which enables communication with a station from GalvoNia 7
        /// </summary>
        /// <param name="address"></param>
        public RubiconChannel(IPAddress address)
        {
            _endPoint = new IPEndPoint(address, rubiconPort);

            Connect();
        }

        /// <summary>
        /// Connect using the most simple tcp client
        /// </summary>
        private void Connect()
        {
            _client.Connect(_endPoint);
        }

        /// <summary>
        /// Gets a stream which can be used for writing to the rubicon server
        /// </summary>
        /// <returns></returns>
        public System.IO.Stream GetRequestStream()
        {
            return _client.GetStream();
        }

        /// <summary>
        /// Gets the local endpoint associated with the underlying client socket.
        /// </summary>
        /// <returns></returns>
        public IPEndPoint GetLocalEndpoint()
        {
            return (IPEndPoint)_client.Client.LocalEndPoint;
        }

        /// <summary>
        /// Gets a stream which can be used for reading from the rubicon server
        /// </summary>
        /// <returns></returns>
        public System.IO.Stream GetResponseStream()
        {
            return _client.GetStream();
        }

        public void Dispose()
        {
            if (_client != null)
                ((IDisposable)_client).Dispose();
        }
    }
}

/*
 * Connects to a remote TCP endpoint and exchanges length-prefixed frames: a 4-byte header
 * (command, sensitive flag, payload length low byte, high byte) followed by the payload. Receiving
 * is a chain of asynchronous reads started when the connection completes: header, then payload,
 * then the next header, each step resubmitting until its byte count is complete. Complete frames
 * raise Received; socket errors or a remote close end the chain through Close, which raises
 * Disconnected once.
 */
using System;
using System.Collections.Generic;
using System.Net.Sockets;
using System.Net;

namespace GALVONIA.Ethernet
{
    class TcpEndpoint
    {
        public event EventHandler<PacketReceivedEventArgs> Received;
        public event EventHandler Disconnected;
        
        private Socket _socket;
        /// <summary>
        /// A fresh array is allocated per frame, so a view handed to Received is not overwritten by
        /// the next frame.
        /// </summary>
        private byte[] _data;
        byte[] _header = new byte[4];
        /// <summary>
        /// Bytes still missing for the header or payload currently being read.
        /// </summary>
        private int _pendingBytes;
        private object _closeLock = new object();
        private static NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.Ethernet.TcpEndpoint");

        public TcpEndpoint(IPEndPoint remoteEndpoint)
        {
            _socket = new Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp);
            _socket.BeginConnect((EndPoint)remoteEndpoint, new AsyncCallback(Connected), null);
        }


        private void Connected(IAsyncResult result)
        {
            try
            {
                _socket.EndConnect(result);
                BeginReceiveHeader();
            }
            catch (SocketException e)
            {
                _logger.ErrorException("Exception while receiving", e);
                Close();
            }
            catch (ObjectDisposedException)
            {
                // Exception is thrown when connection was closed. Fine
            }
        }

        private void BeginReceiveHeader()
        {
            _pendingBytes = _header.Length;
            _socket.BeginReceive(_header, 0, _header.Length, SocketFlags.None, new AsyncCallback(ReceivedHeader), null);
        }

        private void ReceivedHeader(IAsyncResult result)
        {
            try
            {
                int read = _socket.EndReceive(result);
                if (read == 0)
                {
                    _logger.Error("Connection closed while receiving the Tcp command header");
                    Close();
                    return;
                }

                // Partial header: the next read resumes where this one stopped. Example: 3 of 4
                // bytes read leaves _pendingBytes at 1 and reads 1 byte into offset 3.
                if (read < _pendingBytes)
                {
                    _pendingBytes -= read;
                    _socket.BeginReceive(_header, _header.Length - _pendingBytes, _pendingBytes,
                        SocketFlags.None, new AsyncCallback(ReceivedHeader), null);
                }
                else
                {
                    // Little-endian length, so bytes 0x2C, 0x01 give 300; the largest expressible
                    // size is 65535.
                    int dataSize = _header[2] | _header[3] << 8;
                    _data = new byte[dataSize];
                    _pendingBytes = dataSize;
                    _socket.BeginReceive(_data, 0, dataSize, SocketFlags.None, new AsyncCallback(ReceivedData), null);
                }
            }
            catch (SocketException e)
            {
                _logger.ErrorException("Exception while receiving", e);
                Close();
            }
            catch (ObjectDisposedException)
            {
                // Exception is thrown when connection was closed. Fine
            }
        }

        private void ReceivedData(IAsyncResult result)
        {
            try
            {
                int read = _socket.EndReceive(result);
                if (read == 0)
                {
                    _logger.Error("Connection close while reading data");
                    Close();
                    return;
                }

                if (read < _pendingBytes)
                {
                    _pendingBytes -= read;
                    _socket.BeginReceive(_data, _data.Length - _pendingBytes, _pendingBytes,
                        SocketFlags.None, new AsyncCallback(ReceivedData), null);
                }
                else
                {
                    // Without a subscriber the frame is dropped, but the chain still continues
                    // with the next header.
                    if (Received != null)
                    {
                        GALVONIA.WelraNor.Hermes.Commands.DataPackageView data = new WelraNor.Hermes.Commands.DataPackageView(
                            _data, 0, _data.Length);
                        Command cmd = (Command)_header[0];
                        // Only 0x01 counts as sensitive; any other byte gives false.
                        Received(this, new PacketReceivedEventArgs(cmd, _header[1] == 0x01 ? true : false,
                            data));
                    }
                    BeginReceiveHeader();
                }
            }
            catch (SocketException e)
            {
                _logger.ErrorException("Exception while receiving", e);
                Close();
            }
            catch (ObjectDisposedException)
            {
                // Exception is thrown when connection was closed. Fine
            }
        }

        internal void Close()
        {
            // Disconnected is raised only by the call that actually closed the connection; if
            // closing throws, doEvent stays false and no event is raised.
            bool doEvent = false;
            try
            {
                doEvent = CloseConnection();
            }
            catch (Exception)
            {
                // Underlying connections might not be closeable, so the sockets might throw
                // exceptions whenever we try to close them...
            }

            if (doEvent && Disconnected != null)
            {
                Disconnected(this, EventArgs.Empty);
            }
        }

        private volatile bool _closed;
        internal bool CloseConnection()
        {
            bool connectionJustClosed;
            // The check-and-set runs under the lock so concurrent callers from receive callbacks
            // and Send agree on a single closer.
            lock(_closeLock)
            {
                connectionJustClosed = !_closed;
                _closed = true;
            }


            if (connectionJustClosed)
            {
                _socket.Shutdown(SocketShutdown.Both);
                _socket.Close();
            }
            return connectionJustClosed;
        }
 
        public void Send(Command cmd, bool sensitive, IList<byte> data)
        {
            // Send is synchronous and does nothing once the endpoint is closed.
            if (_closed)
            {   // The socket was closed, so do not send
                return;
            }
            try
            {
                int dataSize = data.Count;
                byte[] header = new byte[4];
                header[0] = (byte)cmd;
                header[1] = (byte)(sensitive ? 0x01 : 0x00);
                // Example: a 300-byte payload gives header bytes 0x2C and 0x01, matching the
                // decoding in ReceivedHeader.
                header[2] = (byte)(dataSize & 0xFF);
                header[3] = (byte)((dataSize & 0xFF00) >> 8);
                byte[] toSend = new byte[header.Length + data.Count];
                header.CopyTo(toSend, 0);
                data.CopyTo(toSend, header.Length);
                _socket.Send(toSend);
            }
            catch (SocketException e)
            {
                _logger.ErrorException("Exception while sending", e);
                Close();
            }
            catch (ObjectDisposedException)
            {
                // Exception is thrown when connection was closed. Fine
            }
        }
    }
}

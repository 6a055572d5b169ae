/*
 * Per-connection record for a TCP client. It holds the socket, sequence and acknowledgement
 * counters, queues of sent telegrams and unacknowledged numbers, and outgoing byte buffers, and it
 * has no logic of its own. Its collection properties start null and must be assigned by whoever
 * creates it. The two lock objects are created with the instance and are read-only, so every lock
 * taken for one connection uses the same objects.
 */
using System.Collections.Generic;
using System.Net.Sockets;
using GALVONIA.WelraNor.ProtocolLayer.Compression;

namespace GALVONIA.WelraNor.ProtocolLayer
{
    class ThreadTcpClientData
    {
        /// <summary>
        /// This is created once per instance and exposed only through SendSync.
        /// </summary>
        private object _sendSync = new object();

        public TcpClient Client
        {
            get;
            set;
        }

        public int LastReceivedACK
        {
            get;
            set;
        }

        public int LastReceivedSEQ
        {
            get;
            set;
        }

        public int MySEQ
        {
            get;
            set;
        }

        public bool IsSending
        {
            get;
            set;
        }

        private object _tcpSendBufferSync = new object();

        /// <summary>
        /// Each entry pairs two integers; the list is replaceable as a whole through the setter.
        /// </summary>
        public List<KeyValuePair<int, int>> LastSentACK
        {
            get;
            set;
        }

        public Queue<KeyValuePair<int, ICompressibleTelegram>> SentTelegrams
        {
            get;
            set;
        }

        public Queue<int> NotAckedSequenceNumbers
        {
            get;
            set;
        }

        public Queue<byte[]> TcpSendBuffer
        {
            get;
            set;
        }

        /// <summary>
        /// There is no setter, so the lock object can never be swapped while another thread holds
        /// it.
        /// </summary>
        public object SendSync
        {
            get
            {
                return _sendSync;
            }
        }

        public object TcpSendBufferSync
        {
            get
            {
                return this._tcpSendBufferSync;
            }
        }
    }
}

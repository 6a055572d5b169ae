/*
 * Combines several communication channels behind one IHermesComm. The constructor subscribes to
 * each channel's ClientConnected and Received events. On a connect, the selector records which
 * channel a serial number last used and disconnects that serial from the other channels. Send and
 * GetIPAddress are routed through that record, and Received events are re-raised with this
 * selector as sender.
 */
using System;
using System.Collections.Generic;
using System.Net;
using NLog;

namespace GALVONIA.WelraNor.Utils.Hermes
{
    class ConnectionSelector : IHermesComm, IStartable
    {
        /// <summary>
        /// Throws InvalidOperationException for a receiver that has no recorded channel, that is,
        /// one whose ClientConnected has not been seen.
        /// </summary>
        public void Send(int receiverId, IEnumerable<RawCommandBlock> commandBlocks)
        {
            IHermesCommChannel channel;
            if (_deviceChannels.TryGetValue(receiverId, out channel))
            {
                channel.Send(receiverId, commandBlocks);
                return;
            }
            throw new InvalidOperationException(string.Format("Client with the serial number {0} is not connected while trying to send", receiverId));
        }

        public ConnectionSelector(IList<IHermesCommChannel> channels)
        {
            _channels = channels;
            foreach (var channel in _channels)
            {
                channel.ClientConnected += new EventHandler<ClientConnectedEventArgs>(channel_ClientConnected);
                channel.Received += new EventHandler<CommandBlocksReceivedEventArgs>(channel_Received);
            }
        }

        void channel_Received(object sender, CommandBlocksReceivedEventArgs e)
        {
            if (Received != null)
            {
                Received(this, e);
            }     
        }

        void channel_ClientConnected(object sender, ClientConnectedEventArgs e)
        {
            // The sender is cast to IHermesCommChannel, so this handler expects to be raised only
            // by the channels subscribed in the constructor.
            var senderChannel = (IHermesCommChannel)sender;
            foreach (var channel in _channels)
            {
                if (channel != senderChannel)
                {
                    channel.DisconnectClient(e.SerialNumber);
                }
            }
            _logger.Info("Client #{0} connected via {1}; using this channel", e.SerialNumber, senderChannel);
            // The newest connection wins: an earlier entry for the same serial is overwritten, and
            // nothing in this class removes entries.
            _deviceChannels[e.SerialNumber] = senderChannel;
        }

        public event EventHandler<CommandBlocksReceivedEventArgs> Received;


        public void Dispose()
        {
            foreach (var channel in _channels)
            {
                channel.Dispose();
            }
        }


        public IPAddress GetIPAddress(int receiverId)
        {
            IHermesCommChannel commChannel;
            if(_deviceChannels.TryGetValue(receiverId, out commChannel))
            {
                return commChannel.GetIPAddress(receiverId);
            }
            // Unknown receivers yield null here rather than an exception, unlike Send.
            return null;
        }

        /// <summary>
        /// Only channels that also implement IStartable are started; the others are used as
        /// constructed.
        /// </summary>
        public void Start()
        {
            foreach (var channel in _channels)
            {
                if (channel is IStartable) { 
                    ((IStartable)channel).Start();
                }
            }
        }

        private static readonly Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.Utils.Hermes.ConnectionSelector");
        private readonly IList<IHermesCommChannel> _channels;
        private readonly Dictionary<int, IHermesCommChannel> _deviceChannels = new Dictionary<int, IHermesCommChannel>();
    }
}

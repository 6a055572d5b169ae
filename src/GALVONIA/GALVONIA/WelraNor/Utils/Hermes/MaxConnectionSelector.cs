// Written from its caller (Builder.BuildComm: the radio's and the ethernet's IOMComm, the radio's as default):
// no file of the part holds it. It does for the classic telegrams what ConnectionSelector does for the
// Hermes command blocks.
using System;
using System.Collections.Generic;
using NLog;

namespace GALVONIA.WelraNor.Utils.Hermes
{
    /// <summary>
    /// Joins several classic connections into one: what any of them receives is passed on; a telegram goes out on
    /// the connection the handheld last spoke on, else on the default connection.
    /// </summary>
    class MaxConnectionSelector : IOMComm, IStartable
    {
        private static readonly Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.Utils.Hermes.MaxConnectionSelector");
        private readonly IList<IOMComm> _channels;
        private readonly IOMComm _defaultChannel;
        /// <summary>
        /// The connection each handheld was last heard on, keyed by the telegram's serial number;
        /// it is written on receive threads and read by Send, hence the locks.
        /// </summary>
        private readonly Dictionary<int, IOMComm> _deviceChannels = new Dictionary<int, IOMComm>();

        public MaxConnectionSelector(IList<IOMComm> channels, IOMComm defaultChannel)
        {
            _channels = channels;
            _defaultChannel = defaultChannel;
            // Each channel's events are forwarded with the selector as sender, so a subscriber
            // cannot tell which connection raised them; Connected and ConnectionLost fire once for
            // each channel that raises them.
            foreach (IOMComm channel in _channels)
            {
                channel.ReceivedTelegram += new EventHandler<ReceivedTelegramEventArgs>(channel_ReceivedTelegram);
                channel.Connected += new EventHandler(channel_Connected);
                channel.ConnectionLost += new EventHandler(channel_ConnectionLost);
                channel.ConnectingStateChanged += new ConnectingEventHandler(channel_ConnectingStateChanged);
                channel.ErrorProvider += new EventHandler<ErrorProviderEventArgs>(channel_ErrorProvider);
            }
        }

        public event EventHandler<ReceivedTelegramEventArgs> ReceivedTelegram;
        public event EventHandler Connected;
        public event ConnectingEventHandler ConnectingStateChanged;
        public event EventHandler ConnectionLost;
        public event EventHandler<ErrorProviderEventArgs> ErrorProvider;

        private void channel_ReceivedTelegram(object sender, ReceivedTelegramEventArgs e)
        {
            if (e.Telegram != null)
            {
                lock (_deviceChannels)
                {
                    // The latest receive wins: a handheld heard on the ethernet after the radio is
                    // answered on the ethernet from then on. A null telegram updates no route but
                    // is still passed on.
                    _deviceChannels[e.Telegram.SerialNumber] = (IOMComm)sender;
                }
            }
            EventHandler<ReceivedTelegramEventArgs> handler = ReceivedTelegram;
            if (handler != null)
                handler(this, e);
        }

        private void channel_Connected(object sender, EventArgs e)
        {
            EventHandler handler = Connected;
            if (handler != null)
                handler(this, e);
        }

        private void channel_ConnectionLost(object sender, EventArgs e)
        {
            EventHandler handler = ConnectionLost;
            if (handler != null)
                handler(this, e);
        }

        private void channel_ConnectingStateChanged(object sender, ConnectingEventArgs e)
        {
            ConnectingEventHandler handler = ConnectingStateChanged;
            if (handler != null)
                handler(this, e);
        }

        private void channel_ErrorProvider(object sender, ErrorProviderEventArgs e)
        {
            EventHandler<ErrorProviderEventArgs> handler = ErrorProvider;
            if (handler != null)
                handler(this, e);
        }

        public void Send(ITelegram tele)
        {
            IOMComm channel;
            lock (_deviceChannels)
            {
                // Example: once serial 5 has been heard on the ethernet, a telegram for 5 goes out
                // there, while serial 7, never heard, goes out on the default connection.
                if (!_deviceChannels.TryGetValue(tele.SerialNumber, out channel))
                    channel = _defaultChannel;
            }
            _logger.Debug("MaxConnectionSelector.Send snr={0} via {1}", tele.SerialNumber, channel);
            // Sent outside the lock so that a slow send does not hold up the route updates of
            // incoming telegrams.
            channel.Send(tele);
        }

        public void Start()
        {
            foreach (IOMComm channel in _channels)
            {
                // Only channels that implement IStartable are started; the rest are left as they
                // are.
                if (channel is IStartable)
                    ((IStartable)channel).Start();
            }
        }

        public void Dispose()
        {
            // Disposes every joined channel, so the selector owns them; the default channel is
            // disposed only if it is also in the list.
            foreach (IOMComm channel in _channels)
                channel.Dispose();
        }
    }
}

// The comm server's remoting objects, written from CommServer (which registers them), BaseRemotingServer
// (their base) and the interfaces of the interop objects (GALVONIA.WelraNor.Special.Interop.CommonObject) their clients call: no file of the part holds them.
using System;
using System.Collections.Generic;
using System.Reflection;
using GALVONIA.WelraNor.Special.Interop.CommonObject;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Hermes;
using NLog;

namespace GALVONIA.WelraNor.Special.Interop.Remoting
{
    /// <summary>"GALVONIA_Server.rem": tells the 64 bit wrapper which comm server it talks to.</summary>
    internal class Server : MarshalByRefObject, IServer
    {
        public Version ServerVersion
        {
            // Reads the version of the assembly that holds Server, inside the comm server's
            // process, so the caller learns the version of the comm server it reached rather than
            // its own.
            get { return typeof(Server).Assembly.GetName().Version; }
        }

        /// <summary>
        /// A null lease keeps the object reachable for the whole life of the server instead of
        /// disconnecting it after an idle lease ends.
        /// </summary>
        public override object InitializeLifetimeService()
        {
            return null;
        }
    }

    /// <summary>"GALVONIA_Classic_Server.rem": the classic handhelds' telegrams for the OCX's client.</summary>
    internal class ClassicRemotingServer : BaseRemotingServer, IClassicInterop2
    {
        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.Special.Interop.Remoting.ClassicRemotingServer");
        private IClassicClient _client;
        private IOMComm _classicComm;

        public ClassicRemotingServer()
            : base("Classic")
        {
            Init();
        }

        /// <summary>
        /// Gives the base class the client that is connected now, or null when none is.
        /// </summary>
        protected override IClient Client
        {
            get { return _client; }
        }

        public override void SetUp(IHermesComm hermesComm, IOMComm classicComm)
        {
            _logger.Debug("ClassicRemotingServer.SetUp");
            // A null classicComm leaves nothing subscribed, and Send then throws until a later
            // SetUp supplies a connection.
            _classicComm = classicComm;
            if (_classicComm != null)
                _classicComm.ReceivedTelegram += new EventHandler<ReceivedTelegramEventArgs>(_classicComm_ReceivedTelegram);
        }

        public override void TearDown()
        {
            _logger.Debug("ClassicRemotingServer.TearDown");
            if (_classicComm != null)
                _classicComm.ReceivedTelegram -= new EventHandler<ReceivedTelegramEventArgs>(_classicComm_ReceivedTelegram);
            _classicComm = null;
        }

        private void _classicComm_ReceivedTelegram(object sender, ReceivedTelegramEventArgs e)
        {
            // _client is read once into a local so that a Disconnect on another thread between the
            // check and the call cannot null it; telegrams that are not type 0 are dropped.
            IClassicClient client = _client;
            ITelegramType0 tele = e.Telegram as ITelegramType0;
            if (client != null && tele != null)
                client.Received(TelegramConverter.ToClassicRemotingTelegram(tele));
        }

        public void Connect(IClassicClient client)
        {
            _logger.Debug("ClassicRemotingServer.Connect");
            // Only one client is held, so a second Connect replaces the first without notice.
            _client = client;
        }

        public void Disconnect(IClassicClient client)
        {
            _logger.Debug("ClassicRemotingServer.Disconnect");
            // Only the client currently held can clear itself, so a client that a newer Connect
            // already replaced leaves the newer one in place.
            if (_client == client)
                _client = null;
        }

        public void Send(ClassicTelegram tele)
        {
            // _classicComm is null before SetUp and after TearDown, so Send works only while the
            // comm server's connections are open.
            if (_classicComm == null)
                throw new InvalidOperationException("The comm server is not open.");
            _classicComm.Send(TelegramConverter.ToType0Telegram(tele));
        }

        public void Open(string comPort, int baudRate)
        {
            // The cast uses the number as the enum value itself, since each GALVONIA_BaudRate
            // member's value is its rate, so 19200 becomes Bd_19200; the cast checks nothing, and
            // a number that matches no member passes on as an undefined value.
            CommServer.GetInstance().Open(comPort, (GALVONIA_BaudRate)baudRate);
        }

        public void Open(string comPort, int baudRate, int hermesPort)
        {
            CommServer.GetInstance().Open(comPort, (GALVONIA_BaudRate)baudRate, hermesPort);
        }

        /// <summary>
        /// The Open overloads and OpenNet175 only forward to the CommServer singleton; this class
        /// opens nothing itself.
        /// </summary>
        public void OpenNet175()
        {
            CommServer.GetInstance().OpenNet175();
        }

        public void Open(ClassicConnectParams connectParams)
        {
            CommServer.GetInstance().Open(connectParams);
        }
    }

    /// <summary>"GALVONIA_Hermes_Server.rem": the Hermes handhelds' command blocks for the OCX's client.</summary>
    internal class HermesRemotingServer : BaseRemotingServer, IHermesInterop
    {
        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.Special.Interop.Remoting.HermesRemotingServer");
        private IHermesClient _client;
        private IHermesComm _hermesComm;

        public HermesRemotingServer()
            : base("Hermes")
        {
            Init();
        }

        protected override IClient Client
        {
            get { return _client; }
        }

        public override void SetUp(IHermesComm hermesComm, IOMComm classicComm)
        {
            _logger.Debug("HermesRemotingServer.SetUp");
            _hermesComm = hermesComm;
            if (_hermesComm != null)
                _hermesComm.Received += new EventHandler<CommandBlocksReceivedEventArgs>(_hermesComm_Received);
        }

        public override void TearDown()
        {
            _logger.Debug("HermesRemotingServer.TearDown");
            if (_hermesComm != null)
                _hermesComm.Received -= new EventHandler<CommandBlocksReceivedEventArgs>(_hermesComm_Received);
            _hermesComm = null;
        }

        private void _hermesComm_Received(object sender, CommandBlocksReceivedEventArgs e)
        {
            // With no client connected, the blocks are dropped before any conversion.
            IHermesClient client = _client;
            if (client == null)
                return;
            List<RemotingCommandBlock> blocks = new List<RemotingCommandBlock>();
            // The same conversion as HermesRemotingClient.Send, in the other direction: each
            // RawCommandBlock becomes a serializable RemotingCommandBlock with a new copy of its
            // data.
            foreach (RawCommandBlock block in e.CommandBlocks)
            {
                RemotingCommandBlock rb = new RemotingCommandBlock();
                rb.ServiceID = block.ServiceId;
                rb.Address = block.Address;
                rb.Data = new List<byte>(block.Data).ToArray();
                rb.IsSensitive = block.Sensitive;
                blocks.Add(rb);
            }
            client.Received(e.SourceId, blocks);
        }

        public void Connect(IHermesClient client)
        {
            _logger.Debug("HermesRemotingServer.Connect");
            // As in the classic server, one client at a time: a new Connect replaces the previous
            // client.
            _client = client;
        }

        public void Disconnect(IHermesClient client)
        {
            _logger.Debug("HermesRemotingServer.Disconnect");
            if (_client == client)
                _client = null;
        }

        public void Send(int sourceID, IEnumerable<RemotingCommandBlock> cmdBlocks)
        {
            // Throws while no Hermes connection is set up, that is, before SetUp, after TearDown,
            // or after a SetUp that received null.
            if (_hermesComm == null)
                throw new InvalidOperationException("The comm server is not open.");
            List<RawCommandBlock> blocks = new List<RawCommandBlock>();
            foreach (RemotingCommandBlock rb in cmdBlocks)
                blocks.Add(new RawCommandBlock(rb.ServiceID, rb.Address, rb.IsSensitive, rb.Data));
            // sourceID is the id the client passed as receiverId in HermesRemotingClient.Send, and
            // it goes on as the target of IHermesComm.Send.
            _hermesComm.Send(sourceID, blocks);
        }
    }
}

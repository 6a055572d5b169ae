/*
 * Adapts a UDP endpoint restricted to the HERMES_TCP protocol to the Hermes channel interfaces.
 * Incoming client packets are decoded into command blocks or type-0 telegrams and posted to the
 * input synchronization context, which later calls back to raise Received or ReceivedTelegram.
 * Outgoing blocks and telegrams go to the client whose registered name equals the numeric receiver
 * id or serial number. Clients are identified everywhere by that name parsed as an int, so each
 * lookup converts the id with ToString. Start must be called after construction before any packet
 * is received.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using GALVONIA.WelraNor.Utils;
using System.Net;
using GALVONIA.WelraNor.Utils.Hermes;

namespace GALVONIA.Ethernet.Hermes
{
    class CommunicationManager : IHermesCommChannel, IStartable
    {
        private UdpEndpoint _udpEndpoint;
        private static NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.Ethernet.Hermes.CommunicationManager");
        private readonly IInputDataSynchronizationContext _inputContext;
        private TeleType0Creator _teleType0Creator;

        public CommunicationManager(IPEndPoint localEndPoint, string hostName, 
                                            IInputDataSynchronizationContext inputContext,
                                            TeleType0Creator teleType0Creator)
        {
            _inputContext = inputContext;
            _teleType0Creator = teleType0Creator;
            // Construction binds the socket; a failure is logged and rethrown, so no manager is
            // created without an endpoint.
            try
            {
                _udpEndpoint = new UdpEndpoint(localEndPoint, hostName, Protocol.HERMES_TCP);
            }
            catch (Exception e)
            {
                _logger.Error("Could not create updENdpoint: " + e.Message);
                throw e;
            }
            // Handlers are attached before Start arms the first receive, so no packet can arrive
            // unobserved.
            _udpEndpoint.ReceivedClientPacket+=new EventHandler<ClientPacketReceivedEventArgs>(_udpEndpoint_ReceivedClientPacket);
            _udpEndpoint.ClientConnected += new EventHandler<ClientConnectedEventArgs>(_udpEndpoint_ClientConnected);            
        }

        private void _udpEndpoint_ClientConnected(object sender, ClientConnectedEventArgs e)
        {
            // Only clients whose protocol flags include HERMES_TCP are reported; the client name
            // must parse as an int, otherwise int.Parse throws inside this handler.
            if ((e.Client.Protocols & Protocol.HERMES_TCP) != 0)
            {
                if (ClientConnected != null)
                {
                    ClientConnected(this, new GALVONIA.WelraNor.Utils.Hermes.ClientConnectedEventArgs(int.Parse(e.Client.Name)));
                }
            }
        }

        private void _udpEndpoint_ReceivedClientPacket(object sender, ClientPacketReceivedEventArgs e)
        {
            // For both commands the first data byte is read as the sensitive flag, with only 0x01
            // meaning sensitive; other commands are ignored, and an empty Data list makes the
            // index throw.
            switch (e.Command)
            {
                case Command.HERMES_DATA:
                    ProcessHermesData(e.Client.Name, (e.Data[0] == 0x01), e.Data);
                    break;
                case Command.HERMES_CLASSICINSTR:
                    ProcessClassicData(e.Client.Name, (e.Data[0] == 0x01), e.Data);
                    break;
            }
        }

        #region IHermesCommChannel Members

        public void Start()
        {
            _udpEndpoint.Start();
        }

        private void ProcessHermesData(string name, bool sensitive, IList<byte> data)
        {
            // Blocks are decoded from the whole packet, offset 0 to Count, and posted only when a
            // Received handler exists and at least one block was found, so packets without blocks
            // produce no callback.
            int readerId = int.Parse(name);
            IList<RawCommandBlock> commands = RawCommandBlock.GetCommandBlocks(data, 0,
                data.Count, sensitive);
            if (Received != null && commands.Count > 0)
            {
                _inputContext.PostCommandBlocks(new CommandBlocksReceivedCallback(OnReceived) ,readerId, commands);
            }
        }

        private void ProcessClassicData(string name, bool sensitive, IList<byte> data)
        {
            // Example: data {0x05, 0x0A, 0x0B} gives Type0InstructionAsValue 5 and TelegramData
            // {0x0A, 0x0B}; a single-byte packet yields empty TelegramData.
            ITelegramType0 tele = _teleType0Creator();
            tele.SerialNumber = Int32.Parse(name);
            tele.Type0InstructionAsValue = data[0];
            tele.TelegramData = new List<byte>(data).GetRange(1, data.Count-1).ToArray();

            _inputContext.PostTelegram(new TelegramReceivedCallback(
                OnTelegramReceived), tele);
        }

        private void OnTelegramReceived(ITelegramType0 telegram)
        {
            if(ReceivedTelegram != null)
            {
                ReceivedTelegramEventArgs e = new ReceivedTelegramEventArgs(telegram);
                // Every telegram raised from this class is marked as arrived over Ethernet.
                e.IsOverEthernet = true;
                ReceivedTelegram(this, e);
            }
        }


        private void OnReceived(int serialNumber, IEnumerable<RawCommandBlock> blocks)
        {
            Received(this, new WelraNor.Utils.Hermes.CommandBlocksReceivedEventArgs(serialNumber, blocks));
        }

        public void Send(int receiverId, IEnumerable<RawCommandBlock> commandBlocks)
        {
            // A receiver id with no registered client is skipped silently; nothing is queued for
            // later.
            Client receiver = _udpEndpoint.GetClientByName(receiverId.ToString());
            if(receiver == null)
            {
                return;
            }

            int maxPayload = receiver.MaxPayloadSize;
            BlockPacketizer packetizer = new BlockPacketizer();
            packetizer.Enqueue(commandBlocks);
            // One sensitive block marks every packet of this call as sensitive, because the flag
            // is passed per send, not per block.
            bool sensitive = false;
            foreach (RawCommandBlock block in commandBlocks)
                if (block.Sensitive)
                {
                    sensitive = true;
                    break;
                }
            // Each iteration sends one packet that the packetizer fills with the receiver's
            // MaxPayloadSize as limit, until all enqueued blocks are drained.
            while (!packetizer.IsEmpty)
            {
                List<byte> data = new List<byte>(256);
                packetizer.GetPacket(data, maxPayload);
                receiver.Send(Command.HERMES_DATA, sensitive, data);
            }
        }

        public event EventHandler<CommandBlocksReceivedEventArgs> Received;

        #endregion

        #region IHermesComm Members

        System.Net.IPAddress WelraNor.Utils.Hermes.IHermesComm.GetIPAddress(int receiverId)
        {
            // Returns null when no client has registered under that id.
            Client receiver = _udpEndpoint.GetClientByName(receiverId.ToString());
            if (receiver == null)
            {
                return null;
            }
            return receiver.RemoteEndPoint.Address;
        }

        #endregion

        #region IClientCommChannel Members

        public event EventHandler<WelraNor.Utils.Hermes.ClientConnectedEventArgs> ClientConnected;

        #endregion

        #region IDisposable Members

        public void Dispose()
        {
            _udpEndpoint.Close();
        }

        #endregion

        /// <summary>
        /// Removes the client from both lookup tables before closing it, so later sends to this
        /// serial number find no receiver.
        /// </summary>
        public void DisconnectClient(int serialNumber)
        {
            Client receiver = _udpEndpoint.GetClientByName(serialNumber.ToString());
            if (receiver == null)
            {
                return;
            }
            _udpEndpoint.CloseClient(receiver);
        }

        public event EventHandler Connected;

        public event ConnectingEventHandler ConnectingStateChanged;

        public event EventHandler ConnectionLost;

        public event EventHandler<ErrorProviderEventArgs> ErrorProvider;

        void IOMCommOut.Send(WelraNor.Utils.ITelegram tele)
        {
            Client receiver = _udpEndpoint.GetClientByName(tele.SerialNumber.ToString());
            if (receiver == null)
            {
                return;
            }

            // Only type-0 telegrams are sent; any other telegram is dropped without notice. A
            // valid one goes as a single packet, an invalid one is first split by the telegram
            // itself and each part is sent.
            if (tele is WelraNor.Utils.ITelegramType0)
            {
                IList<WelraNor.Utils.ITelegram> toSend;
                if (tele.IsValid)
                {
                    toSend = new WelraNor.Utils.ITelegram[] { tele };
                }
                else
                {
                    toSend = tele.Split();
                }
                foreach (WelraNor.Utils.ITelegramType0 type0Tele in toSend)
                {
                    byte[] teleData = type0Tele.TelegramData;
                    List<byte> data = new List<byte>(teleData.Length + 1);
                    // Layout mirrors ProcessClassicData: instruction byte first, then the telegram
                    // data, always with the sensitive flag off.
                    data.Add(type0Tele.Type0InstructionAsValue);
                    data.AddRange(teleData);
                    receiver.Send(Command.HERMES_CLASSICINSTR, false, data);
                }
            }
        }

        public event EventHandler<ReceivedTelegramEventArgs> ReceivedTelegram;
    }
}

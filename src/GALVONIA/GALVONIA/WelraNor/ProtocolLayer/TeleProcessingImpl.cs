/*
 * Sits between a protocol handler and the upper layers, relaying the handler's events and sending
 * telegrams through it. The constructor subscribes to four handler events and then calls Init, so
 * events raised during initialization already arrive here. Received telegrams are logged, with
 * sensitive payloads replaced by a placeholder in the log, and posted to the input synchronization
 * context. Its callback routes Hermes data and qualifying power-on telegrams to Received as
 * command blocks, and everything else to ReceivedTelegram. Outgoing command blocks are cut into
 * Hermes data telegrams, and oversize telegrams are split before sending. Dispose unsubscribes,
 * disposes and clears the handler, and runs at most once.
 */
namespace GALVONIA.WelraNor.ProtocolLayer
{
    using GALVONIA.WelraNor.Utils;
    using GALVONIA.WelraNor.Utils.Hermes;
    using System;
    using System.Collections.Generic;
    using System.Net;

    /// <summary>
    ///  Implementation of Communication layer
    /// </summary>
    internal class TeleProcessingImpl : IOMComm, IOMCommOut, IOMCommIn, IHermesCommChannel, IHermesComm, IDisposable
    {
        /// <summary>
        /// Constructor
        /// </summary>
        internal TeleProcessingImpl(IProtocolHandler protocolHandler, IInputDataSynchronizationContext inputContext)
        {
            // If subscribing or Init fails, Dispose removes the handlers attached so far and
            // disposes the protocol handler before the exception is logged and rethrown.
            try
            {
                _logger.Debug("TeleProcessingImpl.TeleProcessingImpl start; protocolHandler={0}", protocolHandler);

                _inputContext = inputContext;

                //Store the ProtocolHandler
                _ProtocolHandler = protocolHandler;

                //chain the events
                _ProtocolHandler.ReceivedTelegram += new ReceivedTelegram_Delegate(_ProtocolHandler_ReceivedTelegram);
                _ProtocolHandler.Connected += new Connected_Delegate(_ProtocolHandler_Connected);
                _ProtocolHandler.ConnectingStateChanged += new ConnectingEventHandler(_ProtocolHandler_ConnectingStateChanged);
                _ProtocolHandler.ErrorProvider += new ErrorProvider_Delegate(_ProtocolHandler_ErrorProvider);

                // start process
                _ProtocolHandler.Init();

                _logger.Debug("TeleProcessingImpl.TeleProcessingImpl end");
            }
            catch (Exception ex)
            {
                Dispose();
                _logger.Fatal("TeleProcessingImpl.TeleProcessingImpl {0}", ex);
                throw ex;
            }
        }

        //! DESTRUCTOR
        /*!
          This method is called, before the class objekt is destroyed.
        */
        ~TeleProcessingImpl()
        {
            try
            {
                // Dispose suppresses finalization once it completes; if it already ran, the
                // _isDisposed guard makes this call do nothing.
                this.Dispose();
            }
            catch (Exception ex)
            {
                _logger.Fatal("TeleProcessingImpl.~TeleProcessingImpl {0}", ex);
            }
        }

        #region Public Members

        //! Event when a telegramm is received!
        public event EventHandler<ReceivedTelegramEventArgs> ReceivedTelegram;

        //! Event when a connection is up!
        public event EventHandler Connected;
        
        //! Event when connection stage is changed
        public event ConnectingEventHandler ConnectingStateChanged;

        //! Event when a connection is lost!
        public event EventHandler ConnectionLost;

        //! Occurs when an error appears.
        public event EventHandler<ErrorProviderEventArgs> ErrorProvider;

        //! Method to send telegrams.
        /*!
          Is called to send a telegram.

          \param tele the telegram to send.
        */
        public void Send(ITelegram tele)
        {
            try
            {
                // Valid telegrams go straight to the handler; otherwise Split must return the
                // parts, which are sent in order.
                if (tele.IsValid)
                {
                    _ProtocolHandler.Send(tele);
                }
                else
                {
                    if (tele.Split() == null)
                    {
                        // This exception and any send failure are caught below and only logged, so
                        // the caller gets no sign that nothing was sent.
                        throw new Exception("An internal command was to long to be transmittable in an ITelegramType0!!!!");
                    }

                    foreach (ITelegram t in tele.Split())
                    {
                        _ProtocolHandler.Send(t);
                    }
                }


            }
            catch (Exception ex)
            {
                _logger.Fatal("TeleProcessingImpl.Sendl {0}", ex);
            }
        }

        public void Dispose()
        {
            // _isDisposed is set before the work, so a second call, from the finalizer or the
            // constructor's failure path, does nothing even if the first call failed partway.
            if (!_isDisposed) 
            {
                _isDisposed = true;
                try
                {
                    _logger.Debug("TeleProcessingImpl.Dispose start");

                    //Close the connection
                    if (_ProtocolHandler != null)
                    {
                        //unchain the received telegram event
                        _ProtocolHandler.ReceivedTelegram -= new ReceivedTelegram_Delegate(_ProtocolHandler_ReceivedTelegram);
                        // New delegate instances still remove the earlier subscriptions, because
                        // delegate equality compares target and method.
                        _ProtocolHandler.Connected -= new Connected_Delegate(_ProtocolHandler_Connected);
                        _ProtocolHandler.ConnectingStateChanged -= new ConnectingEventHandler(_ProtocolHandler_ConnectingStateChanged);
                        _ProtocolHandler.ErrorProvider -= new ErrorProvider_Delegate(_ProtocolHandler_ErrorProvider);

                        //close the connection
                        _ProtocolHandler.Dispose();
                        // After this, members that use _ProtocolHandler, such as GetIPAddress and
                        // Send, find it null.
                        _ProtocolHandler = null;
                    }
                    GC.SuppressFinalize(this);

                    _logger.Debug("TeleProcessingImpl.Dispose end");
                }
                catch (Exception ex)
                {
                    _logger.Fatal("TeleProcessingImpl.Dispose {0}", ex);
                }
            }
        }
        #endregion

        #region Internal Members

        /// <summary>
        /// Event handler for telegrams received through the protocol handler
        /// </summary>
        /// <param name="e"></param>
        private void _ProtocolHandler_ReceivedTelegram(ReceivedTelegram_EventArgs e)
        {
            try
            {
                bool sensitiveData = false;
                // Sensitivity comes from the first data byte: 0xfd for tag data, or bit 0 set for
                // Hermes data, which is the flag Send(receiverId, ...) writes. Empty data throws,
                // the catch logs it, and the telegram is then not posted.
                if (e.Telegram.Instruction == Type0_Instruction.TAG_DATA_INSTR)
                {
                    if (e.Telegram.TelegramData[0] == 0xfd)
                    {
                        sensitiveData = true;
                    }
                }
                if (e.Telegram.Instruction == Type0_Instruction.HERMES_DATA_INSTR)
                {
                    if ((e.Telegram.TelegramData[0] & 0x01) == 0x01)
                    {
                        sensitiveData = true;
                    }
                }

                if (sensitiveData)
                {
                    // The substitute telegram exists only for the log line below; the original
                    // telegram, sensitive or not, is what gets posted.
                    var placeHolder = new byte[] { 0x45, 0x4e, 0x43, 0x52, 0x59, 0x50, 0x54, 0x45, 0x44, 0x20, 0x49, 0x4e, 0x46, 0x4f, 0x52, 0x4d, 0x41, 0x54, 0x49, 0x4f, 0x4e };
                    ITelegramType0 tel = ProtocolFactory.CreateTelegramType0();
                    tel.Instruction = e.Telegram.Instruction;
                    tel.TelegramNumber = e.Telegram.TelegramNumber;
                    tel.Data.Add(ProtocolFactory.CreateCommand(placeHolder));
                    _logger.Debug("TeleProcessingImpl._ProtocolHandler_ReceivedTelegram start; tele={0}", tel);
                }
                else
                {
                    _logger.Debug("TeleProcessingImpl._ProtocolHandler_ReceivedTelegram start; tele={0}", e.Telegram);
                }

                // Subscribers receive the telegram through the input context, which is given
                // OnReceivedTelegram and the original telegram.
                _inputContext.PostTelegram(OnReceivedTelegram, e.Telegram);

                _logger.Debug("TeleProcessingImpl._ProtocolHandler_ReceivedTelegram end");
            }
            catch (Exception ex)
            {
                _logger.Fatal("TeleProcessingImpl._ProtocolHandler_ReceivedTelegram {0}", ex);
            }
        }

        private void OnReceivedTelegram(ITelegram telegram)
        {
            if (telegram is ITelegramType0)
            {
                ITelegramType0 type0Telegram = (ITelegramType0)telegram;

                // Power-on telegrams need at least three data bytes because byte 2 is read next;
                // shorter ones are logged and dropped without raising any event.
                if (type0Telegram.Instruction == Type0_Instruction.GALVONIA_POWER_ON_INSTR && type0Telegram.TelegramData.Length < 3)
                {
                    _logger.Error("Received PowerOn-telegram with only " + type0Telegram.TelegramData.Length + " data. Ignored!");
                    return;
                }

                // Hermes data always becomes command blocks for Received, and power-on data only
                // when byte 2 is 0xe0. Such a power-on telegram first raises ClientConnected with
                // the sender's serial number, then Received; with any other byte 2 it falls
                // through to ReceivedTelegram.
                if (type0Telegram.Instruction == Type0_Instruction.HERMES_DATA_INSTR ||
                    (type0Telegram.Instruction == Type0_Instruction.GALVONIA_POWER_ON_INSTR && type0Telegram.TelegramData[2] == 0xe0))
                {
                    if (type0Telegram.Instruction == Type0_Instruction.GALVONIA_POWER_ON_INSTR)
                    {
                        OnClientConnected(type0Telegram.SerialNumber);
                    }

                    IList<RawCommandBlock> commandBlocks = RawCommandBlock.GetCommandBlocks(type0Telegram);
                    if (Received != null)
                    {
                        Received(this, new CommandBlocksReceivedEventArgs(type0Telegram.SerialNumber, commandBlocks));
                    }

                    // Returning here means these telegrams are never also raised through
                    // ReceivedTelegram.
                    return;
                }
            }

            // Non-type-0 telegrams and every other type-0 instruction end up here.
            if (ReceivedTelegram != null)
            {
                ReceivedTelegram(this, new ReceivedTelegramEventArgs(telegram));
            }
        }

        private void OnClientConnected(int serialNumber)
        {
            if (ClientConnected != null)
            {
                ClientConnected(this, new ClientConnectedEventArgs(serialNumber));
            }
        }

        void _ProtocolHandler_Connected(EventArgs e)
        {
            try
            {
                _logger.Debug("TeleProcessingImpl._ProtocolHandler_Connected start");

                // Each Connected notification from the handler raises ConnectionLost first and
                // then Connected, in that order.
                if (ConnectionLost != null)
                {
                    ConnectionLost(this, EventArgs.Empty);
                }

                if (Connected != null)
                {
                    Connected(this, e);
                }

                _logger.Debug("TeleProcessingImpl._ProtocolHandler_Connected end");
            }
            catch (Exception ex)
            {
                _logger.Fatal("TeleProcessingImpl._ProtocolHandler_Connected {0}", ex);
            }

        }

        private void _ProtocolHandler_ConnectingStateChanged(object sender, ConnectingEventArgs e)
        {
            _logger.Debug("TeleProcessingImpl._ProtocolHandler_ConnectingStateChanged " + e.State);

            if (ConnectingStateChanged != null)
            {
                ConnectingStateChanged(this, e);
            }
        }

        /// <summary>
        /// Forwards errors of the protocol handler; rethrows them if nobody listens.
        /// </summary>
        /// <param name="e">ProtocolLayer.ErrorProvider_EventArgs</param>
        private void _ProtocolHandler_ErrorProvider(ErrorProviderEventArgs e)
        {
            try
            {
                _logger.Debug("TeleProcessingImpl._ProtocolHandler_ErrorProvider start; exception={0}", e.Exception);

                // With a subscriber the error is only forwarded. Without one, its exception is
                // thrown, caught just below, logged as fatal and rethrown to the protocol handler;
                // any exception a subscriber throws takes the same path.
                if (ErrorProvider != null)
                {
                    ErrorProvider(this, e);
                    _logger.Info("TeleProcessingImpl._ProtocolHandler_ErrorProvider ErrorInfo sent; msg={0}", e.ErrorMessage);
                }
                else
                {
                    throw e.Exception;
                }

                _logger.Debug("TeleProcessingImpl._ProtocolHandler_ErrorProvider end");
            }
            catch (Exception ex)
            {
                _logger.Fatal("TeleProcessingImpl._ProtocolHandler_ErrorProvider {0}", ex);
                throw ex;
            }
        }

        #endregion

        #region Fields Section

        /// <summary>
        /// Handles the communication layer
        /// </summary>
        protected IProtocolHandler _ProtocolHandler;

        /// <summary>
        /// Receives each incoming telegram together with the callback that dispatches it.
        /// </summary>
        private readonly IInputDataSynchronizationContext _inputContext;

        /// <summary>
        /// Keeps the body of Dispose to a single run.
        /// </summary>
        private bool _isDisposed;
        private static NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.WelraNor.ProtocolLayer.TeleProcessingImpl");

        #endregion










        /// <summary>
        /// Enqueues all blocks, then takes packets while the packetizer reports it is not empty.
        /// Each packet becomes one Hermes data telegram to receiverId and goes through
        /// Send(ITelegram), so invalid telegrams are split there and failures are only logged.
        /// </summary>
        public void Send(int receiverId, IEnumerable<RawCommandBlock> commandBlocks)
        {
            BlockPacketizer blockPacketizer = new BlockPacketizer();
            blockPacketizer.Enqueue(commandBlocks);

            // The flag is computed once for the whole set, so one sensitive block marks every
            // packet of this call.
            bool containsSensitiveData = false;
            foreach (RawCommandBlock b in commandBlocks)
            {
                if (b.Sensitive)
                {
                    containsSensitiveData = true;
                    break;
                }
            }

            while (!blockPacketizer.IsEmpty)
            {
                List<byte> packet = new List<byte>(64);
                // The flag byte comes first, ahead of what GetPacket appends, and the receive path
                // tests bit 0 of this byte.
                packet.Add((byte)(containsSensitiveData ? 0x01 : 0x00));

                blockPacketizer.GetPacket(packet, 0xee);
                ITelegramType0 telegram = ProtocolFactory.CreateTelegramType0(receiverId, Type0_Instruction.HERMES_DATA_INSTR);
                ICommandList data = ProtocolFactory.CreateCommandList();
                ICommand command = ProtocolFactory.CreateCommand(packet);
                data.Add(command);
                telegram.Data = data;
                Send(telegram);
            }
        }

        IPAddress IHermesComm.GetIPAddress(int receiverId)
        {
            // Delegates to the protocol handler; after Dispose the field is null, so this throws
            // NullReferenceException.
            return _ProtocolHandler.GetIPAddress(receiverId);
        }

        /// <summary>
        /// Carries the sender serial number and the command blocks parsed from Hermes data and
        /// qualifying power-on telegrams.
        /// </summary>
        public event EventHandler<CommandBlocksReceivedEventArgs> Received;

        public void DisconnectClient(int serialNumber)
        {
        }

        /// <summary>
        /// Raised only for power-on telegrams whose byte 2 is 0xe0, before their command blocks
        /// reach Received.
        /// </summary>
        public event EventHandler<ClientConnectedEventArgs> ClientConnected;
    }
}

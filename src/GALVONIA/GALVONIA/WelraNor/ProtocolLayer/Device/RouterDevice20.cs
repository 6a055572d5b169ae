/*
 * Connects to a base through a router over a serial port and keeps the link alive. While no serial
 * number is known, each repeat timeout sends a base-station query at the next rate in a fixed baud
 * list, cycling until the base answers. A host login or XMT_ROUTER telegram sets the serial
 * number. If the port is not yet at the framer's configured rate, a router command is sent and the
 * port is switched to that rate, and a later login at that rate raises Connected. Once connected,
 * repeat timeouts resend the last buffered telegram and count toward a timeout statistic that any
 * received telegram clears.
 */
namespace GALVONIA.WelraNor.ProtocolLayer.Device
{
    using NLog;
    using GALVONIA.WelraNor.Utils;
    using System;
    using System.Diagnostics;    
    using System.IO.Ports;
    using System.Threading;
    using GALVONIA.WelraNor.ProtocolLayer.Compression;
    using GALVONIA.Utils.Statistics;
    
    /// <summary>
    /// This is a Router device for Protocol 20. 
    /// This device type is used to communicate with the base.
    /// Devicetype: DEVICE_TYPE_20_ROUTER
    /// 
    /// After the rout is connected the Device must wait for a login from the base.
    /// After the login the device is ready to commiunicate with the base.
    ///  
    /// </summary>
    internal class RouterDevice20 : DeviceBase
    {
        /// <summary>
        /// Index in _baudRatesArray of the rate the next scanning timeout tries. It starts at the
        /// configured rate's index.
        /// </summary>
        private int _currentBaudrateIndex;
        /// <summary>
        /// Set only by a host login that arrives at the target baud rate. The repeat and resend
        /// logic treats the device as connected only when this flag and
        /// _xmtRouterInstructionReceived are both set.
        /// </summary>
        private Boolean _hostLoginReceived;
        /// <summary>
        /// Set once the router command has been sent after a login or XMT_ROUTER telegram, so that
        /// command goes out only once per connection attempt.
        /// </summary>
        private Boolean _xmtRouterInstructionReceived;
        /// <summary>
        /// Counts timeouts while a serial number is known but no valid host login has arrived.
        /// </summary>
        int _loginTimeOutCount;
        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.ProtocolLayer.Device.RouterDevice20");


		/// <summary>
		/// Rates tried in this order while scanning. The wrap-around in HandleRepeateTimeout
		/// assumes exactly four entries.
		/// </summary>
		private int[] _baudRatesArray = new int[] { 115200, 57600, 19200, 9600 };

        /// <summary>
        /// Serial number the current _statSubjectRepeatTimeout belongs to. Timeouts are counted
        /// only while it matches _serialNumber.
        /// </summary>
        int _checkTimeoutSerialNumber;

        StatSubject<int, int> _statSubjectRepeatTimeout;

        protected override int _serialNumber
        {
            // Setting zero only clears the base value. A non-zero value also binds and zeroes the
            // per-serial REPEAT_TIMEOUT statistic and records that serial for the match check.
            set
            {
                base._serialNumber = value;

                if (_serialNumber != 0)
                {
                    _checkTimeoutSerialNumber = _serialNumber;
                    _logger.Debug("_checkTimeoutSerialNumber=" + _checkTimeoutSerialNumber);

                    _statSubjectRepeatTimeout = StatManager<int, int>.GetManager("GALVONIA.ProtocolLayer.Device.REPEAT_TIMEOUT")
                                    [_serialNumber];
                    _statSubjectRepeatTimeout.Value = 0;
                }
            }
        }

        public RouterDevice20(int serialNr, ICommunication protocolFramer, ProtocolHandler protocolHandler)
            : base(serialNr, protocolFramer, protocolHandler)
        {
            _hostLoginReceived = false;
            _xmtRouterInstructionReceived = false;

            // Starts the port at the configured rate, then finds that rate's position so scanning
            // begins with it.
            this.ProtocolFramer.SerialPort.BaudRate = this.ProtocolFramer.Baudrate;

            int i;

            for (i = 0; i < _baudRatesArray.Length; i++)
            {
                if (_baudRatesArray[i] == this.ProtocolFramer.Baudrate)
                {
                    _currentBaudrateIndex = i;
                    break;
                }
            }

            // The loop only reaches the array length when no entry matched, so any rate outside
            // the four listed is rejected.
            if (i == _baudRatesArray.Length)
            {
                throw new ArgumentOutOfRangeException("baudRate", "The used baudrate is not valid. Please use one of 115200,57600,19200,9600.");
            }
        }

        private ProtocolFramer20 ProtocolFramer
        {
            get
            {
                // A ProtocolFramer20 is returned directly. A ProtocolFramer20Rubicon yields null,
                // and any other framer type throws.
                ProtocolFramer20 prFramer20 = _protocolFramer as ProtocolFramer20;

                if (prFramer20 != null)
                {
                    return prFramer20;
                }

                var prFramer20Rubicon = _protocolFramer as ProtocolFramer20Rubicon;

                if (prFramer20Rubicon != null)
                    return null;

                throw new Exception("RouterDevice20 -> ProtocolFramer: Error => _protocolFramer is not of type \"ConnectionSelector\" or \"ProtocolFramer20\"!");               
            }
        }


        protected override void HandleRepeateTimeout()
        {
            // No serial number yet means nothing has answered, so each timeout probes the next
            // baud rate.
            if (_serialNumber == 0)
            {
                _hostLoginReceived = false;
                try
                {
                    this.OnConnectingStateChanged(ConnectingState.TryBaudrate, _baudRatesArray[_currentBaudrateIndex]);
                    // The post-increment advances the index for the next timeout. For example,
                    // with 19200 configured the index starts at 2: this timeout tries 19200, the
                    // next tries 9600 and wraps the index to 0, and the one after tries 115200.
                    this.ProtocolFramer.SerialPort.BaudRate = _baudRatesArray[_currentBaudrateIndex++];

                    if (_currentBaudrateIndex > 3)
                    {
                        _currentBaudrateIndex = 0;
                    }

                    byte[] data = new byte[] { 0x81 };

                    _logger.Info("RouterDevice20.HandleRepeateTimeout GET_BASE_STATIONS_SNR on " + this.ProtocolFramer.SerialPort.BaudRate.ToString() + "baud");

                    // Addressed to serial number 0 because no serial is known yet. The send below
                    // logs this as GET_BASE_STATIONS_SNR.
                    CompressibleTelegram tele = new CompressibleTelegram(0, Type0_Instruction.ROUTER_CMD_INSTR);
                    tele.Data.Add(ProtocolFactory.CreateCommand(data));
                    tele.TelegramNumber = ++_telegramNumber;
                    // The same telegram and number go out twice, first with a CRC checksum and
                    // then with a sum checksum, so the query is on the line in both forms.
                    tele.CheckSumCalculator = CrcCheckSumCalculator.Instance;
                    this.ProtocolFramer.SendTelegram(tele, 0);
                    tele.CheckSumCalculator = SumCheckSumCalculator.Instance;
                    this.ProtocolFramer.SendTelegram(tele, 0);
                }
                catch (Exception ex)
                {
                    _logger.Error("RouterDevice20.HandleRepeateTimeout _serialNumber==0\n   ex=" + ex.ToString() + "\n StackTrace=" + ex.StackTrace);
                }
            }
            else if ((_hostLoginReceived == false) || (_xmtRouterInstructionReceived == false))
            {
                try
                {
                    // Only a missing login is counted; a missing XMT_ROUTER step alone just waits.
                    if (_hostLoginReceived == false)
                    {
                        // The counter reaches 20 after twenty timeouts, so the twenty-first clears
                        // the serial number and both flags' dependent state, and later timeouts
                        // fall back to baud scanning.
                        if (_loginTimeOutCount >= 20)
                        {
                            _xmtRouterInstructionReceived = false;
                            _serialNumber = 0;
                            _loginTimeOutCount = 0;
                        }
                        else
                        {
                            _loginTimeOutCount++;
                        }
                    }
                }
                catch (Exception ex)
                {
                    _logger.Error("RouterDevice20.HandleRepeateTimeout _hostLoginReceived == false || _xmtRouterInstructionReceived == false\n   ex=" + ex.ToString() + "\n StackTrace=" + ex.StackTrace);
                }
            }
            else
            {
                ICompressibleTelegram tele = this.GetLastTelegram();

                if (tele != null)
                {
                    // Timeouts are counted only against the statistic bound to the current serial
                    // number.
                    if ((_statSubjectRepeatTimeout != null) && (_serialNumber == _checkTimeoutSerialNumber))
                    {
                        _logger.Debug("HandleRepeateTimeout for " + _serialNumber + " " + _checkTimeoutSerialNumber);

                        _statSubjectRepeatTimeout.Value++;
                    }

                    try
                    {
                        // An exact type match, so subclasses of CompressibleTelegram never take
                        // this path.
                        if ( (tele.GetType() == typeof(CompressibleTelegram)) && (tele.Instruction == Type0_Instruction.ROUTER_CMD_INSTR) )
                        {
                            TelegramType0.RouterSubCommand routerCmdInstruction;

                            // The first data byte carries the router sub-command.
                            routerCmdInstruction = (TelegramType0.RouterSubCommand)tele.TelegramData[0];

                            switch (routerCmdInstruction)
                            {
                                //tele should be repeated
                                case TelegramType0.RouterSubCommand.SET_CHANNEL_NR:
                                case TelegramType0.RouterSubCommand.WRITE_FLASH:
                                case TelegramType0.RouterSubCommand.GET_BASE_STATIONS_SNR:
                                case TelegramType0.RouterSubCommand.GET_SOFTWARE_VERSION:
                                case TelegramType0.RouterSubCommand.GET_CHANNEL_NR:
                                    _logger.Debug("RouterDevice20.HandleRepeateTimeout - Repeating Telegram");
                                    break;
                                //tele should not be repeated
                                case TelegramType0.RouterSubCommand.SYSTEM_RESET:
                                default:
                                    // Commands not listed above lose their send-buffer entry at
                                    // index 0 under the buffer's lock, but the telegram fetched
                                    // above is still sent once by the send below.
                                    lock (_sendBuffer.SyncRoot)
                                    {
                                        _sendBuffer.RemoveAt(0);
                                    }                                    
                                    break;
                            }
                        }

                        this.ProtocolFramer.SendTelegram(tele, 0);
                    }
                    catch (Exception ex)
                    {
                        _logger.Error("RouterDevice20.HandleRepeateTimeout _sendBuffer.Count > 0\n   ex=" + ex.ToString() + "\n StackTrace=" + ex.StackTrace);
                    }
                }
            }
        }

        public override void ReceivedTelegramType0(ITelegramType0 data)
        {
            _logger.Debug("RouterDevice20.ReceivedTelegramType0");

            //Nothing received for a while - timeout check => reset counter
            if (_statSubjectRepeatTimeout != null)
            {
                _statSubjectRepeatTimeout.Value = 0;
            }

            try
            {
                switch ((byte)data.Instruction)
                {
                    case (byte)Type0_Instruction.HOST_LOGIN_INSTR:
                        // Takes the serial number from the login, which also binds the timeout
                        // statistic through the property setter.
                        _serialNumber = data.SerialNumber;

                        // A login at the target rate completes the connection. At any other rate
                        // the router command is sent in both checksum forms and the port moves to
                        // the target rate, so a later login at that rate can connect.
                        if (this.IsCurrentBaudrateTargetBaudRate())
                        {
                            _hostLoginReceived = true;
                            this.OnConnected();
                        }
                        else
                        {
                            this.OnConnectingStateChanged(ConnectingState.ResetNetwork, 0);

                            byte[] resetData = new byte[1];
                            CompressibleTelegram resetTele = new CompressibleTelegram(this.SerialNumber, Type0_Instruction.ROUTER_CMD_INSTR);
                            resetTele.Data.Add(ProtocolFactory.CreateCommand(resetData));
                            resetTele.TelegramNumber = ++_telegramNumber;
                            _xmtRouterInstructionReceived = true;
                            resetTele.CheckSumCalculator = CrcCheckSumCalculator.Instance;
                            this.ProtocolFramer.SendTelegram(resetTele, 0);
                            resetTele.CheckSumCalculator = SumCheckSumCalculator.Instance;
                            this.ProtocolFramer.SendTelegram(resetTele, 0);
                            this.SetTargetBaudRate();
                        }

                        // Whichever branch ran, a login restarts the login timeout count and
                        // clears pending sends and statistics.
                        _loginTimeOutCount = 0;
                        this.ResetSend();
                        this.ResetStatistics();
                        break;

                    case (byte)Type0_Instruction.XMT_ROUTER_INSTR:
                        _logger.Debug("RouterDevice20.ReceivedTelegramType0 case (byte)Type0_Instructions.XMT_ROUTER_INSTR");

                        // Only while not fully connected does an XMT_ROUTER telegram adopt the
                        // sender's serial number. The router command and rate switch happen once,
                        // guarded by _xmtRouterInstructionReceived.
                        if ((_serialNumber == 0) || (_xmtRouterInstructionReceived == false) || (_hostLoginReceived == false))
                        {
                            _serialNumber = data.SerialNumber;

                            if (_xmtRouterInstructionReceived == false)
                            {
                                this.OnConnectingStateChanged(ConnectingState.ResetNetwork, 0);

                                byte[] resetData = new byte[1];
                                CompressibleTelegram resetTele = new CompressibleTelegram(this.SerialNumber, Type0_Instruction.ROUTER_CMD_INSTR);
                                resetTele.Data.Add(ProtocolFactory.CreateCommand(resetData));
                                resetTele.TelegramNumber = ++_telegramNumber;
                                resetTele.CheckSumCalculator = CrcCheckSumCalculator.Instance;
                                this.ProtocolFramer.SendTelegram(resetTele, 0);
                                resetTele.CheckSumCalculator = SumCheckSumCalculator.Instance;
                                this.ProtocolFramer.SendTelegram(resetTele, 0);
                                _xmtRouterInstructionReceived = true;
                                this.SetTargetBaudRate();
                            }
                        }
                        break;

                    default:
                        break;
                }

            }
            catch (Exception ex)
            {
                _logger.Error("RouterDevice20.ReceivedTelegramType0 EXCEPTION - " + ex.ToString());
            }

            // The base handler runs after the router-specific handling, even if that handling
            // threw and was logged.
            base.ReceivedTelegramType0(data);
        }


        private void OnConnected()
        {
            _logger.Debug("RouterDevice20.OnConnected");

            if (_statSubjectRepeatTimeout != null)
            {
                _statSubjectRepeatTimeout.Value = 0;
            }

            // The connection switches _timeBaseMultiplier to 2 before the Connected event is
            // raised.
            _timeBaseMultiplier = 2;
            _protocolHandler.RiseConnected_Event(new EventArgs());
        }

        private void OnConnectingStateChanged(ConnectingState state, int baudrate)
        {
            _logger.Debug("state = " + state + " baudreate = " + baudrate);            
            _protocolHandler.RaiseConnectingStateChanged_Event(new ConnectingEventArgs(state, baudrate));
        }


        private void SetTargetBaudRate()
        {
            _logger.Debug("RouterDevice20.SetTargetBaudRate");

            // The pause comes after the router command sends and before the rate change: 50 ms,
            // plus a further 4 ms except on Windows CE.
            Thread.Sleep(50);

            if (Environment.OSVersion.Platform != PlatformID.WinCE)
            {
                Thread.Sleep(4);
            }
            
            this.ProtocolFramer.SerialPort.BaudRate = this.ProtocolFramer.Baudrate;
        }

        private bool IsCurrentBaudrateTargetBaudRate()
        {
            // Compares the port's current rate with the framer's configured rate, which is the
            // rate scanning aims to end on.
            if (this.ProtocolFramer.SerialPort.BaudRate == this.ProtocolFramer.Baudrate)
            {
                return true;
            }

            return false;
        }

		protected override DeviceBase.NakAction GetActionForNak(NakReason reason)
        {
            DeviceBase.NakAction nakAction;
            // Same choice as for the OMB device: these two reasons drop the telegram, and all
            // others repeat it.
            if ((reason == NakReason.SAME_TEL_NR) || (reason == NakReason.WAIT_FOR_POWER_ON))
            {
                nakAction = DeviceBase.NakAction.DROP;
            }
            else
            {
                nakAction = DeviceBase.NakAction.REPEAT;
            }
            return nakAction;
        }
    }
}

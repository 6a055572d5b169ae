/*
 * Turns a serial byte stream into type 0 telegrams and sends telegrams back over the same port.
 * The constructor only creates the port; Open must run first, and it starts a background thread
 * that reads chunks into ProcessReceivedData. That method collects bytes in _receivedBuffer, cuts
 * out complete DLE-framed telegrams and passes each to ProcessReceivedTelegram. There each
 * telegram's checksum is checked, it is logged and acknowledged through SendTelegram, and then
 * handed to ReceivedData subscribers. Both synchronized methods share the instance lock, and
 * _connectedToOMNetwork, set by a CRC-checked login, controls both the ack checksum kind and which
 * telegrams are forwarded.
 */
using System;
using GALVONIA.WelraNor.ProtocolLayer.Compression;
using GALVONIA.WelraNor.Utils;
using System.IO.Ports;
using System.Threading;
using System.Collections.Generic;
using System.Text;
using System.Runtime.CompilerServices;
using GALVONIA.WelraNor.Hermes.Commands;

namespace GALVONIA.WelraNor.ProtocolLayer
{
    /// <summary>
    /// ProtocolFramer Implementation for protocol 2.0 to plit data up to packages.
    /// </summary>
    internal class ProtocolFramer20 : ICommunication
    {
        private static NLog.Logger _logger = NLog.LogManager.GetLogger(typeof(ProtocolFramer20).FullName);
        /// <summary>
        /// Gets only the frames whose second byte is 0x05, written by DoDebugTeleLogForIncomingData
        /// instead of being parsed as telegrams.
        /// </summary>
        private static NLog.Logger _debugTeleLogger = NLog.LogManager.GetLogger("DebugTeleLog");

        /// <summary>
        /// The previous receive buffer cannot be parsed completely yet because the answer fromt the dio is not complete. We have to buffer this will for next events.
        /// </summary>
        private List<byte> _receivedBuffer = null;
        /// <summary>
        /// Starts false and is set to true only in OnReceivedData, on a HOST_LOGIN_INSTR telegram
        /// that passed the CRC check. Nothing in this class sets it back, and Dispose leaves it as
        /// it is.
        /// </summary>
        protected bool _connectedToOMNetwork = false;
        private byte[] _ackData = new byte[] { 0x00, 0x00, 0x00, 0x00, 0x40 };

        private int _baudrate;

        /// <summary>
        /// If anything here throws, the error is only logged and _port stays null, so later calls
        /// that use the port will not find one.
        /// </summary>
        public ProtocolFramer20(string portName, int baudRate)
        {
            try
            {
                _baudrate = baudRate;
                _receivedBuffer = new List<byte>(2048);
                // Strips trailing colons from the port name, so "COM1:" becomes "COM1" before
                // SerialPort gets it.
                portName = portName.TrimEnd(':');
                _port = new SerialPort(portName, baudRate, Parity.None, 8, StopBits.One);
                // ReadLoop depends on this timeout: a blocked Read returns within a second, so the
                // loop can check again whether the port is still open.
                _port.ReadTimeout = 1000; // default for all reads
                _port.ErrorReceived += new SerialErrorReceivedEventHandler(_port_ErrorReceived);
            }
            catch (Exception ex)
            {
                _logger.Error("ProtocolFramer: " + ex.ToString());
            }
        }

        /// <summary>
        /// Only logs the serial error type. Buffered bytes and the read thread carry on as before.
        /// </summary>
        private void _port_ErrorReceived(object sender, SerialErrorReceivedEventArgs e)
        {
            _logger.Error("_port_errorReceived: " + e.EventType.ToString());
        }

        /// <summary>
        /// Build the Input String for debugging
        /// </summary>
        /// <param name="input"></param>
        /// <returns></returns>
        private static StringBuilder BuildDebugString(IList<Byte> input)
        {
            StringBuilder strDebug = new StringBuilder();
            foreach (byte b in input)
            {
                // The "X" format does not pad, so 0x0A is written as "A" and 0x10 as "10".
                strDebug.Append(b.ToString("X"));
                strDebug.Append(' ');
            }
            return strDebug;
        }

        private SerialPort _port;
        private Thread _readThread;

        /// <summary>
        /// Returns true if the compression flag is set.
        /// </summary>
        /// <param name="encByte">The encoding byte</param>
        private bool isDataCompressed(byte encByte)
        {
            // Tests only the top bit: 0x81 gives true and 0x01 gives false.
            if ((encByte & 0x80) == 0x80)
            {
                return true;
            }
            return false;
        }

        /// <summary>
        /// Process data whether it is a fragment, a full telegram or a more complex protocol data exchange.
        /// </summary>
        /// <param name="data">An array of bytes for the data to process</param>
        /// <param name="from">The position to start within the array</param>
        /// <param name="count">The length of the data to process</param>
        [MethodImpl(MethodImplOptions.Synchronized)]
        internal void ProcessReceivedData(byte[] bInput, int from, int count)
        {
            try
            {
                // New bytes go after any unfinished frame kept from the last call, so a telegram
                // split across several serial reads is still put together.
                _receivedBuffer.AddRange(new DataPackageView(bInput, from, count));

                bool stop = false;
                int receivedStartTele = 0;
                receivedStartTele = 0;
                // Needs at least seven bytes from the candidate start onward before it tries to
                // parse. With 10 buffered bytes, only starts at 0 to 3 are tried.
                while (receivedStartTele < _receivedBuffer.Count - 6 && stop == false)
                {
                    // Starts the search from receivedStartTele. This is 0 after every consumed or
                    // discarded frame, because the buffer has been shifted.
                    receivedStartTele = _receivedBuffer.IndexOf(ProtocolUtils.DLE, receivedStartTele);
                    if (receivedStartTele == -1)
                    {// Not found -> delete the receivedBuffer
                        // If the buffer holds no DLE at all, none of it can begin a frame, so all
                        // of it is dropped.
                        _receivedBuffer.Clear();
                        break;
                    }
                    else if (receivedStartTele > _receivedBuffer.Count - 6)
                    {
                        // Bytes before the DLE are dropped, and the DLE with what follows it waits
                        // for more data.
                        _receivedBuffer.RemoveRange(0, receivedStartTele);// delete all bytes before the start and wait for next package to decode
                        break;
                    }
                    else
                    {
                        bool bIsDebugData = false;
                        // After DLE, 0x05 marks a debug frame. It is cut out the same way as an
                        // STX frame but is only written to the debug telegram log.
                        if (_receivedBuffer[receivedStartTele + 1] == 0x05)
                        {
                            bIsDebugData = true;
                        }
                        if (_receivedBuffer[receivedStartTele + 1] == ProtocolUtils.STX || bIsDebugData)// start of a telegram found
                        {
                            // The end search starts five bytes after the start, so the opening DLE
                            // and the byte after it cannot be taken as the end marker.
                            int receivedEndTele = receivedStartTele + 5;// For an end sequence we need minimal 5 bytes
                            while (true)
                            {
                                receivedEndTele = _receivedBuffer.IndexOf(ProtocolUtils.DLE, receivedEndTele);
                                // Three bytes must exist after the end DLE. If they do not, stop
                                // is set, the whole buffer including the partial frame is kept,
                                // and the outer loop ends until the next read.
                                if (receivedEndTele == -1 || receivedEndTele >= _receivedBuffer.Count - 3)
                                {
                                    stop = true;
                                    break;
                                }
                                else if (_receivedBuffer[receivedEndTele + 1] == ProtocolUtils.ETX)
                                {
                                    // The frame runs from the start DLE to the end DLE, plus the
                                    // byte after that DLE and two more. For example, start 0 and
                                    // end DLE at 9 give 13 bytes, indices 0 to 12.
                                    byte[] completeData = new byte[(receivedEndTele - receivedStartTele) + 4];// add 4 because the ETX is 2 bytes and we have to set the counter to the next byte
                                    _receivedBuffer.CopyTo(receivedStartTele, completeData, 0, (receivedEndTele - receivedStartTele) + 4);
                                    if (bIsDebugData)
                                    {
                                        DoDebugTeleLogForIncomingData(completeData);
                                    }
                                    else
                                    {
                                        try
                                        {
                                            // Errors from one telegram are logged here so the
                                            // removal below still takes place. Otherwise the same
                                            // bytes would be parsed again on the next call.
                                            ProcessReceivedTelegram(completeData);
                                        }
                                        catch (Exception ex)
                                        {
                                            _logger.Error("ProcessReceivedData telegram ex=" + ex.ToString());
                                        }
                                    }
                                    // Removes everything from index 0, not from the start DLE, so
                                    // any junk before the frame goes along with it.
                                    _receivedBuffer.RemoveRange(0, receivedEndTele + 4);
                                    receivedStartTele = 0;
                                    break;
                                }
                                else
                                {
                                    // Moves two bytes on, past the DLE and the byte after it. This
                                    // skips DLE pairs inside the payload, which RemoveDLEDoubleing
                                    // later reduces to single bytes.
                                    receivedEndTele += 2;// Search from the next index
                                }
                            }
                        }
                        else
                        {// if the byte after DLE isn't a start then there must be something really wrong
                            // Discards everything up to and including this DLE and searches again
                            // from the new beginning.
                            _receivedBuffer.RemoveRange(0, receivedStartTele + 1);// delete all bytes up to the start
                            receivedStartTele = 0;
                        }
                    }
                }
            }
            catch (Exception ex)
            {
                _logger.Error("ProcessReceivedData ex=" + ex.ToString());
            }
        }

        private static void DoDebugTeleLogForIncomingData(byte[] data)
        {
            // The hex string is only built when debug logging is on for the debug telegram logger.
            if (_debugTeleLogger.IsDebugEnabled)
            {
                StringBuilder strBuffer = new StringBuilder(data.Length * 2);
                for (int i = 0; i < data.Length; i++)
                {
                    strBuffer.Append(data[i].ToString("X"));
                    strBuffer.Append(" ");
                }
                _debugTeleLogger.Debug(strBuffer.ToString());
            }
        }

        private void TryOpenPort(SerialPort port)
        {
            _logger.Debug("Trying to open COM port with several attempts");
            // Makes up to five attempts with a 200 ms pause after each failure, so it waits about
            // one second in total before throwing IOException.
            const int MaxRetries = 5;
            const int RetryWaitDuration = 200;
            int retries = 0;
            while (retries++ < MaxRetries)
            {
                try
                {
                    _logger.Debug("Openning port...");
                    port.Open();
                    _logger.Debug("Openning port succeeded");
                    return;
                }
                catch (Exception ex)
                {
                    string msg = string.Format("Unable to open COM port, attempt {0}, waiting {1} ms ex={2}", retries, RetryWaitDuration, ex);
                    _logger.Error(msg);
                    Thread.Sleep(RetryWaitDuration);
                }
            }
            throw new System.IO.IOException("Unable to open COM port");
        }

        private void OpenPort()
        {
            _logger.Debug("OpenPort start");
            try
            {
                if (_port != null)
                {
                    TryOpenPort(_port);

                    // The read thread is started only after the port opened. It is a background
                    // thread, so it does not keep the process alive.
                    _readThread = new Thread(new ThreadStart(ReadLoop));
                    _readThread.IsBackground = true;
                    _readThread.Name = "COM port read thread (" + _port.PortName + ")";
                    _readThread.Start();
                }
            }
            catch (Exception ex)
            {
                _logger.Error("OpenPort ex=" + ex.ToString());
                throw ex;
            }
            _logger.Debug("OpenPort end");
        }

        private void ReadLoop()
        {
            try
            {
                byte[] bInput = new byte[512];
                // The loop ends when Dispose closes the port. A Read in progress then throws,
                // which lands in the outer catch and ends the thread.
                while (_port.IsOpen)
                {
                    try
                    {
                        // Each chunk of up to 512 bytes is passed on straight away. Frame
                        // boundaries are ignored here and handled by ProcessReceivedData.
                        int readCount = _port.Read(bInput, 0, bInput.Length);
                        ProcessReceivedData(bInput, 0, readCount);
                    }
                    catch (TimeoutException)
                    {
                    }
                }
            }
            catch (Exception ex)
            {
                _logger.Debug("Exception in ReadLoop: " + ex);
            }
        }

        /// <summary>
        /// Check the data against the checksum.
        /// </summary>
        /// <param name="sum">checksum</param>
        /// <param name="teleData">data to check</param>
        /// <returns>checksum is true, otherwise false</returns>

        private bool CheckCheckSum(UInt16 sum, IList<Byte> teleData, out ChkSumType chkSumType)
        {
            bool ret = false;
            // The checksum is computed over the de-doubled telegram, starting at index 2 and
            // leaving out the last four bytes. CRC is tried first and SUM second, and the kind
            // that matches is returned through chkSumType.
            if (sum == CrcCheckSumCalculator.Instance.GetChecksum(teleData, 2, teleData.Count - 4))
            {
                chkSumType = ChkSumType.CRC;
                ret = true;
            }
            else if (sum == SumCheckSumCalculator.Instance.GetChecksum(teleData, 2, teleData.Count - 4))
            {
                chkSumType = ChkSumType.SUM;
                ret = true;
            }
            else
            {
                chkSumType = ChkSumType.UNDEFINED;
            }
            return ret;
        }

        /// <summary>
        /// Process a received telegram
        /// </summary>
        /// <param name="dataToProcess">Data as ordered byte array</param>
        protected void ProcessReceivedTelegram(byte[] dataToProcess)
        {
            _logger.Debug("ProcessReceivedTelegram start");

            try
            {
                DoFuncLogForIncommingData(dataToProcess);

                // The checksum is taken from the raw frame, but the bytes checked against it and
                // parsed into the telegram are the de-doubled copy.
                byte[] completeTele = TelegramBase.RemoveDLEDoubleing(dataToProcess);

                ChkSumType chkSumType;
                // Telegrams with any other protocol type are logged and dropped. They get no ack
                // and are not forwarded.
                if (completeTele[4] == 0x00) // protocol type 0
                {
                    if (CheckCheckSum(TelegramBase.GetCheckSum(dataToProcess), completeTele, out chkSumType))
                    {
                        ITelegramType0 tele = TelegramType0Impl.CreateTeleOutOfReceivedData(completeTele);

                        DoSerialTeleLogForReceivedTele(tele);

                        // HERMES_DATA_INSTR telegrams whose first data byte has any of its top
                        // four bits set are kept out of the telegram log, and no fake ack log
                        // entry is written for them. They are still acked and forwarded below.
                        if (!(tele.Instruction == Type0_Instruction.HERMES_DATA_INSTR && ((tele.TelegramData[0] & 0xF0) != 00)))
                        {
                            DoTeleLogForReceivedTele(tele);
                            // The telegram log gets an ack entry from this call because
                            // SendTelegram leaves ACK_INSTR telegrams out of that log. The real
                            // ack is sent afterwards.
                            if (CheckIfWeNeedToSendAckForTele(chkSumType, tele))
                            {
                                DoFakeAckTeleSentLogForReceivedTele(tele);
                            }
                        }

                        // The ack goes out before subscribers see the telegram, so the sender is
                        // acknowledged even if a handler is slow or throws.
                        if (CheckIfWeNeedToSendAckForTele(chkSumType, tele))
                        {
                            SendAckForTelegram(chkSumType, tele);
                        }

                        // Forwarding is decided in OnReceivedData and depends on the checksum kind
                        // and the login state.
                        OnReceivedData(chkSumType, tele);
                        _logger.Debug("ProcessReceivedTelegram end - forwarded");
                    }
                    else
                    {
                        _logger.Debug("ProcessReceivedTelegram end - WRONG CHECKSUM");
                    }
                }
                else
                {
                    _logger.Debug("ProcessReceivedTelegram end - WRONG TELEGRUM TYPE");
                }
            }
            catch (Exception ex)
            {
                _logger.ErrorException("ProcessReceivedTelegram end - EXCEPTION", ex);
                // Rethrows to ProcessReceivedData, whose own catch logs it again. The buffer is
                // still cleared there.
                throw ex;
            }
        }

        protected void OnReceivedData(ChkSumType chkSumType, ITelegramType0 tele)
        {
            // A login counts as connected only when it came with a CRC checksum. A SUM-checked
            // login is acked nowhere and changes nothing.
            if (tele.Instruction == Type0_Instruction.HOST_LOGIN_INSTR && chkSumType == ChkSumType.CRC)
            {
                _connectedToOMNetwork = true;
            }

            if (ReceivedData != null)
            {
                // Before a CRC login, and for any SUM-checked telegram, only XMT_ROUTER_INSTR
                // reaches subscribers. The event is raised on the read thread while the instance
                // lock is held.
                if ((_connectedToOMNetwork && chkSumType == ChkSumType.CRC)
                    || tele.Instruction == Type0_Instruction.XMT_ROUTER_INSTR)//xmtRouter must be always processed
                {
                    ReceivedData(this, new ReceivedTelegram_EventArgs(tele));
                }
            }
        }

        private void SendAckForTelegram(ChkSumType chkSumType, ITelegramType0 tele)
        {
            // The ack has the same serial number and telegram number as the telegram it answers.
            CompressibleTelegram ack = new CompressibleTelegram(tele.SerialNumber, Type0_Instruction.ACK_INSTR);
            ack.TelegramNumber = tele.TelegramNumber;

            // SUM is used only when the incoming telegram was SUM-checked and no CRC login has
            // happened yet. Otherwise CRC is used.
            if (chkSumType == ChkSumType.SUM && !_connectedToOMNetwork)
            {
                ack.CheckSumCalculator = SumCheckSumCalculator.Instance;
            }
            else
            {
                ack.CheckSumCalculator = CrcCheckSumCalculator.Instance;
            }

            SendTelegram(ack, 0);
        }

        internal bool CheckIfWeNeedToSendAckForTele(ChkSumType chkSumType, ITelegramType0 tele)
        {
            bool bResultOfWeHaveToSendAck = false;
            // ACK, NAK and BOOT_REQUEST telegrams are never acked. HOST_LOGIN is acked only with
            // CRC, and every other instruction is always acked.
            if (tele.Instruction != Type0_Instruction.ACK_INSTR
                && tele.Instruction != Type0_Instruction.NAK_INSTR
                && tele.Instruction != Type0_Instruction.BOOT_REQUEST)
            {
                if ((tele.Instruction == Type0_Instruction.HOST_LOGIN_INSTR && chkSumType == ChkSumType.CRC)
                    || tele.Instruction != Type0_Instruction.HOST_LOGIN_INSTR)
                {
                    bResultOfWeHaveToSendAck = true;
                }
            }
            return bResultOfWeHaveToSendAck;
        }

        private void DoTeleLogForReceivedTele(ITelegramType0 tele)
        {
            if (_teleLogFile == null)
            {
                return;
            }
            // Sensitivity is set on the telegram before it is written, so the log writer can see
            // it.
            Type0_Utils.CheckAndSetSensitivity(tele);
            _teleLogFile.WriteReceivedTele(tele);
        }

        private void DoFakeAckTeleSentLogForReceivedTele(ITelegramType0 tele)
        {
            if (_teleLogFile == null)
            {
                return;
            }
            // This ack is only written to the log. It uses the type 0 factory telegram and is
            // never sent.
            ITelegramType0 ack = ProtocolFactory.CreateTelegramType0(tele.SerialNumber, Type0_Instruction.ACK_INSTR);
            ack.TelegramNumber = tele.TelegramNumber;
            _teleLogFile.WriteSendTele(ack);
        }
        private void DoSerialTeleLogForReceivedTele(ITelegramType0 tele)
        {
            if (_serialTeleLogFile == null)
            {
                return;
            }
            Type0_Utils.CheckAndSetSensitivity(tele);
            _serialTeleLogFile.WriteReceivedTele(tele);
        }

        private static void DoFuncLogForIncommingData(byte[] dataToProcess)
        {
            if (_logger.IsDebugEnabled)
            {
                // Uses the raw frame bytes at index 6 and 7. The case the code marks as sensitive
                // information, and the encrypted case, log only a label instead of the bytes. Bit
                // 7 of byte 7 chooses the compressed label.
                if (dataToProcess[6] == 0x08
                    && (dataToProcess[7] & 0x01) == 0x01)//Sensitive INFORMATION telegram
                {
                    if ((dataToProcess[7] & 0x80) == 0x80)
                    {
                        _logger.Debug("receivedTele: Sensitive compressed information");
                    }
                    else
                    {
                        _logger.Debug("receivedTele: Sensitive information");
                    }

                }
                else if (dataToProcess[6] == 0x22 && dataToProcess[7] == 0xfd)
                {
                    _logger.Debug("receivedTele: ENCRYPTED INFORMATION");
                }
                else
                {
                    StringBuilder strBuffer = new StringBuilder(dataToProcess.Length * 2);
                    for (int i = 0; i < dataToProcess.Length; i++)
                    {
                        strBuffer.Append(dataToProcess[i].ToString("X"));
                        strBuffer.Append(" ");
                    }
                    _logger.Debug("receivedTele: " + strBuffer.ToString());
                }
            }
        }

        /// <summary>
        /// Shares the instance lock with ProcessReceivedData. Acks sent from inside that method
        /// come from the same thread, so the lock is simply entered again.
        /// </summary>
        [MethodImpl(MethodImplOptions.Synchronized)]
        public virtual void SendTelegram(Compression.ICompressibleTelegram telegramToSend, int retryCounter)
        {
            try
            {
                if (telegramToSend != null)
                {
                    byte[] outputData = telegramToSend.BuildTelegram();

                    // ACK_INSTR telegrams are kept out of the telegram log but still go to the
                    // serial log on the next call.
                    if(telegramToSend.Instruction != Type0_Instruction.ACK_INSTR)
                    {
                        DoTeleLogForOutgoingTele(telegramToSend);
                    }

                    DoSerialLogForOutgoingTele(telegramToSend);

                    if (_port != null)
                    {
                        // Writes take a lock on the port object on top of the instance lock. If
                        // the port is closed, the telegram is logged but not written.
                        lock (_port)
                        {

                            if (_port.IsOpen)
                            {
                                _port.Write(outputData, 0, outputData.Length);

                                if (_logger.IsDebugEnabled)
                                {
                                    StringBuilder strBuffer = new StringBuilder(outputData.Length * 3);
                                    // For sensitive data, the debug line shows only a marker
                                    // instead of the bytes that were sent.
                                    if (telegramToSend.Data.Sensitive)
                                    {
                                        strBuffer.Append(" Sensitive data");
                                    }
                                    else
                                    {
                                        for (int i = 0; i < outputData.Length; i++)
                                        {
                                            strBuffer.Append(outputData[i].ToString("X"));
                                            strBuffer.Append(" ");
                                        }
                                    }

                                    if (telegramToSend is CompressibleTelegram)
                                    {
                                        String usedChkSumType = ((CompressibleTelegram)telegramToSend).CheckSumCalculator is CrcCheckSumCalculator ? "CRC" : "SUM";
                                        _logger.Debug("ProtocolFramer20.SendTelegram using " + usedChkSumType + ": " + strBuffer.ToString());
                                    }
                                    else
                                    {
                                        _logger.Debug("ProtocolFramer20.SendTelegram using: " + strBuffer.ToString());
                                    }
                                }
                            }
                        }
                    }
                }
            }
            catch (Exception)
            {
            }
        }

        private void DoTeleLogForOutgoingTele(ITelegramType0 telegramToSend)
        {
            if (_teleLogFile != null)
            {
                _teleLogFile.WriteSendTele(telegramToSend);
            }
        }

        private void DoSerialLogForOutgoingTele(ICompressibleTelegram telegramToSend)
        {
            if (_serialTeleLogFile != null)
            {
                _serialTeleLogFile.WriteSendTele(telegramToSend);
            }
        }

        public SerialPort SerialPort
        {
            get { return _port; }
        }

        public int Baudrate
        {
            get { return _baudrate; }
        }

        #region ICommunication Member
        public event ReceivedDataEventHandler ReceivedData;

        public void Dispose()
        {
            _logger.Debug("ProtocolFramer20.Dispose");
            if (_port != null)
            {
                try
                {
                    // Closing the port makes the blocked Read in ReadLoop throw, so the Join below
                    // can return.
                    _port.Close();
                    if (_readThread != null)
                    {
                        _readThread.Join();// waits until the readThread exits (as the port is closed)
                    }
                    _port = null;
                    _readThread = null;
                }
                catch (Exception ex)
                {
                    _logger.Error("ProtocolFramer20.Dispose - Not able to close Port. ex=" + ex.ToString());
                }
            }
            if (_receivedBuffer != null)
            {
                _receivedBuffer.Clear();
                _receivedBuffer = null;
            }
            if (_teleLogFile != null)
            {
                _teleLogFile = null;
            }
            if (_serialTeleLogFile != null)
            {
                _serialTeleLogFile = null;
            }
            // Stops the finalizer from running Dispose a second time after an explicit Dispose or
            // Close.
            GC.SuppressFinalize(this);
        }

        ~ProtocolFramer20()
        {
            Dispose();
        }

        /// <summary>
        /// Open connection
        /// </summary>
        public bool Open()
        {
            // If no attempt to open succeeds, OpenPort throws IOException instead of returning
            // false.
            OpenPort();
            return _port.IsOpen;
        }

        /// <summary>
        /// Close connection
        /// </summary>
        public void Close()
        {
            Dispose();
        }

        /// <summary>
        /// The property is initialised with <c>false</c>. It indicates whether the line is open. The line must be opened after initialisation with the method <see cref="M:Open()"/> for setting this property to <c>true</c>.<br></br>
        /// </summary>
        /// <returns>Indicates whether the line is open.</returns>
        public bool IsOpen
        {
            get
            {
                return _port.IsOpen;
            }
        }

        /// <summary>
        /// Both log writers are optional. Each Do...Log method does nothing while its writer is
        /// null, and Dispose sets both back to null.
        /// </summary>
        private IZalmetroTeleLogfileWriter _teleLogFile = null;
        public IZalmetroTeleLogfileWriter TeleLogWriter
        {
            set { _teleLogFile = value; }
        }

        private IZalmetroTeleLogfileWriter _serialTeleLogFile = null;
        public IZalmetroTeleLogfileWriter SerialTeleLogWriter
        {
            set { _serialTeleLogFile = value; }
        }

        #endregion
    }
}

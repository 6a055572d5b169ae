/*
 * Sits between a framer (ICommunication) and a list of device objects, handing outgoing telegrams
 * to a send worker and incoming ones to devices. A communicator has to be attached through
 * Communicator before Init. Init adds router device zero, opens the framer, starts a periodic
 * timer whose ticks call the worker's TimerFired, and initializes the worker. Received telegrams
 * arrive through the framer's ReceivedData event: ACK and NAK reach the worker, login and router
 * telegrams reach device zero, and the rest reach a device found by serial number or created from
 * a power-on or printer-status telegram. Errors are reported through the ErrorProvider event, or
 * thrown when nobody subscribes.
 */
using System;
using GALVONIA.WelraNor.ProtocolLayer.Device;
using System.Collections;
using System.Net;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Hermes;
using GALVONIA.WelraNor.Utils.Logging;
using System.Collections.Generic;

namespace GALVONIA.WelraNor.ProtocolLayer
{
    internal delegate void ReceivedTelegram_Delegate(ReceivedTelegram_EventArgs e);
    public delegate void Connected_Delegate(EventArgs e);
    internal delegate void Connecting_Delegate(ConnectingEventArgs e);
    public delegate void Disconnecting_Delegate(EventArgs e);
    internal delegate void ErrorProvider_Delegate(ErrorProviderEventArgs e);

    internal class ProtocolHandler: IProtocolHandler, IDisposable, ITelegramSenderRepository
    {
        #region Loggging
        private static NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.WelraNor.ProtocolLayer.ProtocolHandler");
        #endregion
        #region Event Definitions

        public event ReceivedTelegram_Delegate ReceivedTelegram;
        public event Connected_Delegate Connected;
        /// <summary>
        /// Unlike the other events, this one passes a sender (the handler) along with its
        /// arguments.
        /// </summary>
        public event ConnectingEventHandler ConnectingStateChanged;
        public event ErrorProvider_Delegate ErrorProvider;

        #endregion

        /// <summary>
        /// The attached communicator. It is accepted once through Communicator and set to null by
        /// Dispose.
        /// </summary>
        private ICommunication _protocolFramer;
        private IZalmetroTeleLogfileWriter _teleLogWriter;
        private IZalmetroTeleLogfileWriter _serialTeleLogWriter;
        private System.Threading.Timer _timer;
        /// <summary>
        /// Index 0 holds the router device that Init adds, and the receive path reads that slot
        /// directly. The synchronized wrapper covers single calls, while loops and multi-step
        /// updates also lock SyncRoot.
        /// </summary>
        private ArrayList _deviceList = ArrayList.Synchronized(new ArrayList());
        /// <summary>
        /// Milliseconds used both as the first delay and as the repeat period of the worker timer.
        /// </summary>
        private int _timerInterval = 500;
        private TelegramSendWorker _worker = new TelegramSendWorker();
        /// <summary>
        /// Set once by Dispose. RiseErrorProvider_Event checks it so that exceptions raised during
        /// teardown are only logged.
        /// </summary>
        private bool _disposed;

        public ProtocolHandler()
        {
        }

        #region Public Methods

        /// <summary>
        /// Every outgoing telegram goes through the worker, which is also given the ACK and NAK
        /// replies. Send never writes to the framer directly.
        /// </summary>
        private void SendInternal(ITelegram tele) 
        {
            _worker.Send(tele);
        }

        /// <summary>
        /// Checks and routes an outgoing telegram. Failures, including the ACK/NAK rejection below,
        /// are caught and raised as an ErrorProvider event, so Send throws only when raising that
        /// event throws.
        /// </summary>
        public void Send(ITelegram tele)
        {
            try
            {
                // no ACK or NAK
                if (tele is ITelegramType0)
                {
                    // Callers may not send ACK or NAK themselves. The exception thrown here lands
                    // in this method's own catch.
                    Type0_Instruction type1 = ((ITelegramType0)tele).Instruction; 
                    if (type1 == Type0_Instruction.ACK_INSTR || type1 == Type0_Instruction.NAK_INSTR)
                    {
                        _logger.Error("It's not allowed to send an ACK instruction or a NACK instruction!");
                        throw new Exception("It's not allowed to send an ACK instruction or a NACK instruction!");
                    }
                }

                DeviceBase device = GetDevice(tele.SerialNumber);
                
                if (device == null)
                {
                    // An unknown serial from 50000 to 58999 inclusive gets an OMBDevice created on
                    // demand. For example, 50010 is registered and sent, while 49999 or 59000 lead
                    // to the error event and nothing is sent.
                    if (tele.SerialNumber >= 50000 && tele.SerialNumber <= 58999)
                    {
                        // create a new device
                        device = new Device.OMBDevice(tele.SerialNumber, this._protocolFramer, this);
                        
                        _logger.Debug("ProtocolHandler.Send - adding new OMB Device");

                        // The add happens under SyncRoot so that GetDevice and the snapshot
                        // methods never see the list mid-update.
                        lock (_deviceList.SyncRoot)
                        {
                            _deviceList.Add(device);
                        }

                        // send tele
                        SendInternal(tele);
                    }
                    else
                    {
                        // Nothing is sent on this path; the caller learns of the problem only
                        // through the error event.
                        string error = string.Format("No device with this serial number {0}. Can also happen if the router was reseted.", tele.SerialNumber);
                        _logger.Error("Send(ITelegram)" + error);
                        RiseErrorProvider_Event(new ErrorProviderEventArgs(new ArgumentNullException("ProtocolHandler.Send: serialNumber does not exist", error), "ProtocolLayer.Send(ITelegram)"));
                    }
                }
                else
                {
                    SendInternal(tele);
                }
            }
            catch (Exception ex)
            {
                _logger.ErrorException("ProtocolHandler.Send(ITelegram) exception: " + ex.ToString(), ex);
                RiseErrorProvider_Event(new ErrorProviderEventArgs(ex, "ProtocolHandler.Send"));
            }
        }

        /// <summary>
        /// Get or sets the log file writer for received and sent telegrams.
        /// The caller is responsible for disposing the log file writer.
        /// Logging will be disabled after disposing the log file writer.
        /// Therefore it is required to create a new log file writer and assign it.
        /// Logging can be disabled by setting to null; 
        /// In that case the log file wriger will be disposed.
        /// </summary>
        public IZalmetroTeleLogfileWriter TeleLogWriter
        {
            get
            {
                return _teleLogWriter;
            }
            set
            {
                _logger.Info("TeleLogWriter.set: Set new IZalmetroTeleLogfileWriter");
                // The new writer goes to the framer first, then the old writer is disposed and
                // replaced. Assigning null therefore disposes the current writer and clears it in
                // both places.
                if (_protocolFramer != null)
                {
                    _protocolFramer.TeleLogWriter = value;
                }
                DisableTeleLog();
                _teleLogWriter = value;
            }
        }

        /// <summary>
        /// Get or sets the log file writer for received and sent serial telegrams.
        /// The caller is responsible for disposing the log file writer.
        /// Logging will be disabled after disposing the log file writer.
        /// Therefore it is required to create a new log file writer and assign it.
        /// Logging can be disabled by setting to null; 
        /// In that case the log file wriger will be disposed.
        /// </summary>
        public IZalmetroTeleLogfileWriter SerialTeleLogWriter
        {
            get
            {
                return _serialTeleLogWriter;
            }
            set
            {
                _logger.Info("SerialTeleLogWriter.set: Set new IZalmetroTeleLogfileWriter for serial logging");
                // Same order as TeleLogWriter: the framer is updated, the old serial writer is
                // disposed, then the new one is stored.
                if (_protocolFramer != null)
                {
                    _protocolFramer.SerialTeleLogWriter = value;
                }
                DisableSerialTeleLog();
                _serialTeleLogWriter = value;
            }
        }

        internal ICommunication Communicator
        {
            get
            {
                return _protocolFramer;
            }
            set
            {
                // Only the first non-null communicator is taken. Later assignments and null are
                // ignored without notice, so the framer cannot be swapped once attached.
                if (value != null)
                {
                    try
                    {
                        if (_protocolFramer == null)
                        {
                            if (Environment.OSVersion.Platform != PlatformID.WinCE)
                            {
                                _timerInterval = 500;
                            }

                            _protocolFramer = value; 
                            // Writers assigned before the framer was attached are passed on here,
                            // so logging configured earlier still takes effect.
                            _protocolFramer.TeleLogWriter = _teleLogWriter;
                            _protocolFramer.SerialTeleLogWriter = _serialTeleLogWriter;
                            // From here on, the framer's ReceivedData event drives
                            // ProtocolFramer_ReceivedTelegram_Event.
                            _protocolFramer.ReceivedData += new ReceivedDataEventHandler(ProtocolFramer_ReceivedTelegram_Event);
                        }
                    }
                    catch (Exception ex)
                    {
                        string error = "ProtocolHandler.Communicator set";
                        _logger.ErrorException("Send(ITelegram) exception: " + ex.ToString(), ex);
                        RiseErrorProvider_Event(new ErrorProviderEventArgs(ex, error));
                    }
                }
            }
        }

        /// <summary>
        /// Does its work only when a communicator is attached and not yet open; calling it on an
        /// open framer just logs. Device zero is added before Open, so it is in place before the
        /// framer starts running.
        /// </summary>
        public void Init()
        {
            _logger.Debug("ProtocolHandler.Init start");
            try
            {
                // Does the communicator exist?
                if (_protocolFramer != null)
                {
                    // Is the com port open?
                    if (!_protocolFramer.IsOpen)
                    {
                        DeviceBase device = null;
                        // The router type follows the framer type: the Rubicon framer gets a
                        // RubiconRouterDevice and any other framer a RouterDevice20, both with
                        // serial number 0.
                        if (_protocolFramer is ProtocolFramer20Rubicon)
                        {
                            device = new RubiconRouterDevice(0, this._protocolFramer, this);
                        }
                        else
                        {
                            device = new RouterDevice20(0, this._protocolFramer, this);
                        }

                        lock (_deviceList.SyncRoot)
                        {
                            _deviceList.Add(device);
                        }


                        _logger.Debug("ProtocolHandler.Init open the com port");
                        // The order is open, then timer, then worker. If Open throws, both later
                        // steps are skipped and the catch raises the error event.
                        _protocolFramer.Open();
                        StartTimer();
                        InitSendWorker();

                    }
                    else
                    {
                        _logger.Debug("Init com port already open");
                    }
                }
                else
                {
                    _logger.Fatal("ProtocolHandler.Init: Communicator for the ProtocolHandler not set.");
                    // Without a communicator nothing is set up; the problem is reported as an
                    // ArgumentNullException through the error event.
                    RiseErrorProvider_Event(new ErrorProviderEventArgs(new ArgumentNullException("Communicator", "ProtocolHandler.Init please set the Communicator for the ProtocolHandler.")));
                }
            }
            catch (Exception ex)
            {
                _logger.Fatal("Init exception" + ex.ToString());
                RiseErrorProvider_Event(new ErrorProviderEventArgs(ex, "ProtocolHandler.Init " + ex.ToString()));
            }
            _logger.Debug("ProtocolHandler.Init end");
        }


        internal void InitSendWorker()
        {
            _worker.Init(this);
        }

        #endregion

        #region Private Methods

        /// <summary>
        /// Linear search under SyncRoot that returns the first device with the given serial number,
        /// or null when none matches. Exceptions are logged and also produce null.
        /// </summary>
        private DeviceBase GetDevice(int serialnumber)
        {
            try
            {
                DeviceBase resultDevice = null;
                if (_deviceList != null) 
                {
                    lock (_deviceList.SyncRoot )
                    {
                        for (int i=0; i<_deviceList.Count; i++) 
                        {
                            DeviceBase tmpDevice = _deviceList[i] as DeviceBase;
                            if (tmpDevice.SerialNumber == serialnumber)
                            {
                                resultDevice = tmpDevice;
                                break;
                            }
                        }
                    }
                }
                return resultDevice;
            }
            catch (Exception ex)
            {
                _logger.Error("ProtocolHandler.GetDevice serialnumber=" + serialnumber.ToString()
                    + " ex=" + ex.ToString() 
                    + "\nStackTrace = " + ex.StackTrace);
            }
            return null;
        }

        /// <summary>
        /// The ProtocolFramer informs the ProtocolHandler about received telegrams.
        /// The ProtocolHandler looks for a device with a serialnumber which matches.
        /// Additional Note:
        /// <list type="bullet">
        ///  <item><term>ACK's/NAK's</term> <description>are handled by the send worker</description></item>
        ///  <item><term>telegram's with not matching address</term><description> are ignored</description></item>
        ///  <item><term>No device found</term><description> create a new one and send it the telegram</description></item>
        /// </list>
        /// </summary>
        private void ProtocolFramer_ReceivedTelegram_Event(object sender, EventArgs e)
        {
            bool processed = false;
            // This cast and the debug log below run before the try, so EventArgs of another type
            // throw back into the framer's event.
            ReceivedTelegram_EventArgs args = (ReceivedTelegram_EventArgs)e;

            _logger.Debug("ProtocolHandler.ProtocolFramer_ReceivedTelegram_Event snr=" + args.Telegram.SerialNumber.ToString()
                + "; instr=" + args.Telegram.Instruction.ToString());

            try
            {
                // Examine kind of telegram and handle consequently
                switch (args.TelegramType0Data.Instruction)
                {
                    // Login and router telegrams go to device zero. A login additionally removes
                    // every device after index 0 while holding the lock.
                    case TelegramType0.Instructions.HOST_LOGIN_INSTR:
                    case TelegramType0.Instructions.XMT_ROUTER_INSTR:
                    {
                        DeviceBase deviceZero;
                        lock(_deviceList.SyncRoot) 
                        { 
                            // Reads slot 0 under the lock; if Init never added a device, the index
                            // throws and the catch below logs it.
                            deviceZero = (DeviceBase)_deviceList[0];
                            if (args.TelegramType0Data.Instruction == TelegramType0.Instructions.HOST_LOGIN_INSTR && _deviceList.Count > 1) 
                            {
                                _logger.Debug("ProtocolHandler.ProtocolFramer_ReceivedTelegram_Event - Removing devices because of HOST_LOGIN_INSTR");
                                _deviceList.RemoveRange(1, (_deviceList.Count - 1));
                            }
                        }
                        // While device zero's serial is 0 it accepts every login or router
                        // telegram; once its serial is non-zero, it accepts only telegrams with a
                        // matching serial.
                        if (deviceZero.SerialNumber == 0 || deviceZero.SerialNumber == args.Telegram.SerialNumber)
                        {
                            deviceZero.ReceivedTelegramType0(args.Telegram);
                            processed = true;
                        }
                        // A login from a serial other than device zero's is left unprocessed and
                        // reported as a new RS-232 device. It then still falls through to the
                        // device lookup below.
                        if (!processed && args.TelegramType0Data.Instruction == TelegramType0.Instructions.HOST_LOGIN_INSTR && deviceZero.SerialNumber != args.Telegram.SerialNumber)
                        {
                            _logger.Info("New Rs232-device: " + args.Telegram.SerialNumber);
                            WelraNorFacade.NewRs232Device();
                        }
                        break;
                    }
                    case TelegramType0.Instructions.ACK_INSTR:
                    {
                        // processed stays false for ACK and NAK, so after the worker handles them
                        // they are also forwarded to a matching device below.
                        _worker.ReceivedAck(args.Telegram.SerialNumber,args.Telegram.TelegramNumber);
                        break;
                    }
                    case TelegramType0.Instructions.NAK_INSTR:
                    {
                        // The first data byte is read as the NakReason. A NAK without data throws
                        // here, and the catch logs it.
                        _worker.ReceivedNak(args.Telegram.SerialNumber,args.Telegram.TelegramNumber,(NakReason)args.Telegram.TelegramData[0]);
                        break;
                    }
                }


                // Reached for every telegram that device zero did not take.
                if (!processed)
                {
                    // Find the attached device
                    DeviceBase device = GetDevice(args.TelegramType0Data.SerialNumber);
                    
                    // Device found
                    // let it process the tele
                    if (device != null)
                    {
                        _logger.Debug("ProtocolHandler.ProtocolFramer_ReceivedTelegram_Event - forwarding tele to device. snr=" + args.Telegram.SerialNumber.ToString()
                            + " instr=" + args.Telegram.Instruction.ToString());
                        device.ReceivedTelegramType0(args.Telegram);
                    }
                    else if (args.TelegramType0Data.Instruction == TelegramType0.Instructions.GALVONIA_POWER_ON_INSTR 
                        || args.TelegramType0Data.Instruction == TelegramType0.Instructions.RF_PRINTER_STATUS_INSTR)
                    {
                        _logger.Debug("ProtocolHandler.ProtocolFramer_ReceivedTelegram_Event - creating new device for tele handling.");
                        // Device not found
                        // or
                        // id 0 (rs232) but because it is a GALVONIA_POWER_ON_INSTR
                        // may be it is a unprocessed RF device.
                        if (args.TelegramType0Data.Data.Length != 5 && 
                            (args.TelegramType0Data.Instruction == TelegramType0.Instructions.GALVONIA_POWER_ON_INSTR
                              || args.TelegramType0Data.Instruction == TelegramType0.Instructions.RF_PRINTER_STATUS_INSTR))
                        {
                        
                            if (HermesDevice.IsHermesDevicePowerOnINSTR(args.TelegramType0Data))
                            {
                                device = new Device.HermesDevice(args.TelegramType0Data.SerialNumber, this._protocolFramer, this);
                                // SupportsCompression ends up false whether or not the device
                                // reports compression; the check only changes what is logged.
                                if (HermesDevice.IsCompressionAvailableForHermes(args.TelegramType0Data))
                                {
                                    _logger.Debug("ProtocolHandler.ProtocolFramer_ReceivedTelegram_Event - compression available on device with snr=" 
                                        + args.TelegramType0Data.SerialNumber + ".");
                                    _logger.Debug("Compression turned off from WelraNor");
                                    ((HermesDevice)device).SupportsCompression = false;
                                }
                                else
                                {
                                    _logger.Debug("ProtocolHandler.ProtocolFramer_ReceivedTelegram_Event - compression not available on device with snr=" 
                                        + args.TelegramType0Data.SerialNumber + ".");
                                }
                            }
                            else 
                            {
                                device = new Device.HandHeldDevice(args.TelegramType0Data.SerialNumber, this._protocolFramer, this);
                            }
                        }
                        else 
                        {
                            device = new Device.OMTDevice(args.TelegramType0Data.SerialNumber, this._protocolFramer, this);
                        }

                        if (device != null)
                        {
                            _logger.Debug("ProtocolHandler.ProtocolFramer_ReceivedTelegram_Event - adding new Device");

                            // The new device is added to the list before it handles its first
                            // telegram.
                            lock (_deviceList.SyncRoot)
                            {
                                _deviceList.Add(device);
                            }

                            _logger.Debug("ProtocolHandler.ProtocolFramer_ReceivedTelegram_Event - processing device tele");
                            // tell the new device to process the tele
                            device.ReceivedTelegramType0(args.Telegram);
                        }

                    }    
                    else 
                    {
                        _logger.Debug("ProtocolHandler.ProtocolFramer_ReceivedTelegram_Event - telegram ignored\n args.Telegram.Data.Length = "
                            + args.TelegramType0Data.Data.Length.ToString());
                    }
                }
            }
            catch (Exception ex)
            {
                // Receive errors are only logged at debug level and not raised as error events, so
                // they do not propagate back into the framer's event.
                _logger.Debug("ProtocolHandler.ProtocolHandler_ReceivedTelegram_Event ex=" + ex.ToString()
                    + "\nStackTrace = " + ex.StackTrace);
            }
        }

        /// <summary>
        /// Rise event for the OMT device
        /// </summary>
        internal void RiseReceivedTelegram_Event(ReceivedTelegram_EventArgs e)
        {
            try
            {
                // With no ReceivedTelegram subscriber, nothing happens here, including the logging
                // below.
                if (this.ReceivedTelegram != null)
                {
                    if (e.TelegramType0Data.Instruction == TelegramType0.Instructions.HERMES_DATA_INSTR)
                    {
                        // Hermes data telegrams whose first data byte has a non-zero high nibble
                        // are logged as received, together with a matching ACK entry. For example,
                        // a first byte of 0x12 is logged and 0x05 is not.
                        if ((e.Telegram.TelegramData[0] & 0xF0) != 0)
                        {
                            // received 0xXZZZ => log Acknowledge for ZZZ with type == X
                            DoTeleLogForReceivedTele(e.Telegram);
                            // fake log 0x000X => X Telegram => only for ack tele X - 0x0040 that cause request some data instantly
                            DoFakeAckTeleSentLogForReceivedTele(e.Telegram);
                        }
                    }
                    ReceivedTelegram(e);
                }
            }
            catch (Exception ex)
            {
                // Subscriber exceptions become error events, which throw again when ErrorProvider
                // has no subscriber.
                RiseErrorProvider_Event(new ErrorProviderEventArgs(ex, "ProtocolHandler.RiseReceivedTelegram_Event"));
            }
        }

        internal void DoTeleLogForReceivedTele(ITelegramType0 tele)
        {
            if (_teleLogWriter == null)
            {
                return;
            }
            // CheckAndSetSensitivity runs before writing. The writer logs a sensitivity marker
            // instead of the bytes when Data.Sensitive is set.
            Type0_Utils.CheckAndSetSensitivity(tele);
            _teleLogWriter.WriteReceivedTele(tele);
        }

        internal void DoFakeAckTeleSentLogForReceivedTele(ITelegramType0 tele)
        {
            if (_teleLogWriter == null)
            {
                return;
            }
            // Produces only a log entry: an ACK with the received serial and telegram number is
            // built and written as sent, but never given to the worker or the framer.
            ITelegramType0 ackTele = ProtocolFactory.CreateTelegramType0(tele.SerialNumber, Type0_Instruction.ACK_INSTR);
            ackTele.TelegramNumber = tele.TelegramNumber;

            _teleLogWriter.WriteSendTele(ackTele);
        }

        /// <summary>
        /// Rise event for the OMT device
        /// </summary>
        internal void RiseConnected_Event(EventArgs e)
        {
            try
            {
                if (this.Connected != null)
                {
                    this.Connected(e);
                }
            }
            catch (Exception ex)
            {
                RiseErrorProvider_Event(new ErrorProviderEventArgs(ex, "ProtocolHandler.RiseConnected_Event"));
            }
        }

        /// <summary>
        /// Unlike the other raisers, this one does not catch subscriber exceptions; they reach the
        /// caller.
        /// </summary>
        internal void RaiseConnectingStateChanged_Event(ConnectingEventArgs e)
        {
            if (this.ConnectingStateChanged != null)
            {
                this.ConnectingStateChanged(this, e);
            }
        }

        /// <summary>
        /// With a subscriber, its exceptions are rethrown unless the handler is disposed. Without a
        /// subscriber, the wrapped exception itself is thrown unless the handler is disposed. After
        /// Dispose, errors are only logged.
        /// </summary>
        internal void RiseErrorProvider_Event(ErrorProviderEventArgs e)
        {
            _logger.Debug("RiseErrorProvider_Event start:");
            _logger.Warn("RiseErrorProvider_Event: {0}", e.ToString());

            if (this.ErrorProvider != null)
            {
                try
                {
                    this.ErrorProvider(e);
                }
                catch (Exception exTmp)
                {
                    // tests whether ProtocolHandler is disposed
                    // if disposed the error is no
                    // because during disposing the channel
                    // the blocking read operation is interrupted.
                    if (!this._disposed)
                    {
                        _logger.FatalException("RiseErrorProvider_Event: Exception " + exTmp.ToString(), exTmp);
                        throw;
                    }
                    else
                    {
                        _logger.Warn("RiseErrorProvider_Event: Exception => Protocolhandler is disposed.");
                    }
                }
            }
            // If the event is not handled, then throw the exception directly.
            // So the exception isn't hidden.
            else
            {
                if (!this._disposed)
                {
                    throw e.Exception;
                }
            }
            _logger.Debug("RiseErrorProvider_Event end:");
        }

        /// <summary>
        /// Creates the timer only once; later calls keep the existing one. System.Threading.Timer
        /// callbacks run on thread-pool threads, not on the caller's thread.
        /// </summary>
        internal void StartTimer()
        {
            if (_timer == null)
            {
                _timer = new System.Threading.Timer(new System.Threading.TimerCallback(this.TimerRun), null, _timerInterval, _timerInterval);
            }
        }

        private void StopTimer()
        {
            if (_timer != null)
            {
                if (_timer != null)
                {
                    // Change to Infinite stops further ticks without disposing the timer; Dispose
                    // disposes it afterwards.
                    _timer.Change(System.Threading.Timeout.Infinite, 0);
                }
            }
        }

        /// <summary>
        /// Worker exceptions are logged and swallowed so they do not leave the thread-pool
        /// callback, where an unhandled exception would end the process.
        /// </summary>
        private void TimerRun(object o)
        {
            try
            {
                _worker.TimerFired();
            }
            catch (Exception ex)
            {
                _logger.Warn("ProtocolHandler.TimerRun: ex= " + ex.ToString() 
                    + "; \nStackTrace = " + ex.StackTrace);
                if (ex.InnerException != null)
                {
                    _logger.Warn("\t\t\t\t\t InnerEx= " + ex.InnerException.ToString() 
                        + "; \nStackTrace = " + ex.InnerException.StackTrace);
                }
            }
        }

        #endregion

        #region Public Dispose Methods

        /// <summary>
        /// Disposes the current serial writer and clears only the handler's field; the framer is
        /// not updated here.
        /// </summary>
        public void DisableSerialTeleLog()
        {
            if (_serialTeleLogWriter != null)
            {
                _serialTeleLogWriter.Dispose();
            }
            _serialTeleLogWriter = null;
        }

        /// <summary>
        /// Same as DisableSerialTeleLog, but for the telegram log writer.
        /// </summary>
        public void DisableTeleLog()
        {
            if (_teleLogWriter != null)
            {
                _teleLogWriter.Dispose();
            }
            _teleLogWriter = null;
        }

        /// <summary>
        /// Should also be called by the application.
        /// Important! Maybe you don't know, that a "using" block will lead to
        /// calling dispose; Absolutely no Finalization();
        /// </summary>
        public void Dispose()
        {
            _logger.Debug("ProtocolHandler.Dispose start");

            // Runs once. _disposed is set first so that error events raised during teardown are
            // only logged. The worker is closed, then the log writers, the timer and finally the
            // framer are released.
            if (!this._disposed)
            {
                _disposed = true;

                _worker.Close();

                //	free other state (managed objects).
                DisableTeleLog();
                DisableSerialTeleLog();

                if (_timer != null)
                {
                    StopTimer();
                    _timer.Dispose();
            
                }
                _timer = null;
                if (_protocolFramer != null)
                {
                    _protocolFramer.Dispose();
                }
                _protocolFramer = null;

                GC.SuppressFinalize(this);
            }
            _logger.Debug("Dispose end");
        }
        ///<summary>
        ///	Finalize. A derived class should not be able to override this method.
        ///</summary>
        ~ProtocolHandler()
        {
            // Do everything just like Dispose was called
            Dispose();
        }

        #endregion


        /// <summary>
        /// Snapshot taken under the lock so callers can iterate without holding SyncRoot. Later
        /// additions or removals are not reflected in it.
        /// </summary>
        internal DeviceBase [] GetDeviceListCopy()
        {
            DeviceBase[] list = null;
            lock (_deviceList.SyncRoot)
            {
                list = new DeviceBase[_deviceList.Count];
                _deviceList.CopyTo(list);
            }
            return list;
        }

        #region ITelegramSenderRepository Members

        ITelegramSender ITelegramSenderRepository.GetTelegramSender(int serialNumber)
        {
            return GetDevice(serialNumber);
        }

        /// <summary>
        /// The same snapshot as GetDeviceListCopy, exposed as ITelegramSender entries.
        /// </summary>
        IEnumerable<ITelegramSender> ITelegramSenderRepository.GetSenderList()
        {
            ITelegramSender[] list = null;
            lock (_deviceList.SyncRoot)
            {
                list = new ITelegramSender[_deviceList.Count];
                _deviceList.CopyTo(list);
            }

            return list;
        }

        #endregion

        #region IProtocolHandler Members

        /// <summary>
        /// Returns an address only for Hermes devices; unknown serials and other device kinds give
        /// null.
        /// </summary>
        public IPAddress GetIPAddress(int serialnumber)
        {
            DeviceBase i = GetDevice(serialnumber);

            if (i is GALVONIA.WelraNor.ProtocolLayer.Device.HermesDevice)
            {
                return ((GALVONIA.WelraNor.ProtocolLayer.Device.HermesDevice)i).IPAddress;
            }
            return null;
        }

        #endregion
    }

    
}

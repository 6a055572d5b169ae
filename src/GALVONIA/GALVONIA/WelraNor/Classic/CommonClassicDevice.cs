/*
 * Runs one classic device on its own worker thread so that event handlers and writes to it are
 * serialized. Producers on any thread queue work under _eventSync and signal _eventPending:
 * BeginInvoke queues delegates, while ProcessTelegram and ProcessPowerOn queue telegram blocks.
 * Each wake of the worker first runs queued delegates, then raises ReceivedTelegram or
 * ReceivedPowerOn for a snapshot of the blocks, then transmits the device's pending output.
 * Transmit, Write and WriteSequence insist on running on that worker, so outside callers reach
 * them through BeginInvoke and EndInvoke or from inside the event handlers. Dispose stops the
 * loop.
 */
using System;
using System.Collections.Generic;
using System.Text;
using System.Threading;
using GALVONIA.WelraNor;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Devices;
using GALVONIA.WelraNor.Devices.Classic;
using GALVONIA.WelraNor.Devices.Hermes;
using GALVONIA.WelraNor.Devices.Galvonia7;
using s = GALVONIA.WelraNor.Devices.Hermes.HermesDevice;
using GALVONIA.WelraNor.ProtocolLayer;

namespace GALVONIA.WelraNor.Classic
{
	internal class CommonClassicDevice : ICommonClassicDeviceInternal
	{
		private static NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.WelraNor.Classic.CommonClassicDevice");
		
		private ClassicDeviceImpl _classicDev;
		private IDefaultEncodingProvider _defaultEncodingProvider;
		private IGalvonia7UploaderInternal _galvonia7Uploader;

    #region classic event framework
		/// <summary>
		/// volatile so the worker sees the flag that Dispose sets from another thread without
		/// taking a lock.
		/// </summary>
		private volatile bool _stopEventThread;
		/// <summary>
		/// Auto-reset: several Set calls before the worker wakes coalesce into one wake, which
		/// suffices because each pass drains both queues completely.
		/// </summary>
		private AutoResetEvent _eventPending = new AutoResetEvent(false);
		private Thread _eventThread;
		private List<s.DeviceMethodEntry> _deviceMethods = new List<s.DeviceMethodEntry>();
		/// <summary>
		/// Single lock for both queues; every add, copy and clear of _deviceMethods and
		/// _receivedBlocks happens inside it.
		/// </summary>
		private object _eventSync = new object();
		private List<RawClassicCommandBlock> _receivedBlocks = new List<RawClassicCommandBlock>();

    public event EventHandler<ReceivedTelegramEventArgs> ReceivedPowerOn;	
	  /// <summary>
	  /// An exception happened in the devices thread
	  /// </summary>
	  public event EventHandler<ErrorProviderEventArgs> ErrorProvider;
	  
    /// <summary>
    /// A telegram was received.
    /// </summary>
    public event EventHandler<ReceivedTelegramEventArgs> ReceivedTelegram;
    #endregion

    private bool _disposed = false;
    /// <summary>
    /// dev must be a ClassicDeviceImpl, otherwise the as-cast yields null and setting AutoTransmit
    /// throws. The worker starts at once, before the caller can subscribe to any event.
    /// </summary>
    internal CommonClassicDevice(IDevice dev, IDefaultEncodingProvider defaultEncodingProvider)
    {
    	_defaultEncodingProvider = defaultEncodingProvider;
      _classicDev = dev as ClassicDeviceImpl;
      // Automatic transmission is switched off; output is sent instead by the Transmit call at the
      // end of each worker pass.
      _classicDev.AutoTransmit = false;

      // A new Thread is a foreground thread by default, so this worker keeps the process alive
      // until Dispose stops it.
      _eventThread = new Thread(EventThreadStart);
      _eventThread.Name = String.Format("{0}-Classic Device Thread", SerialNumber);
      _eventThread.Start();
    }

    #region IDisposable Members

    public void Dispose()
    {
      Dispose(true);
      GC.SuppressFinalize(this);
    }

    /// <summary>
    /// Setting the flag and then signalling wakes a worker blocked in WaitOne so it finishes one
    /// last pass and exits; Join waits at most 2000 ms and its result is not checked.
    /// </summary>
    public virtual void Dispose(bool disposing)
    {
      if (!_disposed)
      {
        if (disposing)
        {
          _logger.Debug("Dispose");
          _stopEventThread = true;
          _eventPending.Set();
          _eventThread.Join(2000);
        }
      }
    }
    #endregion

    #region classic event framework
    /// <summary>
    /// Guards the device-output methods: a call from any thread other than the worker throws
    /// instead of racing with the worker's implicit Transmit.
    /// </summary>
    private void VerifyThread()
    {
      if (Thread.CurrentThread != _eventThread)
        throw new InvalidOperationException("The method must be called from the devices event thread");
    }

    /// <summary>
    /// Returns at once; the delegate runs on the worker during its next pass, and the returned
    /// entry is what EndInvoke expects.
    /// </summary>
    public IAsyncResult BeginInvoke(Delegate method, params object[] args)
    {
      s.DeviceMethodEntry item = new s.DeviceMethodEntry(this, method, args, false);
      lock (_eventSync)
      {
        _deviceMethods.Add(item);
      }
      _eventPending.Set();
      return item;
    }

    /// <summary>
    /// Accepts only entries from this instance's BeginInvoke. On the worker itself, waiting would
    /// never end because the worker runs the queue, so it drains the queue inline; other threads
    /// block on the entry's wait handle. An exception captured in the entry is rethrown to the
    /// caller; otherwise the return value is handed back.
    /// </summary>
    public object EndInvoke(IAsyncResult asyncResult)
    {
      s.DeviceMethodEntry methodEntry = asyncResult as s.DeviceMethodEntry;
      if (methodEntry == null)
        throw new ArgumentException("Invalid type", "asyncResult");
      if (methodEntry._caller != this)
        throw new ArgumentException("EndInvoke called on other instance than BeginInvoke", "asyncResult");

      if (!methodEntry.IsCompleted)
      {
        if (Thread.CurrentThread == _eventThread)
        {
          // we should be able to handle this an make the invocation synchron by handling it from the event thread.
          InvokeAll();
        }
        else
        {
          // wait for it
          WaitHandle wh = methodEntry.AsyncWaitHandle;
          wh.WaitOne();
          wh.Close();
        }
      }

      if (methodEntry._exception != null)
        throw methodEntry._exception;
      return methodEntry._retval;
    }

    private void EventThreadStart()
    {
      _logger.Info("Event thread for {0} started", this);
      while (!_stopEventThread)
      {
        try
        {
          // Pass order matters: queued delegates run before telegram events, and Transmit comes
          // last so output written by either goes out together.
          _eventPending.WaitOne();
          InvokeAll();
          List<RawClassicCommandBlock> rcb;
          // cannot process here, may lead to deadlock
          lock (_eventSync)
          {
            // Blocks queued while handlers run go into the emptied list; their Set leaves the
            // event signalled, so the next pass picks them up.
            rcb = new List<RawClassicCommandBlock>(_receivedBlocks);
            _receivedBlocks.Clear();
          }

          foreach (RawClassicCommandBlock rbc in rcb)
          {
            switch (rbc.commandType)
            {
              case RawClassicCommandBlock.RawClassicCommandType.ReceivedTel:

                if (rbc.Data != null && ReceivedTelegram != null)
                {
                  _logger.Debug("Receivedtelegram Event Started");
                  ITelegramType0 tele = rbc.Data;
                  // Received telegrams expose Data.RawData, whereas the power-on case below passes
                  // the telegram's TelegramData.
                  ReceivedTelegramEventArgs e = new ReceivedTelegramEventArgs(this, tele.Type0InstructionAsValue, tele.Data.RawData);
                  ReceivedTelegram(this, e);
                  _logger.Debug("Receivedtelegram Event Finished");

                }
                break;
              case RawClassicCommandBlock.RawClassicCommandType.PowerOn:

                if (rbc.Data != null)
                {
                  // The IP request below is sent even when nobody handles ReceivedPowerOn.
                  if (ReceivedPowerOn != null)
                  {
                    _logger.Debug("PowerOn Event Started");
                    ReceivedPowerOn(this, new ReceivedTelegramEventArgs(this, rbc.Data.Type0InstructionAsValue, rbc.Data.TelegramData));
                    _logger.Debug("PowerOn Event Finished");
                  }
                  
                  // HACK: send an empty IP Request command to the device; the idea is that if any commands are left behind the IP Request, they will now be transmitted
                  if (_classicDev is ClassicDeviceWithIPImpl && _classicDev.IsEmulation)
                  {
                    ((ClassicDeviceWithIPImpl)_classicDev).SendIPRequestCommand();
                  }
                }
                break;
              default:
                _logger.Debug("Unknown command type");
                break;
            }
          }

          _logger.Debug("implicit transmit");
          // Runs after every wake, including one with empty queues such as the final wake from
          // Dispose.
          _classicDev.Transmit();
        }
        catch (Exception e)
        {
          _logger.ErrorException(String.Format("Exception in event thread for {0} {1}", this, e.StackTrace), e);
          // notify exception
          if (ErrorProvider != null)
		  {
		  	ErrorProvider(this, new ErrorProviderEventArgs(this, e));
		  }
        }
      }
      _logger.Info("Event thread for {0} ended", this);
    }

    /// <summary>
    /// A delegate that itself calls BeginInvoke lands in the emptied list and runs on a later pass
    /// or through EndInvoke.
    /// </summary>
    private void InvokeAll()
    {
      List<s.DeviceMethodEntry> methods;
      lock (_eventSync)
      {
        methods = new List<s.DeviceMethodEntry>(_deviceMethods);
        _deviceMethods.Clear();
      }

      // call outside lock since new calls from the event thread could be triggered directly or indirectly.
      foreach (s.DeviceMethodEntry de in methods)
      {
        de.Invoke();
      }
    }
    #endregion

    #region public members
    public int SerialNumber
    {
      get { return _classicDev.SerialNumber; }
    }

    private object _tag;
    public object Tag
    {
      get { return _tag; }
      set { _tag = value; }
    }
    
    private Encoding _usedEncoding;
    public Encoding UsedEncoding 
    {
      get { 
        // A null override falls back to the provider's current default, so assigning null restores
        // it; with ClassicManager's provider that default starts as code page 850.
        return _usedEncoding != null ? _usedEncoding : _defaultEncodingProvider.DefaultEncoding;
      }
      set {
        _usedEncoding = value;
      }
    }

    /// <summary>
    /// Transmit device memory contents.
    /// </summary>
    /// <param name="instr">
    /// Instruction to be transmitted.
    /// </param>
    /// <returns>
    /// True if transmit occurred, false otherwise.
    /// </returns>
    public bool Transmit(byte instr)
    {
      _logger.Debug("Transmit");
      VerifyThread();
      return _classicDev.Transmit(instr);
    }

    /// <summary>
    /// Transmit device memory contents.
    /// </summary>
    /// <returns>
    /// True if transmit occurred, false otherwise.
    /// </returns>
    public bool Transmit()
    {
      _logger.Debug("Transmit");
      VerifyThread();
      return _classicDev.Transmit();
    }

  	/// <summary>
  	/// Writes the specified sequence to the device. Control characters can be passed as described in
		/// <see cref="ControlCharactersAndCommands"/>.
  	/// </summary>
  	/// <param name="data"></param>
    public void WriteSequence(params byte[] data)
    {
      _logger.Debug("WriteSequence");
      VerifyThread();
      _classicDev.Commands.SendSequence(data);
    }

    /// <summary>
    /// Write a string to the device by appending a sequence bt this device's device.
    /// </summary>
    /// <param name="format">
    /// The text in printf-format.
    /// </param>
    /// <param name="args">
    /// The arguments.
    /// </param>
    public void Write(string format, params object[] args)
    {
      _logger.Debug("Write");
      // Formatting happens before the thread check, so a bad format string throws FormatException
      // even off the worker; the text is only queued as a PrintText command on the device's
      // command list.
      string strData = string.Format(format, args);

      VerifyThread();
      _classicDev.Commands.CommandList.Add(new GALVONIA.WelraNor.RalraRia.Classic.PrintText(strData, UsedEncoding));
    }


    #endregion

    #region internal API
    /// <summary>
    /// Callable from any thread: after the serial-number check it only queues the telegram and
    /// wakes the worker, which raises ReceivedTelegram.
    /// </summary>
    public void ProcessTelegram(ITelegramType0 tele)
    {
      if (SerialNumber != tele.SerialNumber)
        throw new InvalidOperationException("The devices serial number does not match the one of the telegram!");

      DispatchEvent(tele, RawClassicCommandBlock.RawClassicCommandType.ReceivedTel);
    }

    public void ProcessPowerOn(ITelegramType0 tele)
    {
      if (SerialNumber != tele.SerialNumber)
        throw new InvalidOperationException("The devices serial number does not match the one of the telegram!");

      DispatchEvent(tele, RawClassicCommandBlock.RawClassicCommandType.PowerOn);
    }

    private void DispatchEvent(ITelegramType0 tele, RawClassicCommandBlock.RawClassicCommandType cmdType)
    {
      RawClassicCommandBlock rbc = new RawClassicCommandBlock();
      rbc.commandType = cmdType;
      rbc.Data = tele;

      lock (_eventSync)
      {
        // Example: a queue [A, B] followed by power-on P becomes [P]; a telegram C arriving
        // afterwards gives [P, C].
        if (cmdType == RawClassicCommandBlock.RawClassicCommandType.PowerOn)
        {
          // Only the last Power On is valid
          _receivedBlocks.Clear();
        }
        _receivedBlocks.Add(rbc);
      }
      _eventPending.Set();
    }

    /// <summary>
    /// Goes straight to the device, bypassing the worker and VerifyThread, so any thread can call
    /// it, as ClassicManager does when it synthesizes an RF printer power-on.
    /// </summary>
    public void SendInternal(ITelegramType0 telegram)
    {
      _classicDev.SendInternal(telegram);
    }
    #endregion
    
    /// <summary>
    /// Checks run in order: emulation, IP-capable device, address obtained, address not None. The
    /// uploader is built once for the first valid address and cached, so later address changes do
    /// not rebuild it.
    /// </summary>
    public IGalvonia7Uploader Galvonia7Uploader
    {
		get
		{
			if (!_classicDev.IsEmulation)
				throw new NotSupportedException("supported only on Galvonia7 devices");
			if (!(_classicDev is ClassicDeviceWithIPImpl))
				throw new NotSupportedException("supported only for Galvonia7 devices emulating Max and Don devices");
		
			ClassicDeviceWithIPImpl dev = (ClassicDeviceWithIPImpl)_classicDev;
			if (dev.IPAddress == null)
				throw new InvalidOperationException("an IP address not obtained yet");
			else if (dev.IPAddress.Equals(System.Net.IPAddress.None))
				throw new InvalidOperationException("the interface is accessible only when the device is in a cradle");
			
			if (_galvonia7Uploader == null)
			{
				_galvonia7Uploader = new GALVONIA.WelraNor.Devices.Galvonia7.Galvonia7Uploader(dev.IPAddress);
			}
			return _galvonia7Uploader;
		}
    }
  }
}

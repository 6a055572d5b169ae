/*
 * Opens the serial and Hermes communication stack and sets up NLog file logging for it. Open
 * copies the caller's port settings into an OMConfig and creates the input synchronization context
 * that the builder needs. GALVONIA.WelraNor.Builder then creates the OM and Hermes objects, and
 * Open starts whichever of them implement IStartable. SetLogging replaces the whole NLog
 * configuration, so LogDirectory must be set before it is called. Dispose releases both comm
 * objects and the input context.
 */
using System;
using System.IO;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Hermes;

namespace ZenraTor.DirectComm
{
	internal class CommChannelDirect : ICommChannel
	{
		/// <summary>
		/// Log writes through this logger, and SetLogging routes the "OCX" name to oxt_ocx1.log.
		/// </summary>
		static NLog.Logger _ocxLogger = NLog.LogManager.GetLogger("OCX");
		private IOMComm _omComm;
		private IHermesComm _hermesComm;
		private IInputDataSynchronizationContext _inputContext;

		private string _logDirectory = string.Empty;


		public void Open(string rs232Port, string baudRate, int hermesPort, bool enableNet175, int omb4Port)
		{
			OMConfig cfg = new OMConfig();
			cfg.MachineName = Environment.MachineName;
			cfg.ComPort = rs232Port;
			// The text is parsed and cast to the enum, so "9600" becomes enum value 9600.
			// Non-numeric text throws before anything is built, and a null string gives 0.
			cfg.BaudRate = (GALVONIA_BaudRate)Convert.ToInt32(baudRate);
			cfg.EnableOmb4 = enableNet175;
			// A zero or negative port leaves OMConfig's own value in place, and the same holds for
			// the Hermes port below.
			if (omb4Port > 0)
				cfg.RadioPort = omb4Port;
			if (hermesPort > 0)
			{
				cfg.ServerPort = hermesPort;
			}
			// The context has to exist first because BuildComm takes it as an argument.
			_inputContext = new GALVONIA.WelraNor.ProtocolLayer.InputDataSynchronizationContext();
			GALVONIA.WelraNor.Builder.BuildComm(cfg, out _omComm, out _hermesComm, _inputContext);

			if (_omComm is IStartable)
				((IStartable)_omComm).Start();
			if (_hermesComm is IStartable)
				((IStartable)_hermesComm).Start();

		}

		public void SetLogging(LogType logType)
		{
			var config = new NLog.Config.LoggingConfiguration();

			// Error is the floor unless a LogType flag lowers it to Debug.
			var logLevel = NLog.LogLevel.Error;

			// The path is combined here, so with an empty LogDirectory the file name alone is
			// used.
			var fileTarget = new NLog.Targets.FileTarget
			{
				FileName = Path.Combine(_logDirectory, "oxt_ocx_net.log"),
				Layout = "${shortdate}|${date:format=HH\\:mm\\:ss.fffff}|${level}|${threadid}|${threadname}|${callsite}|${message}"
			};
			config.AddTarget("fileLog", fileTarget);
			 
			
			var serialLogFileTarget = new NLog.Targets.FileTarget
			{
				FileName = Path.Combine(_logDirectory, "oxt_ocx.log"),
				Layout = "${message}",
				DeleteOldFileOnStartup=false
			};
			config.AddTarget("serialLog", serialLogFileTarget);


			var ocxLogFileTarget = new NLog.Targets.FileTarget
			{
				FileName = Path.Combine(_logDirectory, "oxt_ocx1.log"),
				Layout = "${message}",
				DeleteOldFileOnStartup=false
			};
			config.AddTarget("ocxLog", ocxLogFileTarget);

			var tcpLogFileTarget = new NLog.Targets.FileTarget
			{
				FileName = Path.Combine(_logDirectory, "oxt_ocx_tcp.log"),
				Layout = "${message}",
				DeleteOldFileOnStartup=false
			};
			config.AddTarget("tcpLog", tcpLogFileTarget);

			// Each file gets an asynchronous wrapper with a queue of 5000 entries. When the queue
			// is full, new entries are dropped instead of blocking the caller.
			var asyncFileLogTarget = new NLog.Targets.Wrappers.AsyncTargetWrapper(fileTarget, 5000, NLog.Targets.Wrappers.AsyncTargetWrapperOverflowAction.Discard);
			var asyncSerialLogTarget = new NLog.Targets.Wrappers.AsyncTargetWrapper(serialLogFileTarget, 5000, NLog.Targets.Wrappers.AsyncTargetWrapperOverflowAction.Discard);
			var asyncOcxLogTarget = new NLog.Targets.Wrappers.AsyncTargetWrapper(ocxLogFileTarget, 5000, NLog.Targets.Wrappers.AsyncTargetWrapperOverflowAction.Discard);
			var asyncTcpLogTarget = new NLog.Targets.Wrappers.AsyncTargetWrapper(tcpLogFileTarget, 5000, NLog.Targets.Wrappers.AsyncTargetWrapperOverflowAction.Discard);

			// The Communication flag sets only the serial and TCP rules that follow to Debug.
			if ((logType & LogType.Communication) == LogType.Communication)
				logLevel = NLog.LogLevel.Debug;

			config.LoggingRules.Add(new NLog.Config.LoggingRule("OmanTeleLog", logLevel, asyncSerialLogTarget));
			config.LoggingRules.Add(new NLog.Config.LoggingRule("GALVONIA_TCP_CHANNEL", logLevel, asyncTcpLogTarget));

			// Reassigning the level lets the Function flag decide on its own. With Communication
			// alone, serial and TCP log Debug while the rest stays at Error.
			if ((logType & LogType.Function) == LogType.Function)
				logLevel = NLog.LogLevel.Debug;
			else
				logLevel = NLog.LogLevel.Error;


			config.LoggingRules.Add(new NLog.Config.LoggingRule("GALVONIA.WelraNor.*", logLevel, asyncFileLogTarget));
			config.LoggingRules.Add(new NLog.Config.LoggingRule("ZenraTor.*", logLevel, asyncFileLogTarget));
			config.LoggingRules.Add(new NLog.Config.LoggingRule("GALVONIA.Ethernet.*", logLevel, asyncFileLogTarget));
			// Log writes at Info, so its lines reach oxt_ocx1.log only when the Function flag is
			// set.
			config.LoggingRules.Add(new NLog.Config.LoggingRule("OCX", logLevel, asyncOcxLogTarget));

			// Assigning this discards any earlier configuration.
			NLog.LogManager.Configuration = config;
		}

		#region ICommChannel Members

		public IHermesComm HermesComm
		{
			get { return _hermesComm; }
		}

		public IOMComm OMComm
		{
			get { return _omComm; }
		}

		public void Dispose()
		{
			if (_omComm != null)
			{
				if (_omComm is IDisposable)
					((IDisposable)_omComm).Dispose();
				// Clearing the fields makes a second Dispose skip these objects.
				_omComm = null;
			}
			if (_hermesComm != null)
			{
				_hermesComm.Dispose();
				
				_hermesComm = null;
			}
			if (_inputContext != null)
			{
				_inputContext.Dispose();
			}
		}


		public string LogDirectory
		{
			get	{ return _logDirectory; }
			set { _logDirectory = value; }
		}

		public void Log(string message)
		{
			_ocxLogger.Info(message);
		}

		#endregion
	}
}

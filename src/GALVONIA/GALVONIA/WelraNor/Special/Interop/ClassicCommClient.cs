/*
 * ClassicCommClient fronts a ClassicRemotingClient for an in-process caller and forwards all
 * traffic through it. The constructor creates the remoting client and installs an NLog
 * configuration. That configuration sends three logger-name patterns to InteropLogTarget instances
 * built on the remoting client. The constructor then subscribes to the client's events and
 * connects. Callers must call Init once and then one of the Open overloads. Every Open overload
 * ends in the remoting client's Open or OpenNet175. Remote events are raised again with this
 * object as sender. A LoggingChanged notification switches Trace to Warn on all three rules at
 * once.
 */
using System;
using GALVONIA.WelraNor.Special.Interop.Remoting;
using GALVONIA.WelraNor.Special.Interop.CommonObject;
using NLog;
using NLog.Config;

namespace GALVONIA.WelraNor.Special.Interop
{
    internal class ClassicCommClient : MarshalByRefObject, IDisposable
    {
        /// <summary>
        /// The three rules are kept as fields so the LoggingChanged handler can switch their levels
        /// on and off after the configuration is live.
        /// </summary>
        private NLog.Config.LoggingRule _interopLoggingRule;
        private NLog.Config.LoggingRule _ccwLoggingRule;
        private NLog.Config.LoggingRule _ocxLoggingRule;

        /// <summary>
        /// This logger's name matches the "GALVONIA.WelraNor.Special.Interop.*" rule below, so its
        /// own messages reach the CCW interop target once the configuration is applied.
        /// </summary>
        private static NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.WelraNor.Special.Interop.ClassicCommClient");
        private bool _isDisposed;
        private bool _isInitialized;

        private ClassicRemotingClient _classicCommClient;

        public event EventHandler NetworkConnected;
        public event EventHandler NetworkConnectionLost;
        public event EventHandler<LoggingChangedEventArgs> LoggingChanged;

        public event EventHandler<ClassicDataReceivedEventArgs> ReceivedTelegram;

        public ClassicCommClient()
        {
            // Created first because both log targets below are built on this client.
            _classicCommClient = new ClassicRemotingClient();

            // A clone keeps the rules and targets that already exist, and the new ones are added
            // on top before the whole set is applied.
            var config = LogUtils.CloneLoggingConfig();
            // With Error as the minimum level, each rule starts with only Error and Fatal enabled
            // until a LoggingChanged notification turns on the lower levels.
            NLog.LogLevel LogLevel = NLog.LogLevel.Error;

            //CCW logging
            InteropLogTarget interopLogtarget = new InteropLogTarget(_classicCommClient, LogTarget.CCW);
            interopLogtarget.Name = "ccw";
            interopLogtarget.Layout = @"${longdate}|${message}";
            config.AddTarget(interopLogtarget.Name, interopLogtarget);
            _ccwLoggingRule = new LoggingRule("ZenraTor.*", LogLevel, interopLogtarget);
            config.LoggingRules.Add(_ccwLoggingRule);

            //InteropLib logging
            _interopLoggingRule = new LoggingRule("GALVONIA.WelraNor.Special.Interop.*", LogLevel, interopLogtarget);
            config.LoggingRules.Add(_interopLoggingRule);

            //OCX logging
            InteropLogTarget ocxInteropLogTarget = new InteropLogTarget(_classicCommClient, LogTarget.OCX);
            ocxInteropLogTarget.Name = "ocx";
            config.AddTarget(ocxInteropLogTarget.Name, ocxInteropLogTarget);
            _ocxLoggingRule = new LoggingRule("ActiveX", LogLevel, ocxInteropLogTarget);
            config.LoggingRules.Add(_ocxLoggingRule);

            // Assigning Configuration applies all targets and rules together.
            LogManager.Configuration = config;

            // Handlers are attached before Connect so that events raised while connecting already
            // reach this object's subscribers.
            _classicCommClient.NetworkConnected += new EventHandler(_remotingClient_NetworkConnected);
            _classicCommClient.NetworkConnectionLost += new EventHandler(_remotingClient_NetworkConnectionLost);
            _classicCommClient.ReceivedTelegram += new EventHandler<ClassicDataReceivedEventArgs>(_classicCommClient_ReceivedTelegram);
            _classicCommClient.LoggingChanged += new EventHandler<LoggingChangedEventArgs>(_classicCommClient_LoggingChanged);

            _classicCommClient.Connect();
        }

        public void Init()
        {
            // The log call comes before the state checks, so a rejected call still leaves a trace.
            _logger.Info("ClassicCommClient.Init() " + Utils.BuildSystemInformation());
            if (_isDisposed)
                throw new ObjectDisposedException("ClassicCommClient");
            // Init may succeed only once per instance, and a second call throws.
            if (_isInitialized)
                throw new Exception("System already initialized.");
            _isInitialized = true;
        }

        /// <summary>
        /// Passes a Hermes port of 0, which goes through the three-argument overload into the main
        /// overload with enableNet175 false.
        /// </summary>
        public Exception Open(string comPort, int baudRate)
        {
            return Open(comPort, baudRate, 0);
        }

        public Exception Open(string comPort, int baudRate, int hermesPort, bool enableNet175)
        {
            // The Hermes port appears in the message only when positive. For example, COM3, 9600
            // and 5000 give "baudRate=9600; hermesPort=5000", while port 0 adds nothing.
            _logger.Debug("ClassicCommClient.Open(comPort={0}; baudRate={1}{2}; enableNet175={3}", comPort, baudRate, hermesPort > 0 ? string.Format("; hermesPort={0}", hermesPort) : "", enableNet175);
            if (_isDisposed)
                throw new ObjectDisposedException("ClassicCommClient");
            if (!_isInitialized)
                throw new Exception("ClassicCommClient.Init must be called first");

            // When enableNet175 is true, comPort, baudRate and hermesPort are all ignored.
            if (enableNet175)
            {
                _classicCommClient.OpenNet175();
            }
            else
            {
                _classicCommClient.Open(comPort, baudRate, hermesPort);
            }

            return null;
        }

        /// <summary>
        /// This overload skips the debug log and hands the parameter object to the remoting client
        /// unchanged.
        /// </summary>
        public Exception Open(ClassicConnectParams connectParams)
        {
            if (_isDisposed)
                throw new ObjectDisposedException("ClassicCommClient");
            if (!_isInitialized)
                throw new Exception("ClassicCommClient.Init must be called first");

            _classicCommClient.Open(connectParams);
            return null;
        }

        public Exception Open(string comPort, int baudRate, int hermesPort)
        {
            return Open(comPort, baudRate, hermesPort, false);
        }

        /// <summary>
        /// Only the CCW bit of the flag set is tested, so any value without it disables the lower
        /// levels on all three rules.
        /// </summary>
        private void _classicCommClient_LoggingChanged(object sender, LoggingChangedEventArgs e)
        {
            if ((e.LogType & LogType.CCW) == LogType.CCW)
            {
                EnableLogging(_interopLoggingRule);
                EnableLogging(_ccwLoggingRule);
                EnableLogging(_ocxLoggingRule);
            }
            else
            {
                DisableLogging(_interopLoggingRule);
                DisableLogging(_ccwLoggingRule);
                DisableLogging(_ocxLoggingRule);
            }

            // Loggers already created cache their rules, so without this call a level change would
            // only affect loggers created later.
            LogManager.ReconfigExistingLoggers();

            if (LoggingChanged != null)
            {
                LoggingChanged(this, e);
            }
        }

        /// <summary>
        /// Error and Fatal are never touched here, so they stay enabled whatever the remote
        /// setting.
        /// </summary>
        private void DisableLogging(LoggingRule rule)
        {
            rule.DisableLoggingForLevel(LogLevel.Trace);
            rule.DisableLoggingForLevel(LogLevel.Debug);
            rule.DisableLoggingForLevel(LogLevel.Info);
            rule.DisableLoggingForLevel(LogLevel.Warn);
        }

        private void EnableLogging(LoggingRule rule)
        {
            rule.EnableLoggingForLevel(LogLevel.Trace);
            rule.EnableLoggingForLevel(LogLevel.Debug);
            rule.EnableLoggingForLevel(LogLevel.Info);
            rule.EnableLoggingForLevel(LogLevel.Warn);
        }

        private void _classicCommClient_ReceivedTelegram(object sender, ClassicDataReceivedEventArgs e)
        {
            // Reads SerialNo and Instruction of e.Tele before forwarding, so a telegram must be
            // present in the event arguments.
            _logger.Debug("ClassicCommClient._classicCommClient_ReceivedTelegram snr=" + e.Tele.SerialNo.ToString() + "; instr=" + e.Tele.Instruction.ToString());

            if (ReceivedTelegram != null)
            {
                ReceivedTelegram(this, e);
            }
        }

        public void Send(ClassicTelegram tele)
        {
            // The telegram is read for the log message before the disposed check, so it must not
            // be null.
            _logger.Debug("ClassicCommClient.Send snr=" + tele.SerialNo.ToString() + "; instr=" + tele.Instruction.ToString());
            if (_isDisposed)
                throw new ObjectDisposedException("ClassicCommClient");

            _classicCommClient.Send(tele);
        }

        private void _remotingClient_NetworkConnectionLost(object sender, EventArgs e)
        {
            _logger.Debug("ClassicCommClient._remotingClient_NetworkConnectionLost");
            if (NetworkConnectionLost != null)
            {
                NetworkConnectionLost(this, EventArgs.Empty);
            }
        }

        private void _remotingClient_NetworkConnected(object sender, EventArgs e)
        {
            _logger.Debug("ClassicCommClient._remotingClient_NetworkConnected");
            if (NetworkConnected != null)
            {
                NetworkConnected(this, EventArgs.Empty);
            }
        }

        /// <summary>
        /// Only forwards the request. The local rules change only when the LoggingChanged handler
        /// runs.
        /// </summary>
        public void SetLogging(LogType logType)
        {
            _classicCommClient.SetLogging(logType);
        }

        public string LogPath
        {
            get { return _classicCommClient.LogPath; }
        }

        /// <summary>
        /// A repeated call skips the remoting client, which is already null, and only sets the flag
        /// again.
        /// </summary>
        public void Dispose()
        {
            _logger.Debug("ClassicCommClient.Dispose");
            if (_classicCommClient != null)
            {
                _classicCommClient.Dispose();
                _classicCommClient = null;
            }
            _isDisposed = true;
            GC.SuppressFinalize(this);
        }

        public override object InitializeLifetimeService()
        {
            // Null means infinite time-out period
            return null;
        }
    }
}

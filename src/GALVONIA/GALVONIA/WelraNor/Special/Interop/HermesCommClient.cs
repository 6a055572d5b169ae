/*
 * HermesCommClient fronts a HermesRemotingClient and exposes a HermesManager built on it. The
 * constructor applies an NLog rule that routes "GALVONIA.WelraNor.*" to an InteropLogTarget over
 * the remoting client, subscribes to its events and connects. Callers must call Init and then
 * Open. Open builds a DeviceRepository on the remoting client and a HermesManager on top of it. If
 * that fails, Open returns the exception instead of throwing it. Manager errors and network
 * changes are raised again with this object as sender. Remote logging changes switch the rule's
 * Trace to Warn levels.
 */
using System;
using System.Runtime.Serialization.Formatters;
using System.Windows.Forms;
using GALVONIA.WelraNor.Devices;
using GALVONIA.WelraNor.Special.Interop.Remoting;
using NLog.Config;
using GALVONIA.WelraNor.Special.Interop.CommonObject;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.Special.Interop
{
    internal class HermesCommClient : MarshalByRefObject, IDisposable
    {
        private static NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.WelraNor.Special.Interop.HermesCommClient");
        private bool _isDisposed;
        private bool _isInitialized;

        /// <summary>
        /// Both the repository and the manager stay null until Open succeeds.
        /// </summary>
        private IDeviceRepository _devices;
        private HermesManager _hermesManager;
        private NLog.Config.LoggingRule _rule;

        private HermesRemotingClient _remotingClient;

        public HermesCommClient()
        {
            // NLog is prepared before the configuration is cloned, so the clone includes whatever
            // that setup adds.
            NLogUtils.Init();
            _remotingClient = new HermesRemotingClient();

            var config = LogUtils.CloneLoggingConfig();

            InteropLogTarget welraNorMethodTarget = new InteropLogTarget(_remotingClient, LogTarget.OMDRV);
            welraNorMethodTarget.Name = "welraNorMethodTarget";
            welraNorMethodTarget.Layout = @"${longdate}|${message}";
            config.AddTarget(welraNorMethodTarget.Name, welraNorMethodTarget);

            // Starts with only Error and Fatal enabled. The LoggingChanged handler opens or closes
            // the lower levels.
            _rule = new LoggingRule("GALVONIA.WelraNor.*", NLog.LogLevel.Error, welraNorMethodTarget);
            config.LoggingRules.Add(_rule);

            NLog.LogManager.Configuration = config;

            _remotingClient.NetworkConnected += new EventHandler(_remotingClient_NetworkConnected);
            _remotingClient.NetworkConnectionLost += new EventHandler(_remotingClient_NetworkConnectionLost);
            _remotingClient.LoggingChanged += new EventHandler<LoggingChangedEventArgs>(_remotingClient_LoggingChanged);

            _remotingClient.Connect();
        }

        public event EventHandler<ErrorProviderEventArgs> ErrorProvider;
        public event EventHandler NetworkConnected;
        public event EventHandler NetworkConnectionLost;

        public void Init()
        {
            // Registering the target type lets NLog configuration refer to it as
            // "InteropLogTarget". This runs before the state checks, so it happens on every call.
            NLog.Config.ConfigurationItemFactory.Default.Targets.RegisterDefinition("InteropLogTarget", typeof(InteropLogTarget));
            _logger.Info("HermesCommClient.Init() " + Utils.BuildSystemInformation());
            if (_isDisposed)
                throw new ObjectDisposedException("ClassicCommClient");
            if (_isInitialized)
                throw new Exception("System already initialized.");
            _isInitialized = true;
        }

        public Exception Open()
        {
            _logger.Debug("HermesCommClient.Open");
            if (_isDisposed)
                throw new ObjectDisposedException("ClassicCommClient");
            if (!_isInitialized)
                throw new Exception("HermesCommClient.Init must be called first");

            try
            {
                // The remoting client is handed to the repository, so devices talk through the
                // same connection that carries the log output.
                this._devices = new DeviceRepository(new DeviceFactory(), null, _remotingClient, false);
                this._hermesManager = new HermesManager(_devices);

                // Manager errors are relayed through OnInternalErrorProvider to this class's
                // ErrorProvider event.
                _hermesManager.ErrorProvider += new EventHandler<ErrorProviderEventArgs>(OnInternalErrorProvider);
                return null;
            }
            catch (Exception ex)
            {
                _logger.Error("ERROR - HermesCommClient.Open() ex=" + ex.ToString());
                // Failures are logged and returned to the caller instead of thrown. Any field
                // assigned before the failure keeps its value.
                return ex;
            }
        }


        private void _remotingClient_LoggingChanged(object sender, LoggingChangedEventArgs e)
        {
            // Only the CCW bit is checked. Unlike ClassicCommClient, the change is not raised
            // again to subscribers of this class.
            if ((e.LogType & LogType.CCW) == LogType.CCW)
            {
                _rule.EnableLoggingForLevel(NLog.LogLevel.Trace);
                _rule.EnableLoggingForLevel(NLog.LogLevel.Debug);
                _rule.EnableLoggingForLevel(NLog.LogLevel.Info);
                _rule.EnableLoggingForLevel(NLog.LogLevel.Warn);
            }
            else
            {
                _rule.DisableLoggingForLevel(NLog.LogLevel.Trace);
                _rule.DisableLoggingForLevel(NLog.LogLevel.Debug);
                _rule.DisableLoggingForLevel(NLog.LogLevel.Info);
                _rule.DisableLoggingForLevel(NLog.LogLevel.Warn);
            }

            // Needed so loggers that already exist pick up the changed levels of the rule.
            NLog.LogManager.ReconfigExistingLoggers();
        }

        private void _remotingClient_NetworkConnectionLost(object sender, EventArgs e)
        {
            _logger.Debug("HermesCommClient._remotingClient_NetworkConnectionLost");
            if (NetworkConnectionLost != null)
            {
                NetworkConnectionLost(this, EventArgs.Empty);
            }
        }

        private void _remotingClient_NetworkConnected(object sender, EventArgs e)
        {
            _logger.Debug("HermesCommClient._remotingClient_NetworkConnected");
            if (NetworkConnected != null)
            {
                NetworkConnected(this, EventArgs.Empty);
            }
        }

        private void OnInternalErrorProvider(object sender, ErrorProviderEventArgs e)
        {
            _logger.Debug("HermesCommClient.OnInternalErrorProvider e=" + e.ToString());
            // Each error is logged twice, at Debug and, when enabled, at Fatal.
            if (_logger.IsFatalEnabled)
            {
                _logger.Fatal("MineTec.OnInternalErrorProvider error=" + e.ToString());
            }

            if (ErrorProvider != null)
            {
                ErrorProvider(this, e);
            }
        }

        /// <summary>
        /// Returns null until Open has succeeded.
        /// </summary>
        public HermesManager Hermes
        {
            get
            {
                if (_isDisposed)
                    throw new ObjectDisposedException("ClassicCommClient");
                return _hermesManager;
            }
        }

        /// <summary>
        /// The remoting client is released before the device repository, and a repeated call only
        /// sets the flag again.
        /// </summary>
        public void Dispose()
        {
            _logger.Debug("HermesCommClient.Dispose");
            if (_remotingClient != null)
            {
                _remotingClient.Dispose();
                _remotingClient = null;
            }
            if (_devices != null)
            {
                _devices.Dispose();
                _devices = null;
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

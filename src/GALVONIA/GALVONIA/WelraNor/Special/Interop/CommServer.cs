/*
 * CommServer is a single process-wide object that hosts the .NET Remoting IPC endpoints and builds
 * the communication stack behind them. GetInstance creates it on first use and writes system and
 * assembly information to its own log file. Init runs once. It shortens lease polling, creates the
 * IPC channel and registers three singleton remoting services. Open turns connection parameters
 * into an OMConfig and has Builder create the classic and Hermes components. It then connects them
 * to the shared CommInfoSubject and starts them. Close undoes this, and Dispose only calls Close.
 */
using System;
using System.Runtime.Remoting;
using System.Runtime.Remoting.Channels;
using System.Runtime.Remoting.Channels.Ipc;
using System.Runtime.Remoting.Lifetime;
using System.Runtime.Serialization.Formatters;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Special.Interop.Remoting;
using GALVONIA.WelraNor.Special.Interop.Observer;
using GALVONIA.WelraNor.Special.Interop.CommonObject;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Hermes;
using NLog.Config;

namespace GALVONIA.WelraNor.Special.Interop
{
    internal class CommServer : IDisposable
    {
        private static NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.WelraNor.Special.Interop.CommServer");
        private IpcChannel _ipcServer;
        private bool _isInitialized;
        private IOMComm _classicComm;
        private IHermesComm _hermesComm;
        private IInputDataSynchronizationContext _inputContext;

        /// <summary>
        /// Holds the single instance returned by GetInstance, which is created on the first call.
        /// </summary>
        private static CommServer _instance;
        public event EventHandler<ErrorProviderEventArgs> ErrorProvider;
        /// <summary>
        /// Created along with the server and never replaced, so the same subject is reused across
        /// every Open and Close cycle.
        /// </summary>
        private CommInfoSubject _infoObserver = new CommInfoSubject();

        private CommServer()
        {
            LogSysInfoAndDependencies();
        }

        /// <summary>
        /// Swaps the global NLog configuration for a short time. One clone is kept to restore
        /// afterwards, and the other gets an extra file target for the startup banner.
        /// </summary>
        private void LogSysInfoAndDependencies()
        {
            var currentLogCfg = LogUtils.CloneLoggingConfig();
            var depCfg = LogUtils.CloneLoggingConfig();

            var depFile = LogUtils.CreateFileTarget("oman_comm_server.log", "interopDepTarget");
            depCfg.AddTarget(depFile.Name, depFile);
            var rule = new LoggingRule("GALVONIA.WelraNor.*", NLog.LogLevel.Debug, depFile);
            rule.EnableLoggingForLevel(NLog.LogLevel.Debug);
            depCfg.LoggingRules.Add(rule);

            // While this configuration is active, any logger in the process whose name matches
            // "GALVONIA.WelraNor.*" also writes at Debug and above to the dependency file.
            NLog.LogManager.Configuration = depCfg;

            _logger.Info("*********************************************************************************");
            _logger.Info("CommServer() " + Utils.BuildSystemInformation());
            _logger.Info("CommServer() - Galvonia Assemblies in the AppDomain:" + Utils.DependencyInformation());

            // Restores the configuration that was in effect before, so the extra file target only
            // receives the lines written above.
            NLog.LogManager.Configuration = currentLogCfg;
        }

        public static CommServer GetInstance()
        {
            _logger.Debug("CommServer.GetInstance()");
            if (_instance == null)
            {
                _instance = new CommServer();
            }
            return _instance;
        }

        /// <summary>
        /// Init may run only once, and a second call throws.
        /// </summary>
        public void Init()
        {
            _logger.Debug("CommServer.Init()");
            if (_isInitialized)
                throw new Exception("System already initialized.");

            // The flag is set before the try block, so a failed Init still counts as done and a
            // retry throws "already initialized".
            _isInitialized = true;
            try
            {
                //Sets the interval the lease manager should poll its lease monitors. Default is 10 seconds. 
                LifetimeServices.LeaseManagerPollTime = TimeSpan.FromMilliseconds(200);

                // Create the server channel.
                BinaryServerFormatterSinkProvider provider = new BinaryServerFormatterSinkProvider();
                // Full filtering lets the binary formatter deserialize object references and
                // delegates passed in remote calls, which the default Low level rejects.
                provider.TypeFilterLevel = TypeFilterLevel.Full;
                BinaryClientFormatterSinkProvider clientProvider = new BinaryClientFormatterSinkProvider();
                System.Collections.IDictionary props = new System.Collections.Hashtable();
                // The IPC port name is the name clients must use to reach the registered services.
                props["portName"] = "340BC529055D4725BE4C91A1879A1B32";
                // Only members of the account resolved from SID_EVERYONE by Utils.GetAccountName
                // may connect to the channel.
                props["authorizedGroup"] = Utils.GetAccountName(Utils.SID_EVERYONE);

                _ipcServer = new IpcChannel(props, clientProvider, provider);

                //Registering RPC services for OCX
                _logger.Debug("registering well known service");
                // Singleton mode means one server object per type handles the calls of all
                // connected clients.
                RemotingConfiguration.RegisterWellKnownServiceType(typeof(HermesRemotingServer), "GALVONIA_Hermes_Server.rem", WellKnownObjectMode.Singleton);
                RemotingConfiguration.RegisterWellKnownServiceType(typeof(ClassicRemotingServer), "GALVONIA_Classic_Server.rem", WellKnownObjectMode.Singleton);

                //Registering RPC services for CCW-x64
                RemotingConfiguration.RegisterWellKnownServiceType(typeof(Server), "GALVONIA_Server.rem", WellKnownObjectMode.Singleton);
            }
            catch (Exception ex)
            {
                _logger.Fatal("ERROR CommServer.Init() - ex=" + ex.ToString());
                throw;
            }
        }

        /// <summary>
        /// A Hermes port of 0 leaves the Hermes server port at the OMConfig default, because Open
        /// only copies values above zero.
        /// </summary>
        public void Open(string comPort, GALVONIA_BaudRate baudRate)
        {
            Open(comPort, baudRate, 0);
        }

        public void Open(string comPort, GALVONIA_BaudRate baudRate, int hermesPort)
        {
            Open(comPort, baudRate, hermesPort, false);
        }

        /// <summary>
        /// An empty COM port and baud rate 0 turn off the serial radio path in Open, so only
        /// Ethernet and the NET175 path are configured.
        /// </summary>
        public void OpenNet175()
        {
            Open("", 0, 0, true);
        }

        private void Open(string comPort, GALVONIA_BaudRate baudRate, int hermesPort, bool enableNet175)
        {
            ClassicConnectParams cp = new ClassicConnectParams();
            cp.comPort = comPort;
            cp.baudRate = (int)baudRate;
            cp.hermesPort = hermesPort;
            // The NET175 flag travels as useOmb4 and becomes OMConfig.EnableOmb4.
            cp.useOmb4 = enableNet175;
            Open(cp);
        }

        /// <summary>
        /// Only this overload can set omb4Port, because the other overloads leave it at its default
        /// and skip the RadioPort assignment.
        /// </summary>
        public void Open(ClassicConnectParams connectParams)
        {
            _logger.Info("CommServer.Open(...)");
            if (!_isInitialized)
                throw new Exception("MineTec.Init must be called first");

            try
            {
                OMConfig config = new OMConfig();
                config.MachineName = System.Environment.MachineName;

                //HermesSettings
                config.EnableEthernet = true;
                // For example, hermesPort 5000 sets ServerPort to 5000, while 0 or a negative
                // value keeps the OMConfig default.
                if (connectParams.hermesPort > 0)
                {
                    config.ServerPort = connectParams.hermesPort;
                }

                //NET175
                config.EnableOmb4 = connectParams.useOmb4;
                if (connectParams.omb4Port > 0)
                {
                    config.RadioPort = connectParams.omb4Port;
                }

                //ClassicSettings
                if ((connectParams.comPort != "") && (connectParams.comPort != null))
                {
                    config.EnableRadio = true;
                    config.ComPort = connectParams.comPort;
                    config.BaudRate = (GALVONIA_BaudRate)connectParams.baudRate;
                }
                else
                {
                    config.EnableRadio = false;
                    config.ComPort = "";
                }

                // The same error handler is attached to the input context and to the classic
                // component, so errors from both reach this class's ErrorProvider event.
                _inputContext = new InputDataSynchronizationContext();
                _inputContext.ErrorProvider += new EventHandler<ErrorProviderEventArgs>(_classicComm_ErrorProvider);

                // Either component can come back null from Builder, which is why each one is
                // checked before it is wired up or started.
                Builder.BuildComm(config, out _classicComm, out _hermesComm, _inputContext);

                // CommInfo is given both components before the classic events are wired, so
                // connection notifications find it already set up.
                CommInfo.SetUp(_hermesComm, _classicComm);

                if (_classicComm != null)
                {
                    _classicComm.ErrorProvider += new EventHandler<ErrorProviderEventArgs>(_classicComm_ErrorProvider);
                    _classicComm.Connected += new EventHandler(_classicComm_Connected);
                    _classicComm.ConnectionLost += new EventHandler(_classicComm_ConnectionLost);
                    // Only components that implement IStartable are started. Others are expected
                    // to run as soon as they are built.
                    if (_classicComm is IStartable)
                    {
                        ((IStartable)_classicComm).Start();
                    }
                }

                if ((_hermesComm != null) && (_hermesComm is IStartable))
                {
                    ((IStartable)_hermesComm).Start();
                }
            }
            catch (Exception ex)
            {
                _logger.Error("ERROR CommServer.Open - ex=" + ex.ToString());
                throw ex;
            }
        }

        private void _classicComm_ErrorProvider(object sender, ErrorProviderEventArgs e)
        {
            // The sender is passed on unchanged, so subscribers see the component that reported
            // the error and not this server.
            _logger.Error("CommServer._classicComm_ErrorProvider - e=" + e.ToString());

            if (ErrorProvider != null)
            {
                ErrorProvider(sender, e);
            }
        }

        public void Close()
        {
            _logger.Debug("CommServer.Close()");

            if (_classicComm != null)
            {
                // Unsubscribing with a newly created delegate works because delegates compare
                // equal when their target and method match.
                _classicComm.ErrorProvider -= new EventHandler<ErrorProviderEventArgs>(_classicComm_ErrorProvider);
                _classicComm.Connected -= new EventHandler(_classicComm_Connected);
                _classicComm.ConnectionLost -= new EventHandler(_classicComm_ConnectionLost);
                if (_classicComm is IDisposable)
                {
                    ((IDisposable)_classicComm).Dispose();
                }
                _classicComm = null;
            }

            if (_hermesComm != null)
            {
                if (_hermesComm != null)
                    _hermesComm.Dispose();
                _hermesComm = null;
            }

            if (_inputContext != null)
            {
                _inputContext.Dispose();
            }
            // Tear-down runs after the components are released, so the subject stops tracking them
            // only after they are gone.
            CommInfo.TearDown();
            _logger.Debug("CommServer.Close() END");
        }

        private void _classicComm_ConnectionLost(object sender, EventArgs e)
        {
            _logger.Info("CommServer._classicComm_ConnectionLost()");
            // Connection state is reported to CommInfo instead of being raised as an event on this
            // class.
            CommInfo.OMNetworkConnectionLost();
        }

        private void _classicComm_Connected(object sender, EventArgs e)
        {
            _logger.Info("CommServer._classicComm_Connected()");
            CommInfo.OMNetworkConnected();
        }

        internal CommInfoSubject CommInfo
        {
            get { return _infoObserver; }
        }

        public void Dispose()
        {
            _logger.Debug("CommServer.Dispose()");
            Close();
        }
    }
}

/*
 * Ties the driver together behind one object. Open validates the configuration and builds the
 * channels through Builder. It then creates or reuses the device repository, creates the state
 * machine, ClassicManager and HermesManager, and starts the channels. Internal errors are logged
 * and republished through ErrorProvider, and connection events are republished with the facade as
 * sender. Close detaches and disposes the channels, removes devices and disposes the input
 * context. The repository and network survive Close, so a later Open reuses them, and only Dispose
 * disposes the network.
 */
using System;
using System.Collections.Generic;
using NLog;
using GALVONIA.WelraNor.Devices;
using GALVONIA.WelraNor.Devices.Network;
using GALVONIA.WelraNor.FunctionLayer.OMStateMachine;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Hermes;
using GALVONIA.WelraNor.Classic;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Hermes;

namespace GALVONIA.WelraNor
{
    class WelraNorFacade : IDisposable
    {
        private static Logger _logger = null;
        /// <summary>
        /// Holds the most recently constructed facade, which NewRs232Device uses; it is set in the
        /// constructor, and nothing in this class resets it.
        /// </summary>
        internal static WelraNorFacade Instance = null;

        IHermesComm _hermesComm = null;

        IOMComm _omComm = null;
        IInputDataSynchronizationContext _inputContext = null;
        IGalvoniaNetwork _network = null;
        IDeviceRepository _devices = null;
        StateMachine _stateMachine = null;
        ClassicManager _classicManager = null;
        HermesManager _hermesManager = null;

        internal event EventHandler Rs232DeviceChanged;
        internal static void NewRs232Device()
        {
            // Nothing happens when no facade exists yet or no one has subscribed to
            // Rs232DeviceChanged.
            if(Instance!=null && Instance.Rs232DeviceChanged!=null)
            {
                Instance.Rs232DeviceChanged(Instance, new EventArgs());
            }
        }

        public WelraNorFacade()
        {
            Instance = this;
        }

        static WelraNorFacade()
        {
            // NLog is configured before the logger is fetched, so the logger and the version
            // message follow the loaded configuration.
            NLogUtils.Init();
            _logger = LogManager.GetLogger(typeof(WelraNorFacade).ToString());
            LogVersion();
        }

        /// <summary>
        /// Logs the Version of the .Net driver into the log
        /// to make it easier for support to determine the version
        /// </summary>
        static void LogVersion()
        {
            // The levels are tried from most to least severe, and the version is logged once at
            // the first enabled one. For example, with only Warn and above enabled it appears as a
            // Warn entry; with none enabled nothing is logged.
            LogLevel[] levels = new LogLevel[]{ LogLevel.Fatal, LogLevel.Error, LogLevel.Warn, LogLevel.Info, LogLevel.Debug, LogLevel.Trace};
            foreach(LogLevel level in levels)
            {
                if (_logger.IsEnabled(level))
                {
                    _logger.Log(level, ".Net driver loaded. Version: " + Versions.DriverVersion);
                    break;
                }
            }
        }

        /// <summary>
        /// event is fired if an error occurs
        /// </summary>
        public event System.EventHandler<ErrorProviderEventArgs> ErrorProvider;

        /// <summary>
        /// event is fired if connection is established
        /// </summary>
        public event EventHandler Connected;
        
        /// <summary>
        /// event is fired if the connecting state of an device is changed
        /// </summary>
        public event ConnectingEventHandler ConnectingStateChanged;

        /// <summary>
        /// Destructor
        /// </summary>
        ~WelraNorFacade()
        {
            // If the object was not disposed explicitly, the finalizer runs the full Dispose,
            // including Close; an explicit Dispose suppresses this call.
            Dispose();
        }

        /// <summary>
        /// Connects the COM Server to the Oman device
        /// </summary>
        /// <param name="rs232Port">Name of the COM Port to use</param>
        public void Open(string rs232Port)
        {
            // All other settings keep the OMConfig defaults, which still have to pass
            // InitConfiguration's validation.
            OMConfig config = new OMConfig();
            config.ComPort = rs232Port;
            Open(config);
        }

        /// <summary>
        /// Connects the COM Server to the Oman device
        /// </summary>
        /// <param name="configuration">configuration object</param>
        public void Open(OMConfig configuration)
        {
            // Either channel still being set means an earlier Open has not been closed; Close
            // resets both to null.
            if (_hermesComm != null || _omComm != null)
            {
                throw new Exception("The WelraNorFacade is already initialized and opened. Call close before opening again.");
            }
            // A new input context is created for each Open because Close disposes the previous
            // one.
            _inputContext = new InputDataSynchronizationContext();
            _inputContext.ErrorProvider += new EventHandler<ErrorProviderEventArgs>(OnInternalErrorProvider);
            // Validation happens before any channel is built. It also sets the global event
            // timeout and factory configuration used by everything created afterwards.
            InitConfiguration(configuration);
            _logger.Debug("WelraNorFacade.Open - Creating a connection");
            try
            {
                // the builder creates the communication environment for the Hermes and OMT

                Builder.BuildComm(configuration, out _omComm, out _hermesComm, _inputContext);
                // The handlers are attached before Start is called below, so the first Connected
                // or state change reaches the facade.
                if (_omComm != null)
                {
                    _omComm.Connected += new EventHandler(_omanFunc_Connected);
                    _omComm.ConnectingStateChanged += new ConnectingEventHandler(_omanFunc_ConnectingStateChanged);
                    _omComm.ErrorProvider += new EventHandler<ErrorProviderEventArgs>(OnInternalErrorProvider);
                }

                // When the device is closed the device registration still exists, so we only set the new device
                if (_devices == null)
                {
                    _devices = new DeviceRepository(new DeviceFactory(), _omComm, _hermesComm, _inputContext,
                        configuration.EnableOm7SecureMSR);
                    _devices.ErrorProvider += new System.EventHandler<ErrorProviderEventArgs>(OnInternalErrorProvider);

                    _network = new GalvoniaNetwork(_devices);
                }
                else if (_devices is DeviceRepository)
                {
                    // The existing repository is pointed at the freshly built channels, which
                    // Close had set to null.
                    DeviceRepository dr = (DeviceRepository)_devices;
                    dr.Comm = _omComm;
                    dr.HermesComm = _hermesComm;
                }

                // The state machine and both managers are rebuilt on every Open over the same
                // repository.
                _stateMachine = new StateMachine(_devices);

                
                ClassicManager.DefaultEncodingProvider defaultEncodingProvider = new ClassicManager.DefaultEncodingProvider();
                _classicManager = new ClassicManager(defaultEncodingProvider, _devices, new ClassicManager.DefaultDeviceFactory(defaultEncodingProvider));
                _classicManager.ErrorProvider += new EventHandler<ErrorProviderEventArgs>(OnInternalErrorProvider);

                _hermesManager = new HermesManager(_devices);
                _hermesManager.ErrorProvider += new EventHandler<ErrorProviderEventArgs>(OnInternalErrorProvider);


                // The channels are started only after every listener is attached; objects that do
                // not implement IStartable are left as they are.
                if (_omComm != null && _omComm is IStartable)
                {
                    ((IStartable)_omComm).Start();
                }

                if (_hermesComm != null && _hermesComm is IStartable)
                {
                    ((IStartable)_hermesComm).Start();
                }

            }
            catch (Exception e)
            {
                // With no ErrorProvider subscriber, the facade closes itself and rethrows. With a
                // subscriber, the error is only reported and Open returns normally. The channel
                // fields set so far may then stay set, and if they do, the next Open throws until
                // Close is called.
                if (ErrorProvider == null)
                {
                    Close();
                    throw;
                }
                OnErrorProvider(new ErrorProviderEventArgs(e));
            }
        }

        void OnErrorProvider(ErrorProviderEventArgs eventArgs)
        {
            if (ErrorProvider != null)
            {
                using (EventLogger.EventScope("WelraNorFacade", "ErrorProvider event"))
                {
                    // The sender is the source recorded in the event args if there is one,
                    // otherwise the facade.
                    ErrorProvider(eventArgs.Source != null ? eventArgs.Source : this, eventArgs);
                }
            }
        }

        /// <summary>
        /// initializes the configuration environment
        /// </summary>
        /// <param name="configuration">OMConfig object with all relevant properties</param>
        internal static void InitConfiguration(OMConfig configuration)
        {
            string reason = "";
            // IsValid reports the failure text through reason, which becomes part of the exception
            // message.
            if (!configuration.IsValid(out reason))
            {
                throw new Exception("Invalid configuration. Cause: " + reason);
            }
            // EventTimeout goes into the static EventLogger interval, so it applies to every scope
            // created afterwards in the process, not only to this facade's scopes.
            EventLogger.TimeoutInterval = configuration.EventTimeout;
            // This is also a static setting, so opening another facade with a different
            // configuration replaces it for all users of ProtocolFactory.
            ProtocolFactory.Configuration = configuration;
        }

        void OnInternalErrorProvider(object sender, ErrorProviderEventArgs e)
        {
            // Every internal error is logged at Fatal level before being forwarded, whether or not
            // anyone subscribes.
            _logger.Fatal("WelraNorFacade.OnInternalErrorProvider: " + e.ErrorMessage);
            OnErrorProvider(e);
        }

        void _omanFunc_Connected(object sender, EventArgs e)
        {
            _logger.Info("WelraNorFacade._omanFunc_Connected: Connection established");
            if (Connected != null)
            {
                using (EventLogger.EventScope("WelraNorFacade", "Connected"))
                {
                    Connected(this, e);
                }
            }
        }

        void _omanFunc_ConnectingStateChanged(object sender, ConnectingEventArgs e)
        {
            if (ConnectingStateChanged != null)
            {
                using (EventLogger.EventScope("WelraNorFacade", "ConnectingStateChanged"))
                {
                    ConnectingStateChanged(this, e);
                }
            }
        }

        #region public attributes

        internal IDeviceRepository Devices
        {
            get { return _devices; }
        }

        public IGalvoniaNetwork Network
        {
            get { return _network; }
        }

        public ClassicManager Classic
        {
            get { return _classicManager; }
        }

        internal StateMachine ClassicStateMachine
        {
            get
            {
                return _stateMachine;
            }
        }

        public HermesManager Hermes
        {
            get
            {
                return _hermesManager;
            }
        }

        #endregion public attributes

        /// <summary>
        /// Disconnects the COM Server from the Oman device
        /// </summary>
        public void Close()
        {
            // Stops the tele processor thread
            // and closes the Port
            if (_omComm != null)
            {
                // The repository is detached from the channel before the channel is disposed, so
                // it holds no reference to a disposed object.
                if (_devices is DeviceRepository)
                {
                    ((DeviceRepository)_devices).Comm = null;
                }
                if (_omComm is IDisposable)
                {
                    ((IDisposable)_omComm).Dispose();
                }
                // The handlers are removed only after Dispose, so events raised during disposal
                // still reach the facade.
                _omComm.Connected -= _omanFunc_Connected;
                _omComm.ConnectingStateChanged -= _omanFunc_ConnectingStateChanged;
                _omComm.ErrorProvider -= OnInternalErrorProvider;
                _omComm = null;
            }

            if (_hermesComm != null)
            {
                if (_devices is DeviceRepository)
                {
                    ((DeviceRepository)_devices).HermesComm = null;
                }
                _hermesComm.Dispose();
                _hermesComm = null;
            }

            if (_classicManager != null)
            {
                _classicManager.Dispose();
            }

            // removes the devices from the device repository
            // and from the network object , if a device is still existing
            if (_devices != null)
            {
                // Devices are removed in three passes: first DON, HERMES, LEO, LEO_2, MAX and SOL;
                // then OMB and OMB_SLAVE; and last the OMT and router types. Types not listed stay
                // in the repository.
                RemoveDevices(new GALVONIADeviceType[] { 
                    GALVONIADeviceType.DON,  GALVONIADeviceType.HERMES, GALVONIADeviceType.LEO, 
                    GALVONIADeviceType.LEO_2, GALVONIADeviceType.MAX, GALVONIADeviceType.SOL });
                RemoveDevices(new GALVONIADeviceType[] { GALVONIADeviceType.OMB, GALVONIADeviceType.OMB_SLAVE});
                RemoveDevices(new GALVONIADeviceType[] { 
                    GALVONIADeviceType.OMT, GALVONIADeviceType.OMT_BASE, GALVONIADeviceType.ROUTER, 
                    GALVONIADeviceType.ROUTER_LIGHT, GALVONIADeviceType.ROUTER_OMT});
            }

            // Disposes the InputDataSynchronizationContext used to dispatch AddDeviceEvents and StateUpdates
            if (_inputContext != null)
            {
                // The input context is disposed after the devices are removed. The field is not
                // reset here, and the next Open replaces it.
                _inputContext.Dispose();
            }
        }

        /// <summary>
        /// removes device objects from DeviceRepository
        /// </summary>
        /// <param name="types"></param>
        private void RemoveDevices(GALVONIADeviceType[] types)
        {
            // Nothing happens for repositories that are not a DeviceRepository.
            DeviceRepository dr = _devices as DeviceRepository;
            if (dr != null)
            {
                List<IDevice> devices = dr.Devices;
                // The loop walks from the end so that removing an entry from this list leaves the
                // unvisited lower indices valid. For example, with [OMT, LEO, OMB] and types
                // {LEO}, index 2 is kept, index 1 is removed and index 0 is kept.
                for (int iDev = devices.Count - 1; iDev > -1; iDev--)
                {
                    foreach (GALVONIADeviceType devType in types)
                    {
                        if (devices[iDev].DeviceType == devType)
                        {
                            dr.RemoveDevice(devices[iDev].SerialNumber);
                            // One match is enough, since each device has a single type.
                            break;
                        }
                    }
                }
            }
        }

        /// <summary>
        /// closes the connection to the Oman device and
        /// cleans up the network server
        /// </summary>
        public void Dispose()
        {
            _logger.Debug("WelraNorFacade.Dispose()");
            if (_network != null)
            {
                // The network is disposed only here, not in Close, so it outlives Close and Open
                // cycles but not Dispose.
                _network.Dispose();
            }
            Close();
            // Dispose has already run, so the finalizer is not needed.
            GC.SuppressFinalize(this);
        }
    }
}

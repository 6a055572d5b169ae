/*
 * Base for remoting server objects that a client reaches across .NET Remoting: it forwards network
 * and logging notifications from the shared CommInfo to the client, lets the client switch log
 * categories on and off, and keeps itself alive only while the client answers. The first instance
 * builds a process-wide NLog configuration whose comm rules start at Error and whose function
 * rules start at Off, and keeps those rules in static lists. SetLogging later widens or narrows
 * those rules' levels in place and reconfigures existing loggers. Notifications arrive only after
 * Init attaches the instance to CommInfo, and lifetime runs through a lease whose sponsor calls
 * TestAlive on each renewal and disposes the server once the client stops answering.
 */
using System;
using System.IO;
using System.Collections.Generic;
using System.Runtime.Remoting;
using System.Runtime.Remoting.Channels;
using System.Runtime.Remoting.Channels.Http;
using System.Runtime.Remoting.Lifetime;

using NLog;
using NLog.Config;
using NLog.Targets;
using GALVONIA.WelraNor.Special.Interop.CommonObject;
using GALVONIA.WelraNor.Special.Interop.Observer;
using GALVONIA.WelraNor.Utils.Hermes;

namespace GALVONIA.WelraNor.Special.Interop.Remoting
{
    /// <summary>
    /// Deriving from MarshalByRefObject means remote callers hold a proxy and every call runs in
    /// this process.
    /// </summary>
    internal abstract class BaseRemotingServer : MarshalByRefObject, IConnectibleInterop, ICommInfoObserver, IDisposable
    {
        #region loggers
        private static Logger _logger = LogManager.GetLogger(typeof(BaseRemotingServer).FullName);
        /// <summary>
        /// These three loggers carry the same names as the function rules built in AddLogging, so
        /// their output reaches the function log files once those rules are enabled.
        /// </summary>
        private static Logger _ccwLogger = LogManager.GetLogger(LogTarget.CommClassicComWrapper.ToString());
        private static Logger _ocxlogger= LogManager.GetLogger(LogTarget.CommOcx.ToString());
        private static Logger _welraNorlogger = LogManager.GetLogger(LogTarget.CommWelraNor.ToString());
        #endregion loggers

        #region logging fields
        /// <summary>
        /// Comm rules for the server, serial and TCP files; SetLogging toggles their Trace to Warn
        /// levels. Null until the first instance has run InitLogging.
        /// </summary>
        private static IList<LoggingRule> _commLoggingRules = null;
        /// <summary>
        /// Function rules for the three function log files; SetLogging toggles only their Info
        /// level.
        /// </summary>
        private static IList<LoggingRule> _funcLoggingRules = null;
        /// <summary>
        /// Guards the joint assignment of the new configuration and both rule lists.
        /// </summary>
        private static object _syncRoot = new object();
        /// <summary>
        /// Set only after the configuration and rule lists are published, so later instances skip
        /// the setup in InitLogging.
        /// </summary>
        private static volatile bool _loggingInitialized = false;
        /// <summary>
        /// Static, so every instance reports the same folder through LogPath.
        /// </summary>
        private static string _logPath;
        #endregion logging fields

        #region properties
        /// <summary>
        /// Proxy of the remote client used for notifications and alive checks; it may be null, and
        /// each caller in this class checks for that before use.
        /// </summary>
        protected abstract IClient Client { get; }

        public abstract void SetUp(IHermesComm hermesComm, GALVONIA.WelraNor.Utils.IOMComm classicComm);

        public abstract void TearDown();

        /// <summary>
        /// The path where the log files will be written to.
        /// </summary>
        public string LogPath
        {
            get { return _logPath; }
            private set { _logPath = value; }
        }
        #endregion

        #region ctor
        /// <summary>
        /// Prefix that GetName puts in front of log messages.
        /// </summary>
        private string _name = "UNKNOWN";

        public BaseRemotingServer(String name)
        {
            _name = name;
            // Runs in every constructor, but only the first call in the process does any work.
            InitLogging();
        }

        private void InitLogging()
        {
            // Later instances reuse the static rule lists and the configuration built here.
            if (_loggingInitialized == false)
            {
                IList<LoggingRule> commLoggingRules = new List<LoggingRule>();
                IList<LoggingRule> funcLoggingRules = new List<LoggingRule>();

                // Must be set before AddLogging, which combines LogPath with each file name.
                LogPath = Utils.GetLogPath();

                // Starting from a copy keeps targets and rules configured elsewhere in the
                // process; the server's own file targets and rules are then appended to it.
                LoggingConfiguration newConfig = LogUtils.CloneLoggingConfig();
                
                AddLogging(newConfig, commLoggingRules, funcLoggingRules);

                lock (_syncRoot)
                {
                    // Assigning the configuration activates it for all loggers in the process.
                    LogManager.Configuration = newConfig;
                    _commLoggingRules = commLoggingRules;
                    _funcLoggingRules = funcLoggingRules;
                }

                _loggingInitialized = true;
            }
        }

        private void AddLogging(LoggingConfiguration newConfig, IList<LoggingRule> commLoggingRules, IList<LoggingRule> funcLoggingRules)
        {
            // The server file gets a layout with date and thread columns; the other files written
            // here use the bare message layout of the three-argument overload.
            FileTarget serverTarget = AddLogFileTarget(newConfig, "serverFileTarget",
                Path.Combine(LogPath, @"oman_comm_server.log"),
                @"${longdate}|${threadid}|${threadname}|${message}");
            // A rule built with a minimum level enables that level and every higher one, so comm
            // rules start out logging only Error and Fatal.
            commLoggingRules.Add(new LoggingRule("GALVONIA.WelraNor.*", LogLevel.Error, serverTarget));

            FileTarget serialTarget = AddLogFileTarget(newConfig, "serialFileTarget",
                Path.Combine(LogPath, @"oman_comm_serial.log"));
            commLoggingRules.Add(new LoggingRule("OmanTeleLog", LogLevel.Error, serialTarget));

            FileTarget tcpTarget = AddLogFileTarget(newConfig, "tcpFileTarget",
                Path.Combine(LogPath, @"oman_comm_server_tcp.log"));
            commLoggingRules.Add(new LoggingRule("GALVONIA_TCP_CHANNEL", LogLevel.Error, tcpTarget));

            // add summarizing comm log rules
            foreach (LoggingRule rule in commLoggingRules)
            {
                // Appended after the copied rules, so rules configured elsewhere keep their place
                // in the list.
                newConfig.LoggingRules.Add(rule);
            }            

            FileTarget fileTarget1 = AddLogFileTarget(newConfig, "ocxFileTarget",
                Path.Combine(LogPath, @"oxt_ocx_net.log"));
            // With Off as the minimum no level is enabled yet; the file stays silent until
            // ActivateFunctionLog turns on Info.
            funcLoggingRules.Add(new LoggingRule(LogTarget.CommClassicComWrapper.ToString(), LogLevel.Off, fileTarget1));

            FileTarget fileTarget2 = AddLogFileTarget(newConfig, "ocx2FileTarget",
                Path.Combine(LogPath, @"oxt_ocx1.log"));
            funcLoggingRules.Add(new LoggingRule(LogTarget.CommOcx.ToString(), LogLevel.Off, fileTarget2));

            FileTarget welraNorTarget1 = AddLogFileTarget(newConfig, "welraNorFileTarget",
                Path.Combine(LogPath, "welranor.log"));
            funcLoggingRules.Add(new LoggingRule(LogTarget.CommWelraNor.ToString(), LogLevel.Off, welraNorTarget1));

            // add function log rules
            foreach (LoggingRule rule in funcLoggingRules)
            {
                newConfig.LoggingRules.Add(rule);
            }
        }

        /// <summary>
        /// Shorthand that writes only the rendered message, without date or thread columns.
        /// </summary>
        private FileTarget AddLogFileTarget(LoggingConfiguration config, string name, string logPath)
        {
            return AddLogFileTarget(config, name, logPath, "${message}");
        }

        private FileTarget AddLogFileTarget(LoggingConfiguration config, string name, string logPath, string layout)
        {
            // Each target archives once a day, keeps a single archive file and is registered by
            // name in the given configuration.
            FileTarget fileTarget = new FileTarget();
            fileTarget.Name = name;
            fileTarget.FileName = logPath;
            fileTarget.Layout = layout;
            fileTarget.MaxArchiveFiles = 1;
            fileTarget.ArchiveEvery = FileArchivePeriod.Day;
            config.AddTarget(fileTarget.Name, fileTarget);

            return fileTarget;
        }

        #endregion

        #region IConnectible Members

        /// <summary>
        /// Flags are tested separately and only switch levels on, so a call with just Comm leaves
        /// function levels that were enabled earlier untouched; only a value exactly equal to
        /// LogType.Off clears both rule sets.
        /// </summary>
        public void SetLogging(LogType logType)
        {
            if ((logType & LogType.Comm) == LogType.Comm)
            {
                ActivateCommunicationLog();
            }

            if ((logType & LogType.Func) == LogType.Func)
            {
                ActivateFunctionLog();
            }

            if (logType == LogType.Off)
            {
                DisableLogs();
            }

            // The rules were changed in place, so loggers that already exist must recompute their
            // enabled levels; without this they keep the levels they had before.
            LogManager.ReconfigExistingLoggers();

            // propagate logging through InfoManager
            CommServer.GetInstance().CommInfo.OMLoggingChanged(logType);
        }

        /// <summary>
        /// Enables all communication relevant log rules
        /// </summary>
        private void ActivateCommunicationLog()
        {
            // Error and Fatal stay enabled from construction, so adding Trace through Warn leaves
            // every level enabled on these rules.
            foreach (LoggingRule rule in _commLoggingRules)
            {
                rule.EnableLoggingForLevel(LogLevel.Trace);
                rule.EnableLoggingForLevel(LogLevel.Debug);
                rule.EnableLoggingForLevel(LogLevel.Info);
                rule.EnableLoggingForLevel(LogLevel.Warn);
            }
        }


        /// <summary>
        /// Enables all function logging rules
        /// </summary>
        private void ActivateFunctionLog()
        {
            // Only Info is enabled; since these rules started at Off, Debug, Warn, Error and Fatal
            // remain off for the function files.
            foreach (LoggingRule rule in _funcLoggingRules)
            {
                rule.EnableLoggingForLevel(LogLevel.Info);
            }
        }

        /// <summary>
        /// Disables all log rules
        /// </summary>
        private void DisableLogs()
        {
            // Comm rules fall back to Error and Fatal, the levels set at construction, and
            // function rules go back to logging nothing.
            foreach (LoggingRule rule in _commLoggingRules)
            {
                rule.DisableLoggingForLevel(LogLevel.Trace);
                rule.DisableLoggingForLevel(LogLevel.Debug);
                rule.DisableLoggingForLevel(LogLevel.Info);
                rule.DisableLoggingForLevel(LogLevel.Warn);
            }

            foreach (LoggingRule rule in _funcLoggingRules)
            {
                rule.DisableLoggingForLevel(LogLevel.Info);
            }
        }

        /// <summary>
        /// The name of the LogTarget value selects the logger, so a message sent with CommOcx goes
        /// to the matching function file only while that rule's Info level is enabled.
        /// </summary>
        public void Log(string message, LogTarget logTarget)
        {
            LogManager.GetLogger(logTarget.ToString()).Info(message);
        }

        #endregion
            
        #region public methods

        #region Helpers

        /// <summary>
        /// For example, the name "Classic" yields "Classic-BaseRemotingServer".
        /// </summary>
        internal String GetName()
        {
            return _name + "-BaseRemotingServer";
        }

        #endregion

        /// <summary>
        /// Attaches this instance to CommInfo so that the OM* notification methods below get
        /// called; the constructor does not do this.
        /// </summary>
        protected void Init()
        {
            _logger.Debug(GetName() + ".Init()");
            CommServer.GetInstance().CommInfo.Attach(this);
        }

        /// <summary>
        /// A null client counts as alive; only an exception thrown by the remote IsAlive call
        /// returns false.
        /// </summary>
        internal bool TestAlive()
        {
            try
            {
                IClient client = Client;

                if (client != null)
                {
                    client.IsAlive();
                }
            }
            catch (Exception ex)
            {
                _logger.Info(GetName() + ".TestAlive - disposing because of alive error - type=" + this.GetType().Name + " - ex=" + ex.ToString());
                return false;
            }

            return true;
        }

        /// <summary>
        /// Removing the sponsor from this object's lease means Renewal is no longer called for it,
        /// so the lease can expire.
        /// </summary>
        public virtual void Dispose()
        {
            _logger.Debug(GetName() + ".Dispose");
            
            // unregister from sponsoring service if client dies because client object is released by GC.
            ((ILease)this.GetLifetimeService()).Unregister(_sponsor);

            GC.SuppressFinalize(this); // in case we are called by client
            GC.Collect(); // in case we are called by sponsor
        }

        /// <summary>
        /// A RemotingException from the client is swallowed so that it does not propagate back to
        /// CommInfo; other exception types still propagate to the caller.
        /// </summary>
        public void OMNetworkConnected()
        {
            _logger.Debug("BaseRemotingServer.OMNetworkConnected");

            try
            {
                IClient serverClient = Client;

                if (serverClient != null)
                {
                    serverClient.NetworkConnected();
                }
                else
                {
                    OnNetworkConnectedIsNull();
                }
            }
            catch (RemotingException) { }
        }

        /// <summary>
        /// Called if OMNetworkConnected event ocurres but serverClient is null
        /// </summary>
        public virtual void OnNetworkConnectedIsNull()
        {
            _logger.Debug("BaseRemotingServer.OnNetworkConnectedIsNull");
        }
        
        /// <summary>
        /// Forwards the new log state to the client; a missing client is only logged, and remoting
        /// failures are swallowed the same way as in the network notifications.
        /// </summary>
        public void OMLoggingChanged(LogType logType)
        {
            _logger.Debug("BaseRemotingServer.OnLoggingChanged");

            try
            {
                IClient serverClient = Client;

                if (serverClient != null)
                {
                    serverClient.LoggingChanged(logType);
                }
                else
                {
                    _logger.Debug("BaseRemotingServer.LoggingChanged client IsNull");
                }
            }
            catch (RemotingException) { }
        }

        public void OMNetworkConnectionLost()
        {
            _logger.Debug("BaseRemotingServer.OMNetworkConnectionLost");

            try
            {
                IClient serverClient = Client;

                if (serverClient != null)
                {
                    serverClient.NetworkConnectionLost();
                }
                else
                {
                    OnNetworkConnectionLostIsNull();
                }
            }
            catch (RemotingException) { }
        }

        /// <summary>
        /// Called if OMNetworkConnectionLost event ocurres but serverClient is null
        /// </summary>
        public virtual void OnNetworkConnectionLostIsNull()
        {
            _logger.Debug("BaseRemotingServer.OnNetworkConnectionLostIsNull");
        }

        /// <summary>
        /// Needed for Lifetime configuration browse msdn for more information
        /// </summary>
        /// <returns></returns>
        public override object InitializeLifetimeService()
        {
            // Lease times can only be changed and a sponsor registered while the lease is still
            // Initial; in any other state the lease is returned as it is.
            ILease lease = (ILease)base.InitializeLifetimeService();
            if (lease.CurrentState == LeaseState.Initial)
            {
                // With both values at two minutes, a client that stops calling lets the lease run
                // out about two minutes after its last call, and at that point Renewal is asked to
                // decide.
                lease.InitialLeaseTime = TimeSpan.FromMinutes(2);
                lease.RenewOnCallTime = TimeSpan.FromMinutes(2);
                
                // One sponsor per instance, kept so that Dispose can unregister that same object.
                if (_sponsor == null)
                {
                    _sponsor = new LifetimeSponsor(this);
                }

                lease.Register(_sponsor);
            }

            return lease;
        }
       
       /// <summary>
       /// Created in InitializeLifetimeService and unregistered in Dispose.
       /// </summary>
       private LifetimeSponsor _sponsor;

        #region LifetimeSponsor
        /// <summary>
        /// Also a MarshalByRefObject, so the remoting lifetime service holds a reference to it
        /// rather than a copy.
        /// </summary>
        public class LifetimeSponsor : MarshalByRefObject, ISponsor
        {
            BaseRemotingServer _sponsoredObject;
            private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.Special.Interop.Remoting.BaseRemotingServer.LifetimeSponsor");
            internal LifetimeSponsor(BaseRemotingServer sponsoredObject)
            {
                _sponsoredObject = sponsoredObject;
            }

            /// <summary>
            /// A live client renews the lease by RenewOnCallTime, which is two minutes; otherwise
            /// the server is disposed and TimeSpan.Zero ends the lease without renewal.
            /// </summary>
            public TimeSpan Renewal(ILease lease)
            {
                if (_sponsoredObject.TestAlive())
                {
                    _logger.Debug(_sponsoredObject.GetName() + "LifetimeSponsor - Renewing because client is alive");
                    return lease.RenewOnCallTime;
                }

                _logger.Debug(_sponsoredObject.GetName() + "LifetimeSponsor - client is not renewing --> desposeing");
                _sponsoredObject.Dispose();
                return TimeSpan.Zero;
            }
        }
        #endregion

        #endregion
    }
}

/*
 * Adapts a classic communication client to the ICommChannel interface. The constructor builds a
 * ClassicCommClient and wraps it in a ServerComm, which is exposed as OMComm. Open must then be
 * called to initialise the client and connect it with the given port settings. Logging calls are
 * translated into the client's own flags, and Dispose tears down both objects.
 */
using System;
using GALVONIA.WelraNor.Special.Interop;
using GALVONIA.WelraNor.Special.Interop.CommonObject;
using GALVONIA.WelraNor.Utils.Hermes;
using GALVONIA.WelraNor.Utils;
using NLog;

namespace ZenraTor.CommServerComm
{
    /// <summary>
    /// Communications channel connecting to the CommServer.
    /// </summary>
    class CommChannelServer : ICommChannel, IDisposable
    {
        public const string INTEROP_LOGGER = "INTEROP_CLIENT";
        private static Logger _logger = LogManager.GetLogger(INTEROP_LOGGER);
        private static Logger _ocxLogger = LogManager.GetLogger("ActiveX");

        private ClassicCommClient _classicComm;
        private ServerComm _serverComm;
        private IServer _server;

        public CommChannelServer(IServer server)
        {
            _server = server;

            // The server version is read here only so it can be logged; the IServer itself is just
            // stored.
            Version commServerVersion = _server.ServerVersion;
            _logger.Info("Connecting to Communication Server version {0}", commServerVersion);

            _classicComm = new ClassicCommClient();
            // ServerComm is built on the same client instance, so both objects share one
            // connection.
            _serverComm = new ServerComm(_classicComm);

            _classicComm.LoggingChanged += new EventHandler<LoggingChangedEventArgs>(_classicComm_LoggingChanged);
        }

        void _classicComm_LoggingChanged(object sender, LoggingChangedEventArgs e)
        {
            _logger.Info("Logging changed to {0}", e.LogType);
        }

        public void Open(string rs232Port, string baudRate, int hermesPort, bool enableNet175, int omb4Port)
        {
            _classicComm.Init();

            _logger.Info("Opening connection: rs232Port={0}; baudRate={1}; hermesPort={2}; enableNet175={3}; omb4Port={4}",
                rs232Port, baudRate, hermesPort, enableNet175, omb4Port);
            ClassicConnectParams connectParams = new ClassicConnectParams();
            connectParams.comPort = rs232Port;
            // int.Parse throws FormatException for a non-numeric baud rate. That happens after
            // Init has already run but before the client is opened.
            connectParams.baudRate = int.Parse(baudRate);
            connectParams.hermesPort = hermesPort;
            connectParams.useOmb4 = enableNet175;
            connectParams.omb4Port = omb4Port;
            _classicComm.Open(connectParams);
        }

        #region ICommChannel Members

        public IHermesComm HermesComm
        {
            get { return null; }
        }

        public IOMComm OMComm
        {
            get { return _serverComm; }
        }

        public void Dispose()
        {
            // The wrapper is disposed before the client it wraps. Nulling both makes a second
            // Dispose do nothing but log, and it means Open, SetLogging and LogDirectory must not
            // be used after Dispose.
            if (_serverComm != null)
            {
                _serverComm.Dispose();
                _serverComm = null;
            }
            if (_classicComm != null)
            {
                _classicComm.Dispose();
                _classicComm = null;
            }
            _logger.Info("Disposed.");
        }

        public void SetLogging(LogType logType)
        {
            // Communication maps to Hex and Function maps to Dump. Both flags together give Hex |
            // Dump, and neither passes 0 to the client.
            GALVONIA.WelraNor.Special.Interop.CommonObject.LogType rs232LogType = 0;

            if ((logType & LogType.Communication) != 0)
            {
                rs232LogType = rs232LogType | GALVONIA.WelraNor.Special.Interop.CommonObject.LogType.Hex;
            }
            if ((logType & LogType.Function) != 0)
            {
                rs232LogType = rs232LogType | GALVONIA.WelraNor.Special.Interop.CommonObject.LogType.Dump;
            }

            _classicComm.SetLogging(rs232LogType);
        }

        public string LogDirectory
        {
            get { return _classicComm.LogPath; }
            // Assignments are ignored; the directory always comes from the client.
            set { }
        }

        public void Log(string message)
        {
            // Messages go to the separate "ActiveX" logger, not the INTEROP_CLIENT one.
            _ocxLogger.Info(message);
        }

        #endregion
    }
}

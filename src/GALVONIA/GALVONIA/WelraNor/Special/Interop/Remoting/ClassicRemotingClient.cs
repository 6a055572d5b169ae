/*
 * Client-side proxy for the classic telegram interface: it connects to a remote IClassicInterop2
 * server through the RemotingClient base, hands itself to the server for callbacks, and forwards
 * open, send and disconnect calls. Telegrams the server pushes back arrive through the explicit
 * IClassicClient.Received implementation and are raised again as the ReceivedTelegram event.
 */
using System;
using System.Net.Sockets;
using System.Runtime.Remoting;
using System.Runtime.Remoting.Channels;
using System.Runtime.Remoting.Channels.Http;
using System.ServiceProcess;

using NLog;
using GALVONIA.WelraNor.Special.Interop.CommonObject;

namespace GALVONIA.WelraNor.Special.Interop.Remoting
{
    /// <summary>
    /// Remoting-Client for galvonias classic interface
    /// </summary>
    internal class ClassicRemotingClient : RemotingClient<IClassicInterop2>, IClassicClient, IClient
    {
        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.Special.Interop.Remoting.ClassicClient");

        /// <summary>
        /// Constructs the Classic Client with the correct object id and URI
        /// </summary>
        internal ClassicRemotingClient() :
            base("GALVONIA_Classic_Server.rem",
            "6B87409609B74998A1C4FAC2E9A7C59A")
        {
            _logger.Debug("ClassicRemotingClient.ClassicRemotingClient()");
        }

        #region public dynamic methods

        #region IClassicClient Members

        /// <summary>
        /// Raised for each telegram the server delivers through Received.
        /// </summary>
        public event EventHandler<ClassicDataReceivedEventArgs> ReceivedTelegram;

        #endregion

        public override void Connect()
        {
            _logger.Debug("ClassicRemotingClient.Connect()");
            // Server is used only after base.Connect has run, and passing this instance to the
            // server is what makes callbacks reach Received.
            base.Connect();
            Server.Connect(this);
        }

        public void Open(String comPort, int baudRate)
        {
            _logger.Debug("ClassicRemotingClient.Open(...)");
            Server.Open(comPort, baudRate);
        }

        public void Open(String comPort, int baudRate, int hermesPort)
        {
            _logger.Debug("ClassicRemotingClient.Open(...)");
            Server.Open(comPort, baudRate, hermesPort);
        }

        /// <summary>
        /// Opens the hardware with the given parameters.
        /// </summary>
        /// <param name="connectParams">Parameters of the hardware connection.</param>
        public void Open(ClassicConnectParams connectParams)
        {
            _logger.Debug("ClassicRemotingClient.Open(...)");
            Server.Open(connectParams);
        }

        public void OpenNet175()
        {
            _logger.Debug("ClassicRemotingClient.OpenNet175(...)");
            Server.OpenNet175();
        }

        public void Send(ClassicTelegram tele)
        {
            _logger.Debug("ClassicRemotingClient.Send(snr=" + tele.SerialNo + "; instr=" + tele.Instruction + ")");
            Server.Send(tele);
        }

        public override void Dispose()
        {
            _logger.Debug("ClassicRemotingClient.Dispose()");
            // The server is told to drop this callback before base.Dispose runs.
            Server.Disconnect(this);
            base.Dispose();
        }

        #endregion

        #region IClassicClient Members

        void IClassicClient.Received(ClassicTelegram telegram)
        {
            _logger.Debug("ClassicRemotingClient._cServer_Received snr=" + telegram.SerialNo + "; instr=" + telegram.Instruction);

            // Handlers are optional; when none are attached the telegram is only logged.
            if (ReceivedTelegram != null)
            {
                ReceivedTelegram(this, new ClassicDataReceivedEventArgs(telegram));
            }
        }

        /// <summary>
        /// Returning null gives this callback object an infinite lease, so remoting lifetime
        /// management does not expire it while the server may still call Received.
        /// </summary>
        public override object InitializeLifetimeService()
        {
            return null;
        }

        #endregion
    }
}

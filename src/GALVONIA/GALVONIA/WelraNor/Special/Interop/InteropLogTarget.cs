using GALVONIA.WelraNor.Special.Interop.CommonObject;
using NLog;
using NLog.Config;
using NLog.Targets;

namespace GALVONIA.WelraNor.Special.Interop
{
    [Target("InteropLogTarget")]
    internal sealed class InteropLogTarget : TargetWithLayout
    {
        #region Constructors
        /// <summary>
        /// Creates a new instance of <see cref="InteropLogTarget" />.
        /// </summary>
        /// <param name="client">Interface of the caller.</param>
        /// <param name="logTarget"><see cref="LogTarget">Target of the log messages.</see></param>
        public InteropLogTarget(ILogging client, LogTarget logTarget) 
        { 
            Client = client;
            Target = logTarget;
            Layout = "${message}";
        }
        #endregion

        #region Properties
        /// <summary>Reference of the client which wants to see the log messages.</summary>
        [RequiredParameter]
        public ILogging Client { get; private set; }

        /// <summary><seealso cref="LogTarget"/> of events.</summary>
        [RequiredParameter]
        public LogTarget Target { get; private set; }
        #endregion

        #region Protected members
        /// <summary>
        /// Escapes and writes a log message to the client
        /// </summary>
        /// <param name="logEvent">log event to write</param>
        protected override void Write(LogEventInfo logEvent)
        {
            string logMessage = Layout.Render(logEvent);

            LogOnRemotingServer(logMessage);
        }
        #endregion

        #region Private members
        /// <summary>
        /// Pass the log message to the client via remoting.
        /// </summary>
        /// <param name="message"></param>
        private void LogOnRemotingServer(string message)
        {
            Client.Log(message, Target);
        }
        #endregion
    }
}

/*
 * Hosts a CommServer inside a Windows service: OnStart obtains it, routes its ErrorProvider event
 * to the service event log and calls Init, while OnStop disposes it and clears the field.
 */
using System.ServiceProcess;
using System;
using GALVONIA.WelraNor.Special.Interop;
using System.Diagnostics;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.Special.CommServerService
{
    public partial class CommServerService : ServiceBase
    {
        #region data members

        private CommServer _commServer;

        #endregion

        #region construction and destruction

        public CommServerService()
        {
            InitializeComponent();
        }

        #endregion

        #region overrides

        protected override void OnStart(string[] args)
        {
            try
            {
                _commServer = CommServer.GetInstance();

                // Subscribed before Init, so any error event raised during Init is already logged.
                _commServer.ErrorProvider += new EventHandler<ErrorProviderEventArgs>(_commServer_ErrorProvider);

                _commServer.Init();

            }
            catch (Exception x)
            {
                EventLog.WriteEntry("ERROR starting service; msg=" + x.Message, EventLogEntryType.Error);
                // A failed start is logged and then the service stops itself instead of running
                // without a server.
                Stop();
            }

        }

        void _commServer_ErrorProvider(object sender, ErrorProviderEventArgs e)
        {
            EventLog.WriteEntry("ERROR in COMM SERVER; msg=" + e.ErrorMessage + " ex=" + e.Exception.ToString(), EventLogEntryType.Error);
        }

        protected override void OnStop()
        {
            // Covers a stop after OnStart failed before the server was obtained.
            if (_commServer != null)
            {
                _commServer.Dispose();
            }
            _commServer = null;
        }

        #endregion
    }
}

/*
 * Implements the function layer over a data client and data server pair. Comm exposes the client
 * through the OM communication interface and HermesComm returns null. Two private handlers
 * re-raise Connected and ErrorProvider with this object as sender. Start does nothing, and Dispose
 * releases whichever of the client and server is non-null.
 */
using System;
using GALVONIA.WelraNor.Devices;
using GALVONIA.WelraNor.Devices.Classic;
using GALVONIA.WelraNor.DataLayer;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Hermes;
using GALVONIA.WelraNor.RalraRia;

namespace GALVONIA.WelraNor.FunctionLayer.OMFunctionLayer
{
    #region Class: FunctionLayerImpl
    [Obsolete("Only local version FunctionLayerLocalOnly used now")]
    class FunctionLayerImpl : IFunctionLayer, IDisposable, IStartable
    {
        #region Private fields
        private IDataClient _omClient;
        private IDataServer _omServer;
        #endregion

        #region Constructor
        internal FunctionLayerImpl()
        {}
        #endregion

        #region Comm
        public IOMComm Comm
        {
            get
            {
                // The client is handed out only through its IOMComm view.
                return _omClient;
            }
        }
        #endregion

		#region HermesComm
		public IHermesComm HermesComm
		{
			get
			{
				// There is no Hermes channel here, so callers get null and must check for it.
				return null;
			}
		}
		#endregion

		#region Events
        public event EventHandler Connected;
        public event EventHandler<ErrorProviderEventArgs> ErrorProvider;
		/// <summary>
		/// Re-raises the notification with this object as sender; the null check skips raising when
		/// nothing is subscribed.
		/// </summary>
		private void _omClient_Connected(object sender, EventArgs e)
		{
			if (Connected != null)
			{
				this.Connected(this, e);
			}
		}
		/// <summary>
		/// Works the same way as the connect handler, passing the original error arguments through
		/// unchanged.
		/// </summary>
		void _omClient_ErrorProvider(object sender, ErrorProviderEventArgs e)
		{
			if (ErrorProvider != null)
			{
				this.ErrorProvider(this, e);
			}
		}
		#endregion

        #region IStartable Members

        public void Start()
        {
        }

        #endregion

        #region IDisposable Members
		/// <summary>
		/// Each field is checked first because either may be null; the client is released before
		/// the server.
		/// </summary>
		public void Dispose()
        {
			if (_omClient != null)
			{
				_omClient.Dispose();
			}
			if (_omServer != null)
			{
				_omServer.Dispose();
			}
        }
        #endregion
    }
    #endregion
}

/*
 * Wraps an OM communication object and a Hermes communication object passed to the constructor,
 * and exposes them through Comm and HermesComm. Start starts each of the two that implements
 * IStartable, Hermes first. Dispose releases both.
 */
using System;
using GALVONIA.WelraNor.Devices;
using GALVONIA.WelraNor.Devices.Classic;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Hermes;
using GALVONIA.WelraNor.RalraRia;

namespace GALVONIA.WelraNor.FunctionLayer.OMFunctionLayer
{
    #region Class: FunctionLayerLocalOnly
    [Obsolete()]
    class FunctionLayerLocalOnly : IFunctionLayer, IDisposable, IStartable
    {
        #region Private fields
        private IOMComm _omProt;
		private IHermesComm _hermesComm;
        #endregion

        #region Constructor
        /// <summary>
        /// Both objects are stored as given; Start and Dispose tolerate a null for either.
        /// </summary>
        internal FunctionLayerLocalOnly(IOMComm omNetworkConnection, IHermesComm hermesComm)
        {
            _omProt = omNetworkConnection;
			_hermesComm = hermesComm;
        }
        #endregion

        #region Comm
        public IOMComm Comm
        {
            get
            {
                return _omProt;
            }
        }
        #endregion
 
		#region HermesComm
		public IHermesComm HermesComm
		{
			get
			{
				return _hermesComm;
			}
		}
		#endregion
		#region IStartable Members

		public void Start()
		{
			// The as-cast lets objects that need no start step pass silently, and a null field
			// also yields null here and is skipped.
			IStartable startabl = _hermesComm as IStartable;
			if (startabl != null)
			{
				startabl.Start();
			}

			startabl = _omProt as IStartable;
			if (startabl != null)
			{
				startabl.Start();
			}
		}

		#endregion

        #region IDisposable Members
		public void Dispose()
        {
            // The OM object is disposed only when its runtime type implements IDisposable, while
            // the Hermes object is disposed through its own interface.
            if (Comm != null)
            {
                if (Comm is IDisposable)
                {
                    ((IDisposable)Comm).Dispose();
                }
            }
			if (_hermesComm != null)
			{
				_hermesComm.Dispose();
			}
        }
        #endregion
    }
    #endregion
}

using System;

namespace GALVONIA.WelraNor.Hermes.Cryptography
{
    /// <summary>
    /// Inherits EventArgs and contains the data for the MSR's new master secret event.
    /// </summary>
    public class MasterSecretRenewalFinishedEventArgs : EventArgs
    {
        private SecureByteArray _data;
        private MasterSecretRenewalResult _result;

        internal MasterSecretRenewalFinishedEventArgs(MasterSecretRenewalResult result, SecureByteArray data)
        {
            this._result = result;
            this._data = data;
        }

        public MasterSecretRenewalResult Result
        {
            get { return _result; }
        }

        /// <summary>
        /// Gets the new master secret data.
        /// </summary>
        /// <value>The data.</value>
        public SecureByteArray Data
        {
            get { return _data; }
        }
    }
}

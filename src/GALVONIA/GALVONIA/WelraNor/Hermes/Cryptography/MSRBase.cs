using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.Devices.Galvonia7;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Exceptions;
using GALVONIA.WelraNor.Hermes.Cryptography.Crypto;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Hermes.Protobuf;

namespace GALVONIA.WelraNor.Hermes.Cryptography
{
    internal abstract class MSRBase : IMSR, IDisposable
    {
        protected GALVONIA.WelraNor.Hermes.Cryptography.CryptographyService _cryptography;

        protected MSRCryptoHelper _crypto;

        protected SecureByteArray _masterKey;
        protected byte[] _rA;
        protected byte[] _rB;
        protected List<byte> _msrData;

        #region IMSR functions

        /// <summary>
        /// Reads the MSR data, authenticating first if needed.
        /// </summary>
        /// <param name="timeout">The read timeout.</param>
        /// <param name="masterKey">The master session key.</param>
        public abstract void ReadMSR(byte timeout, SecureByteArray masterKey);

        /// <summary>
        /// Starts the authentication process between the terminal and the MSR.
        /// </summary>
        /// <param name="masterKey">The master session key.</param>
        public abstract void StartAuth(SecureByteArray masterKey);

        /// <summary>
        /// Starts reading the MSR data after the authentication was started.
        /// </summary>
        public abstract void StartReadMSR();

        /// <summary>
        /// Stops the MSR reader immediately.
        /// This does not signal the ReadMSRFinished Event.
        /// </summary>
        public virtual void StopReadMSR()
        {
            SendCommandBlock(new byte[] { 18 }, false);
        }

        /// <summary>
        /// Cancels the Reading of the MSR Data.
        /// This overrides all previous starts, that did not actually get any data.
        /// This signals the Cancel Status in the ReadMSRFinished Event.
        /// </summary>
        public virtual void CancelReadMSR()
        {
            SendCommandBlock(new byte[] { 19 }, false);
        }

        public event ReadMSRFinishedEventHandler ReadMSRFinished;

        protected void OnReadMSRFinished(object sender, ReadMSRFinishedEventArgs readMSRFinishedEventArgs)
        {
            if (ReadMSRFinished != null)
            {
                ReadMSRFinished(sender, readMSRFinishedEventArgs);
            }
        }


        #endregion

        protected ISol _device
        {
            get { return (ISol)_cryptography.Device; }
        }

        protected void Reset()
        {
            _crypto.Reset();

            if (_msrData != null)
            {
                _msrData.Clear();
            }
            if (_masterKey != null)
            {
                _masterKey.Dispose();
                _masterKey = null;
            }
            if (_rA != null)
            {
                _rA = null;
            }
            if (_rB != null)
            {
                _rB = null;
            }
        }

        /// <summary>
        /// Sends a command block to the M.S.R.
        /// </summary>
        /// <param name="commandData">The command data.</param>
        /// <param name="sensitive">set true to encrypt the block.</param>
        protected abstract void SendCommandBlock(byte[] commandData, bool sensitive);

        /// <summary>
        /// Performs application-defined tasks associated with freeing, releasing, or resetting unmanaged resources.
        /// </summary>
        void IDisposable.Dispose()
        {
            Reset();
        }
    }
}

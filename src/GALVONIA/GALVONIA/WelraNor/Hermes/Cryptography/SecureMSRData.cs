using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.Hermes.Cryptography
{
    /// <summary>
    /// Simple wrapper around the SecureByteArray which contains MSR-Data
    /// </summary>
    public class SecureMSRData : IEnumerable<byte>, IDisposable
    {
        /// <summary>
        /// The actual MSR Data.
        /// </summary>
        SecureByteArray _mSRData;

        internal SecureMSRData(SecureByteArray data)
        {
            _mSRData = data;
        }

        /// <summary>
        /// Retrieves the length of the MSR-Data.
        /// </summary>
        public int Length
        {
            get
            {
                return _mSRData.Length;
            }
        }

        public byte GetByte(int index)
        {
            return _mSRData[index];
        }

        /// <summary>
        /// Direct access to bytes bypassing forward-iterators (reference to SecureByteArray in this class).
        /// </summary>
        public byte this[int i]
        {
            get
            {
                return _mSRData[i];
            }
        }

        #region IEnumerable<byte> Member
        public IEnumerator<byte> GetEnumerator()
        {
            return _mSRData.GetEnumerator();
        }
        #endregion

        #region IEnumerable Member
        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator()
        {
            return GetEnumerator();
        }
        #endregion

        #region Destructor, IDisposable
        protected virtual void Dispose(bool disposing)
        {
            if (disposing)
            {
                _mSRData.Dispose();
            }
        }

        #region IDisposable Member
        public void Dispose()
        {
            Dispose(true);
            GC.SuppressFinalize(this);
        }
        #endregion
        #endregion
    }
}

using System;
using System.Security.Cryptography;

namespace GALVONIA.WelraNor.Hermes.Cryptography.Crypto
{
    /// <summary>
    /// This is the pseudo random function, the basic crypto building block
    /// used by the TLS handshake
    /// </summary>
    internal class Prf : IDisposable
    {
        private byte[] _seed;       // The seed value A(i)
        private byte[] _a;			// The current hashvalue
        private byte[] _buffer;		// The current buffer
        private int _bufferIndex;	// Current index in the buffer

        private HMACSHA256 _hmac;

        /// <param name="secret">Value to be used as HMAC key</param>
        /// <param name="label">An ASCII label</param>
        /// <param name="seed">A seed (client random)</param>
        public Prf(PinnedByteArray secret, byte[] label, byte[] seed)
        {
            _seed = new byte[label.Length + seed.Length];
            label.CopyTo(_seed, 0);
            seed.CopyTo(_seed, label.Length);
            _a = _seed;

            _hmac = new HMACSHA256(secret.ByteArray);
            FillNextBlock();
        }

        /// <summary>
        /// Retrieves as many bytes from the prf as the length of the data-
        /// array
        /// </summary>
        /// <param name="data">Array to receive pseudo random data</param>
        public void GetBytes(PinnedByteArray data)
        {
            int dataIdx = 0;

            while (dataIdx < data.Length)
            {
                if (_bufferIndex >= _buffer.Length)
                    FillNextBlock();

                int copyCount = _buffer.Length - _bufferIndex;
                if (copyCount > data.Length - dataIdx)
                    copyCount = data.Length - dataIdx;
                // Copy from the array into the data-array
                int srcIdx = _bufferIndex;
                int destIdx = dataIdx;
                for (int i = 0; i < copyCount; i++)
                {
                    data[destIdx] = _buffer[srcIdx];
                    srcIdx++;
                    destIdx++;
                }
                dataIdx += copyCount;
                _bufferIndex += copyCount;
            }
        }

        /// <summary>
        /// Fills the buffer with another array-full of
        /// pseudorandom data.
        /// </summary>
        private void FillNextBlock()
        {
            _a = _hmac.ComputeHash(_a);
            byte[] data = new byte[_a.Length + _seed.Length];
            _a.CopyTo(data, 0);
            _seed.CopyTo(data, _a.Length);
            _buffer = _hmac.ComputeHash(data);
            _bufferIndex = 0;
        }


        ///<summary>
        /// Clears the secure data secrets from memory.
        ///</summary>
        /// <filterpriority>2</filterpriority>
        public void Dispose()
        {
            Array.Clear(_seed, 0, _seed.Length);
            Array.Clear(_a, 0, _a.Length);
            Array.Clear(_buffer, 0, _buffer.Length);
        }
    }
}

/*
 * Carries the outcome of an MSR read to event handlers: the result code, the time of host
 * authentication and, when data is given, three tracks split out of the decrypted payload.
 * ParseMSRData splits the length-prefixed payload. The Data property joins the tracks back into
 * one marked sequence on every access. Disposing the args disposes the tracks.
 */
using System;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.Hermes.Cryptography
{
    public class ReadMSRFinishedEventArgs : EventArgs, IDisposable
    {
        private ReadMSRResult _result;
        private SecureMSRData _track1;
        private SecureMSRData _track2;
        private SecureMSRData _track3;
        private DateTime _hostAuthentication;

        /// <summary>
        /// Failure results pass null data, which leaves all three tracks null.
        /// </summary>
        public ReadMSRFinishedEventArgs(ReadMSRResult result, SecureMSRData data, DateTime hostAuthentication)
        {
            _result = result;
            _hostAuthentication = hostAuthentication;
            if (data != null)
            {
                ParseMSRData(data, out _track1, out _track2, out _track3);
            }
        }

        /// <summary>
        /// The payload is up to three records of the form [length][bytes]. For data {2, a, b, 1, c,
        /// 0}, track 1 takes a and b (maximumIndex 2), track 2 reads its length at index 3 and
        /// takes c (maximumIndex 4), and the zero at index 5 leaves track 3 empty. A zero length,
        /// or one that runs past the end, yields an empty track, and empty input yields three empty
        /// tracks. A single work buffer is reused for all tracks and cleared at the end.
        /// </summary>
        internal static unsafe void ParseMSRData(SecureMSRData data, out SecureMSRData _track1, out SecureMSRData _track2, out SecureMSRData _track3)
        {
            int dataLength = data.Length;
            byte[] buffer = new byte[dataLength];

            // i stays one past the current length byte, so data[i - 1] is the prefix and
            // maximumIndex is the index of the record's last byte.
            int i = 1;
            int maximumIndex = 0;
            fixed (byte* __ptr_buffer = buffer)
            {
                int j = 0;

                if ((i <= dataLength) && (data[i - 1] > 0) && (data[i - 1] + i <= dataLength))
                {
                    i = 1;
                    maximumIndex = data[i - 1];
                    for (; i <= maximumIndex; i++)
                    {
                        __ptr_buffer[j++] = data[i];
                    }
                }

                _track1 = new SecureMSRData(new SecureByteArray(buffer, j));

                i++;
                j = 0;
                if ((i <= dataLength) && (data[i - 1] > 0) && (data[i - 1] + i <= dataLength))
                {
                    maximumIndex += data[i - 1] + 1;
                    for (; i <= maximumIndex; i++)
                    {
                        __ptr_buffer[j++] = data[i];
                    }
                }

                else
                {
                    // When track 2 takes no bytes, steps maximumIndex over its length byte so it
                    // stays aligned with the next prefix.
                    maximumIndex++;
                }

                _track2 = new SecureMSRData(new SecureByteArray(buffer, j));

                i++;
                j = 0;
                if ((i <= dataLength) && (data[i - 1] > 0) && (data[i - 1] + i <= dataLength))
                {
                    maximumIndex += data[i - 1] + 1;
                    for (; i <= maximumIndex; i++)
                    {
                        __ptr_buffer[j++] = data[i];
                    }
                }

                _track3 = new SecureMSRData(new SecureByteArray(buffer, j));

                //clearup work-areas ...
                Array.Clear(buffer, 0, buffer.Length);
            }
        }

        /// <summary>
        /// Each non-empty track gets a leading byte specific to that track and a trailing 63, which
        /// adds 2 bytes per track; empty tracks are left out. With track lengths 3, 0 and 2 the
        /// result is 9 bytes. The work buffer is zeroed after it is wrapped.
        /// </summary>
        internal static unsafe SecureMSRData CreateEnhancedMSRString(SecureMSRData t1, SecureMSRData t2, SecureMSRData t3)
        {
            int length = 0;
            if (t1.Length > 0)
            {
                length += t1.Length + 2;
            }
            if (t2.Length > 0)
            {
                length += t2.Length + 2;
            }
            if (t3.Length > 0)
            {
                length += t3.Length + 2;
            }

            byte[] buffer = new byte[length];

            fixed (byte* __ptr_buffer = buffer)
            {
                int pos = 0;
                if (t1.Length > 0)
                {
                    __ptr_buffer[pos++] = 37;
                    for (int i = 0; i < t1.Length; i++)
                    {
                        __ptr_buffer[pos++] = t1[i];
                    }
                    __ptr_buffer[pos++] = 63;
                }
                if (t2.Length > 0)
                {
                    __ptr_buffer[pos++] = 59;
                    for (int i = 0; i < t2.Length; i++)
                    {
                        __ptr_buffer[pos++] = t2[i];
                    }
                    __ptr_buffer[pos++] = 63;
                }
                if (t3.Length > 0)
                {
                    __ptr_buffer[pos++] = 43;
                    for (int i = 0; i < t3.Length; i++)
                    {
                        __ptr_buffer[pos++] = t3[i];
                    }
                    __ptr_buffer[pos++] = 63;
                }

                SecureByteArray secBA = new SecureByteArray(buffer, length);

                //clearup work-area
                for (int i = 0; i < length; i++)
                {
                    __ptr_buffer[i] = 0;
                }

                return new SecureMSRData(secBA);
            }
        }

        #region Public Properties
        public ReadMSRResult Result
        {
            get
            {
                return _result;
            }
        }

        /// <summary>
        /// Builds a new SecureMSRData on every access and keeps no reference to it, so each caller
        /// disposes its own. It needs the tracks, which exist only when data was given.
        /// </summary>
        public SecureMSRData Data
        {
            get
            {
                return CreateEnhancedMSRString(_track1, _track2, _track3);
            }
        }

        public SecureMSRData Track1
        {
            get
            {
                return _track1;
            }
        }

        public SecureMSRData Track2
        {
            get
            {
                return _track2;
            }
        }

        public SecureMSRData Track3
        {
            get
            {
                return _track3;
            }
        }

        public DateTime HostAuthentication
        {
            get
            {
                return _hostAuthentication;
            }
        }
        #endregion

        #region IDisposable Member
        public void Dispose()
        {
            Dispose(true);
            GC.SuppressFinalize(this);
        }
        #endregion

        #region Destructor, IDisposable methods
        /// <summary>
        /// Disposes each track that exists; no finalizer is declared, so the tracks are released
        /// only through Dispose.
        /// </summary>
        protected virtual void Dispose(bool disposing)
        {
            if (disposing)
            {
                if (_track1 != null)
                {
                    _track1.Dispose();
                }
                if (_track2 != null)
                {
                    _track2.Dispose();
                }
                if (_track3 != null)
                {
                    _track3.Dispose();
                }
            }
        }
        #endregion
    }
}

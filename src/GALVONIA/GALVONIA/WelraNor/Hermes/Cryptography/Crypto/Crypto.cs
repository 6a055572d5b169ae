/*
 * Derives and holds the per-session symmetric keys for an MSR read, and uses them to check the
 * device's HMAC, build the host's HMAC and decrypt the returned data. KeyGenerator first turns a
 * master secret, a 4-byte session id and a 4-byte start time into an authentication key and a data
 * key. It then turns the data key and a random value into a 32-byte AES key.
 * MSRCryptoHelper.Initialize must run first: every other protocol method throws
 * CryptographyException until it has, and Reset or Dispose returns the helper to that
 * uninitialized state. Intermediate key material lives in PinnedByteArray instances that are
 * zeroed and unpinned when their using blocks end.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;
using System.Diagnostics;
using System.Security.Cryptography;
using System.Net;
using System.Runtime.InteropServices;
using HermesLogging;
using ByteUtils = GALVONIA.WelraNor.Utils.ByteUtils;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Devices.Hermes;

namespace GALVONIA.WelraNor.Hermes.Cryptography.Crypto
{
    /// <summary>
    /// This class allows us to pin a byte array until the class goes out of scope and the
    /// destructor is called.  The end goal is to allow us to move a key into this class
    /// and pin it and Rijndael's Key member to the same area in memory.  This prevents
    /// us from having several other copies keys floating around memory.
    /// 
    /// Usage:
    ///   PinnedByteArray pba = new PinnedByteArray(length);
    ///   pba[0] gets you access to the pinned byte array.
    /// </summary>
    class PinnedByteArray : IDisposable
    {
        /// <summary>
        /// Pins _data so the garbage collector cannot move it while this object lives; Destroy
        /// releases the pin.
        /// </summary>
        GCHandle _handle;
        byte[] _data;

        /// <summary>
        /// Allocates a zero-filled array of size bytes and pins it at once, so bytes written into
        /// it later never sit at an unpinned location.
        /// </summary>
        public PinnedByteArray(int size)
        {
            _data = new Byte[size];
            _handle = GCHandle.Alloc(_data, GCHandleType.Pinned);
        }

        ~PinnedByteArray()
        {
            Destroy();
        }

        /// <summary>
        /// Zeroes the array before unpinning it; the IsAllocated check makes a second call, such as
        /// a repeated Dispose, do nothing.
        /// </summary>
        private void Destroy()
        {
            if (_handle.IsAllocated)
            {
                Array.Clear(_data, 0, _data.Length);
                _handle.Free();
            }
        }

        /// <summary>
        /// Bounds-checked access: an index outside 0..Length-1 throws IndexOutOfRangeException, and
        /// its message names the getter or the setter.
        /// </summary>
        public Byte this[int ind]
        {
            get
            {
                if (ind < 0 || ind >= _data.Length)
                {
                    throw new IndexOutOfRangeException("PinnedByteArray.GetByte()");
                }
                return _data[ind];
            }
            set
            {
                if (ind < 0 || ind >= _data.Length)
                {
                    throw new IndexOutOfRangeException("PinnedByteArray.SetByte()");
                }
                _data[ind] = value;
            }
        }

        /// <summary>
        /// Returns the pinned array itself, so writes through it land in the pinned storage and are
        /// wiped by Dispose.
        /// </summary>
        public byte[] ByteArray
        {
            get
            {
                return _data;
            }
        }

        public int Length
        {
            get
            {
                return _data.Length;
            }
        }


        #region IDisposable Member
        /// <summary>
        /// Wipes and unpins immediately and suppresses the finalizer, since Destroy would have
        /// nothing left to do.
        /// </summary>
        public void Dispose()
        {
            Destroy();
            GC.SuppressFinalize(this);
        }
        #endregion
    }

    /// <summary>
    /// Holds the three keys of one authenticated read session and performs the hash checks and the
    /// decryption with them; a new instance starts uninitialized.
    /// </summary>
    class MSRCryptoHelper : IDisposable
    {
        CryptographyService _service;
        ISol _device;

        /// <summary>
        /// Key for both HMAC directions: checking the device hash and building the host hash.
        /// </summary>
        SecureByteArray _authKey;
        /// <summary>
        /// Intermediate key from which _encryptKey is derived.
        /// </summary>
        SecureByteArray _dataKey;
        /// <summary>
        /// 32-byte key used by DecryptData.
        /// </summary>
        SecureByteArray _encryptKey;

        /// <summary>
        /// Set only by the Initialize overloads and cleared by Reset; every protocol method checks
        /// it first.
        /// </summary>
        bool _initialized;
        readonly bool _isClientBroken;

        System.Security.Cryptography.RNGCryptoServiceProvider _rngCsp = new RNGCryptoServiceProvider();

        #region (*) Internal methods #########################################

        #region (*) Creation and destruction #################################
        /// <summary>
        /// Stores the collaborators only; no key exists until Initialize runs.
        /// </summary>
        public MSRCryptoHelper(CryptographyService service, ISol device, bool isClientBroken)
        {
            _device = device;
            _service = service;
            _isClientBroken = isClientBroken;
        }

        /// <summary>
        /// Disposes and drops each key that exists and marks the helper uninitialized, so later
        /// protocol calls throw until the next Initialize.
        /// </summary>
        public void Reset()
        {
            if (_authKey != null)
            {
                _authKey.Dispose();
                _authKey = null;
            }
            if (_dataKey != null)
            {
                _dataKey.Dispose();
                _dataKey = null;
            }
            if (_encryptKey != null)
            {
                _encryptKey.Dispose();
                _encryptKey = null;
            }
            _initialized = false;
        }

        public void Dispose()
        {
            Reset();
        }
        #endregion

        #region (*) Protocol methods #########################################
        /// <summary>
        /// Takes the session id and start time from session instead of the device. The master
        /// secret is copied into a pinned buffer of its full length, and the auth and data keys are
        /// derived with the encoded id and time as seed. The encryption key is then derived from
        /// the data key and rB. Each derived key is wrapped in a SecureByteArray before the using
        /// blocks end and wipe the pinned buffers.
        /// </summary>
        public void Initialize(SecureByteArray masterSecret, byte[] rB, RubiconMSRSession session)
        {
            using (PinnedByteArray pbaAuthKey = new PinnedByteArray(CryptographyService.SYMMETRIC_KEY_SIZE))
            {
                using (PinnedByteArray pbaDataKey = new PinnedByteArray(CryptographyService.SYMMETRIC_KEY_SIZE))
                {
                    int masterSecretLength = masterSecret.Length;
                    using (PinnedByteArray pba = new PinnedByteArray(masterSecretLength))
                    {
                        for (int i = 0; i < masterSecretLength; i++)
                        {
                            pba[i] = masterSecret[i];
                        }

                        using (PinnedByteArray pba2 = new PinnedByteArray(CryptographyService.SYMMETRIC_KEY_SIZE))
                        {
							// KeyGenerator rejects any session id or start time encoding that is
							// not exactly 4 bytes.
							List<byte> tmp = new List<byte>(4);
							CommandBlock.AddInt32(session.SessionId, tmp);
							byte[] session_id = tmp.ToArray();

							List<byte> tmp2 = new List<byte>(4);
							CommandBlock.AddInt32(session.SessionStartTime, tmp2);
							byte[] start_date = tmp2.ToArray();
							
							KeyGenerator.CalculateEncryptionKeys(pba, session_id, start_date, pbaAuthKey, pbaDataKey);
                            KeyGenerator.CalculateDataEncryptionKey(pbaDataKey, rB, pba2);

                            _authKey = new SecureByteArray(pbaAuthKey.ByteArray, false);
                            _dataKey = new SecureByteArray(pbaDataKey.ByteArray, false);
                            _encryptKey = new SecureByteArray(pba2.ByteArray, false);
                        }
                    }
                }
            }

            _initialized = true;
        }

        /// <summary>
        /// Used by MSR. When _isClientBroken is set, only the first 32 bytes of the master secret
        /// feed the derivation, and the id and time are encoded with HostToNetworkOrder plus
        /// BitConverter. Otherwise the full secret and the CommandBlock encoding are used. Both
        /// ends of the link must make the same choice, or their keys differ.
        /// </summary>
        public void Initialize(SecureByteArray masterSecret, byte[] rB)
        {
            using (PinnedByteArray pbaAuthKey = new PinnedByteArray(CryptographyService.SYMMETRIC_KEY_SIZE))
            {
                using (PinnedByteArray pbaDataKey = new PinnedByteArray(CryptographyService.SYMMETRIC_KEY_SIZE))
                {
                    int masterSecretLength = masterSecret.Length;

                    if (_isClientBroken)
                    {
                        masterSecretLength = 32;
                    }

                    using (PinnedByteArray pba = new PinnedByteArray(masterSecretLength))
                    {
                        for (int i = 0; i < masterSecretLength; i++)
                        {
                            pba[i] = masterSecret[i];
                        }

                        using (PinnedByteArray pba2 = new PinnedByteArray(CryptographyService.SYMMETRIC_KEY_SIZE))
                        {
                            byte[] session_id;
                            byte[] start_date;
                            if (_isClientBroken)
                            {
                                // HostToNetworkOrder yields big-endian order and BitConverter
                                // writes host order, so on a little-endian host the session id
                                // 0x01020304 becomes the bytes 01 02 03 04.
                                uint sessionID = (uint)IPAddress.HostToNetworkOrder(_device.SessionID);
                                int sessionTime = IPAddress.HostToNetworkOrder((int)_device.SessionTime);

                                session_id = BitConverter.GetBytes(sessionID);
                                start_date = BitConverter.GetBytes(sessionTime);
                            }
                            else
                            {
								List<byte> tmp = new List<byte>(4);
								CommandBlock.AddInt32(_device.SessionID, tmp);
								session_id = tmp.ToArray();

								List<byte> tmp2 = new List<byte>(4);
								CommandBlock.AddUInt32(_device.SessionTime, tmp2);
								start_date = tmp2.ToArray();
							}


                            KeyGenerator.CalculateEncryptionKeys(pba, session_id, start_date, pbaAuthKey, pbaDataKey);
                            KeyGenerator.CalculateDataEncryptionKey(pbaDataKey, rB, pba2);

                            //initialize at the very end ...
                            _authKey = new SecureByteArray(pbaAuthKey.ByteArray, false);
                            _dataKey = new SecureByteArray(pbaDataKey.ByteArray, false);
                            _encryptKey = new SecureByteArray(pba2.ByteArray, false);
                        }
                    }
                }
            }

            _initialized = true;
        }

        /// <summary>
        /// Recomputes HMAC-SHA256 with the auth key over the two 2-byte serial numbers, ba1 and ba2
        /// in that order, and compares the result with hash. The key is staged in a pinned 32-byte
        /// buffer, and the computed hash is cleared after the comparison.
        /// </summary>
        public bool CheckHash(ushort snr1, ushort snr2, byte[] ba1, byte[] ba2, byte[] hash)
        {
            if (!_initialized)
            {
                throw new CryptographyException("Accessing cryptographics functions in wrong sequence!");
            }
            bool retVal = false;

            using (PinnedByteArray authKey = new PinnedByteArray(CryptographyService.SYMMETRIC_KEY_SIZE))
            {
                List<byte> tmp = new List<byte>();

                if (_isClientBroken)
                {
                    // Same byte-order handling as Initialize: on a little-endian host the serial
                    // 0x1234 becomes the bytes 12 34.
                    snr1 = (ushort)IPAddress.HostToNetworkOrder((Int16)snr1);
                    tmp.AddRange(BitConverter.GetBytes(snr1));
                    snr2 = (ushort)IPAddress.HostToNetworkOrder((Int16)snr2);
                    tmp.AddRange(BitConverter.GetBytes(snr2));
                }
                else
                {
                    CommandBlock.AddShort(snr1, tmp);
                    CommandBlock.AddShort(snr2, tmp);
                }

                tmp.AddRange(ba1);
                tmp.AddRange(ba2);

                // The staging buffer holds SYMMETRIC_KEY_SIZE bytes, so an auth key longer than
                // that would throw IndexOutOfRangeException here.
                for (int i = 0; i < _authKey.Length; i++)
                {
                    authKey[i] = _authKey[i];
                }

                byte[] tmpHash;
                // A length mismatch counts as a failed check; HMAC-SHA256 always yields 32 bytes,
                // which matches HASH_SIZE.
                retVal = AreByteArraysIdentic((tmpHash = new HMACSHA256(authKey.ByteArray).ComputeHash(tmp.ToArray())), hash);

                Array.Clear(tmpHash, 0, tmpHash.Length);
            }

            //Clean Auth-Key after a failed authentication attempt.
            if (!retVal)
            {
                // Because the key is replaced, a later GetHostHash in the same session computes
                // with the replacement key rather than the derived one.
                _authKey.Dispose();
                _authKey = new SecureByteArray(CryptographyService.SYMMETRIC_KEY_SIZE);
            }

            return retVal;
        }

        /// <summary>
        /// Same as CheckHash, except the HMAC input is snrHHT, randomA and randomB concatenated
        /// with no byte-order conversion; a failed check replaces the auth key in the same way.
        /// </summary>
        public bool CheckHashRubicon(byte[] snrHHT, byte[] randomA, byte[] randomB, byte[] hashHHT)
        {
            if (!_initialized)
            {
                throw new CryptographyException("Accessing cryptographics functions in wrong sequence!");
            }

            bool retVal = false;

            using (PinnedByteArray authKey = new PinnedByteArray(CryptographyService.SYMMETRIC_KEY_SIZE))
            {
                List<byte> tmp = new List<byte>();

                tmp.AddRange(snrHHT);
                tmp.AddRange(randomA);
                tmp.AddRange(randomB);

                for (int i = 0; i < _authKey.Length; i++)
                {
                    authKey[i] = _authKey[i];
                }

                byte[] tmpHash;
                retVal = AreByteArraysIdentic((tmpHash = new HMACSHA256(authKey.ByteArray).ComputeHash(tmp.ToArray())), hashHHT);

                Array.Clear(tmpHash, 0, tmpHash.Length);
            }

            //Clean Auth-Key after a failed authentication attempt.
            if (!retVal)
            {
                _authKey.Dispose();
                _authKey = new SecureByteArray(CryptographyService.SYMMETRIC_KEY_SIZE);
            }

            return retVal;
        }

        /// <summary>
        /// Builds the host's proof: HMAC-SHA256 under the auth key over the 2-byte host serial,
        /// encoded as in CheckHash, followed by rB. The key is copied to a plain array that is
        /// cleared after hashing, and the 32-byte result is returned for sending.
        /// </summary>
        public byte[] GetHostHash(ushort snrHost, byte[] rB)
        {
            if (!_initialized)
            {
                throw new CryptographyException("Accessing cryptographics functions in wrong sequence!");
            }

            List<byte> tmp = new List<byte>();
            if (_isClientBroken)
            {
                snrHost = (ushort)IPAddress.HostToNetworkOrder((Int16)snrHost);
                tmp.AddRange(BitConverter.GetBytes(snrHost));
            }
            else
            {
                CommandBlock.AddShort(snrHost, tmp);
            }
            tmp.AddRange(rB);

            byte[] kHost = null;
            kHost = new byte[_authKey.Length];

            for (int i = 0; i < _authKey.Length; i++)
            {
                kHost[i] = _authKey[i];
            }

            byte[] result = new HMACSHA256(kHost).ComputeHash(tmp.ToArray());

            Array.Clear(kHost, 0, kHost.Length);

            return result;
        }

        /// <summary>
        /// Decrypts with AES in CBC mode with PKCS7 padding, using the encryption key and the first
        /// 16 bytes of rB as the IV; an rB shorter than 16 bytes makes BlockCopy throw. The key and
        /// IV copies are cleared in finally even when decryption throws.
        /// </summary>
        public unsafe SecureByteArray DecryptData(byte[] encryptedData, byte[] rB)
        {
            if (!_initialized)
            {
                throw new CryptographyException("Accessing cryptographics functions in wrong sequence!");
            }

            SecureByteArray retVal = null;

            byte[] tmpKey = new byte[_encryptKey.Length];
            byte[] IVBytes;

            for (int i = 0; i < _encryptKey.Length; i++)
            {
                tmpKey[i] = _encryptKey[i];
            }

            IVBytes = new byte[16];
            try
            {
                Buffer.BlockCopy(rB, 0, IVBytes, 0, 16);

                // Create a Rijndael object.
                using (Rijndael rijndael = Rijndael.Create())
                {
                    // A 128-bit block size makes this Rijndael instance AES, and the 256-bit key
                    // size matches the 32-byte derived key.
                    rijndael.BlockSize = 128;
                    rijndael.KeySize = 256;
                    rijndael.Mode = CipherMode.CBC;
                    rijndael.Padding = PaddingMode.PKCS7;

                    using (ICryptoTransform decrypt = rijndael.CreateDecryptor(tmpKey, IVBytes))
                    {
                        // Plaintext is never longer than its ciphertext, so a buffer of the input
                        // length can hold the result.
                        byte[] outBuffer = new byte[encryptedData.Length];

                        fixed (byte* __ptr_outBuffer = outBuffer)
                        {
                            //decrypts encryptedData into outBuffer and returns the count written.
                            int retCount = decrypt.TransformBlock(encryptedData, 0, encryptedData.Length, outBuffer, 0);

                            // With padding on, the decryptor holds back the last block, so
                            // retCount falls short and TransformFinalBlock flushes that block with
                            // the padding removed. For 48 ciphertext bytes carrying 5 padding
                            // bytes, TransformBlock returns 32, the final block adds 11 and
                            // retCount ends at 43. Input that is not a whole number of 16-byte
                            // blocks makes the transform throw.
                            if (retCount < encryptedData.Length)
                            {
                                byte[] finalBlock = decrypt.TransformFinalBlock(encryptedData, 0, 0);
                                for (int i = 0; i < finalBlock.Length; i++)
                                {
                                    __ptr_outBuffer[i + retCount] = finalBlock[i];
                                    finalBlock[i] = 0;
                                }
                                retCount += finalBlock.Length;
                            }

                            // Only the first retCount bytes become the result; outBuffer is zeroed
                            // right after.
                            retVal = new SecureByteArray(outBuffer, retCount);

                            for (int i = 0; i < outBuffer.Length; i++)
                            {
                                __ptr_outBuffer[i] = 0;
                            }
                        }
                    }
                }
            }
            finally
            {
                Array.Clear(tmpKey, 0, tmpKey.Length);
                Array.Clear(IVBytes, 0, IVBytes.Length);
            }
            return retVal;
        }

        /// <summary>
        /// Returns the decrypted bytes in an ordinary array for callers that need one; the
        /// preconditions are those of DecryptData.
        /// </summary>
        public byte[] DecryptDataPlain(byte[] encryptedData, byte[] rB)
        {
            SecureByteArray tmp = DecryptData(encryptedData, rB);

            byte[] result = new byte[tmp.Length];

            for (int i = 0; i < tmp.Length; i++)
            {
                result[i] = tmp[i];
            }

            return result;
        }
        #endregion
        #endregion

        #region Private methods
        /// <summary>
        /// True only when both arrays have the same length and every byte matches; the loop stops
        /// at the first difference.
        /// </summary>
        internal static bool AreByteArraysIdentic(byte[] ba1, byte[] ba2)
        {
            bool result = (ba1.Length == ba2.Length);

            if (result)
            {
                for (int i = 0; i < ba1.Length; i++)
                {
                    if (ba1[i] != ba2[i])
                    {
                        result = false;
                        break;
                    }
                }
            }

            return result;
        }

        /// <summary>
        /// Writes each byte as two uppercase hex digits with no separator, so {0x0A, 0xFF} gives
        /// "0AFF".
        /// </summary>
        internal static string ToAsciiHex(IList<byte> data)
        {
            StringBuilder retVal = new StringBuilder(data.Count * 3);
            foreach (byte c in data)
            {
                retVal.Append(c.ToString("X2"));
            }
            return (retVal.ToString());
        }

        /// <summary>
        /// Inverse of ToAsciiHex: "0AFF" gives {0x0A, 0xFF}. An odd character count returns null,
        /// and a parse error is traced rather than rethrown.
        /// </summary>
        internal static byte[] ToBytes(string asciiHex)
        {
            int chars = asciiHex.Length;
            if (chars % 2 != 0)
            {
                return null;
            }

            byte[] result = null;
            try
            {
                result = new byte[chars / 2];

                for (int i = 0; i < chars; i += 2)
                {
                    result[i / 2] = Convert.ToByte(asciiHex.Substring(i, 2), 16);
                }
            }
            catch (Exception ex)
            {
                Trace.WriteLine(ex.ToString());
            }

            return result;
        }
        #endregion
    }

    /// <summary>
    /// Static key derivation shared by both Initialize overloads; every output is written into a
    /// PinnedByteArray that the caller supplies.
    /// </summary>
    class KeyGenerator
    {
        /// <summary>
        /// Throws CryptographyException unless sessionId and sessionStartDate are each exactly 4
        /// bytes. The 8-byte seed is the id followed by the start date; it stays pinned while in
        /// use and is zeroed in finally. A single Prf keyed by the master secret, with the label
        /// "key expansion", fills authKey first and dataKey second.
        /// </summary>
        public static void CalculateEncryptionKeys(PinnedByteArray masterSecret, byte[] sessionId, byte[] sessionStartDate, PinnedByteArray authKey, PinnedByteArray dataKey)
        {
            if (sessionId.Length != 4)
            {
                throw new CryptographyException("Array size, sessionId, must be 4 bytes.");
            }
            if (sessionStartDate.Length != 4)
            {
                throw new CryptographyException("Array size, sessionStartDate, must be 4 bytes.");
            }

            byte[] labelSeed = new byte[8];
            GCHandle handle = GCHandle.Alloc(labelSeed, GCHandleType.Pinned);
            try
            {
                sessionId.CopyTo(labelSeed, 0);
                sessionStartDate.CopyTo(labelSeed, 4);
                using (Prf prf = new Prf(masterSecret, Encoding.ASCII.GetBytes("key expansion"), labelSeed))
                {
                    prf.GetBytes(authKey);
                    prf.GetBytes(dataKey);
                }
            }
            finally
            {
                Array.Clear(labelSeed, 0, labelSeed.Length);
                handle.Free();
            }
        }

        /// <summary>
        /// A Prf keyed by the data key, with the label "data key" and the caller's random as seed,
        /// fills dataEncryptionKey. In MSR the random is the rB from the device's 0x02 message, and
        /// the same value later supplies the decryption IV.
        /// </summary>
        public static void CalculateDataEncryptionKey(PinnedByteArray dataKey, byte[] random, PinnedByteArray dataEncryptionKey)
        {
            using (Prf prf = new Prf(dataKey, Encoding.ASCII.GetBytes("data key"), random))
            {
                prf.GetBytes(dataEncryptionKey);
            }
        }
    }
}

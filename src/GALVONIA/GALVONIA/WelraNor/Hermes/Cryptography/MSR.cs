/*
 * Runs the host side of an authenticated MSR read as a state machine over command blocks. ReadMSR
 * or StartAuth sends a fresh host random, and the device answers with event 0x02.
 * AuthenticateDevice checks that event's hash with keys derived through MSRCryptoHelper and sends
 * the host hash back. Event 0x04 then delivers encrypted data in one or more packages, which are
 * joined and decrypted when the last one arrives; event 0x05 reports a failure code. Completed and
 * reported-failed reads raise ReadMSRFinished and return to WaitingForBeginRead, while an event
 * arriving in the wrong state resets the state and throws.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using HermesLogging;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.Cryptography.Crypto;
using GALVONIA.WelraNor.ProtocolLayer;

namespace GALVONIA.WelraNor.Hermes.Cryptography
{
    class MSR : MSRBase , IDisposable
    {
        #region (*) Internal states
        /// <summary>
        /// Progress of one read; only WaitingForBeginRead lets ReadMSR start another.
        /// </summary>
        protected enum ReadMSRStates
        {
            WaitingForBeginRead,
            WaitingForHHTAuthentication,
            WaitingForReadAfterFailedAuthenticationOfHHT,
            WaitingForReadAfterSuccessfullAuthenticationOfHHT,
            WaitingForSessionCreation
        }

        /// <summary>
        /// Flags carried in byte 1 of an 0x04 event: FIRST starts a new buffer, LAST triggers
        /// decryption, and BOTH marks a single-package transfer.
        /// </summary>
        protected enum MSRDataPackage : byte
        {
            NONE = 0,
            FIRST = 1,
            LAST = 2,
            BOTH = 3
        }
        #endregion

        protected ReadMSRStates _readMSRState;

        #region For timing issues
        /// <summary>
        /// Time the host hash was last sent, reported with each finish event; it is MinValue until
        /// the first host hash goes out.
        /// </summary>
        protected DateTime _hostAuthentication = DateTime.MinValue;
        #endregion

        #region (*) Creation and destruction
        /// <summary>
        /// Creates the crypto helper for the service's device; isBrokenClient selects the byte
        /// encoding used in key derivation and hashing.
        /// </summary>
        internal MSR(CryptographyService cryptography, bool isBrokenClient)
        {
            _cryptography = cryptography;
            _crypto = new MSRCryptoHelper(_cryptography, _cryptography.Device as ISol, isBrokenClient);
        }
        #endregion

        #region Private methods
        /// <summary>
        /// Sends the host-authentication value to the device.
        /// </summary>
        void HostAuthentication(ushort serialNumberHost, byte[] rB, byte[] hashHost)
        {
            // Layout: command byte 3, host serial low byte then high byte, rB (28 bytes) and the
            // 32-byte hash, 63 bytes in all; the send time is stored for the finish event.
            _hostAuthentication = DateTime.Now;

            List<byte> data = new List<byte>();
            data.Add(3);
            byte[] snr = new byte[]{ ByteUtils.LowByte(serialNumberHost), ByteUtils.HighByte(serialNumberHost) };
            data.AddRange(snr);
            data.AddRange(rB);
            data.AddRange(hashHost);

            SendCommandBlock(data.ToArray(), true);
        }

        /// <summary>
        /// Derives the keys from the stored master key and _rB, then checks the device hash. The
        /// host hash is sent whatever the outcome, and the returned state only decides how the next
        /// 0x04 event is treated. After a failed check the helper has already replaced its auth
        /// key, so the host hash is computed with that replacement.
        /// </summary>
        ReadMSRStates AuthenticateDevice(ushort snrDevice, ushort snrHost, byte[] rA, byte[] rB, byte[] hashHHT)
        {
            // _rB comes from the device's 0x02 message and equals rB here; it is not the random
            // generated when the read was started.
            _crypto.Initialize(_masterKey, _rB);

            bool auth = _crypto.CheckHash(snrDevice, snrHost, rA, rB, hashHHT);

            ReadMSRStates state = ((auth) ? ReadMSRStates.WaitingForReadAfterSuccessfullAuthenticationOfHHT : ReadMSRStates.WaitingForReadAfterFailedAuthenticationOfHHT);
            HostAuthentication(snrHost, rB, _crypto.GetHostHash(snrHost, rB));

            return state;
        }

        /// <summary>
        /// Resets before raising the event, so a handler can start a new read at once.
        /// </summary>
        void ReadMSRFailed(ReadMSRResult result)
        {
            ResetInternalState();
            OnReadMSRFinished(_cryptography.Device, new ReadMSRFinishedEventArgs(result, null, _hostAuthentication));
        }
        #endregion

        #region Protected methods
        /// <summary>
        /// Single exit for outgoing blocks; sensitive is set for blocks that carry randoms or
        /// hashes.
        /// </summary>
        protected sealed override void SendCommandBlock(byte[] commandData, bool sensitive)
        {
            _device.Commands.AddCMDBlock(3, 1, sensitive, ProtocolFactory.CreateCommand(commandData));
        }

        /// <summary>
        /// Clears the base state through Reset, then permits a new read.
        /// </summary>
        void ResetInternalState()
        {
            Reset();
            _readMSRState = ReadMSRStates.WaitingForBeginRead;
        }
        #endregion

        #region IMSR Member
        /// <summary>
        /// Refuses to start while a read is in progress. The master key is copied only when none is
        /// stored, so a different masterKey passed later is ignored. Sends [1, timeout, rB], 30
        /// bytes in all; this rB is not stored, because _rB is later taken from the device's 0x02
        /// message.
        /// </summary>
        public sealed override void ReadMSR(byte timeout, SecureByteArray masterKey)
        {
            if (_readMSRState != ReadMSRStates.WaitingForBeginRead)
            {
                throw new InvalidOperationException("A Read-MSR operation is in progress - cannot start a second one!");
            }

            if (_masterKey == null)
            {
                _masterKey = new SecureByteArray(masterKey);
            }

            byte[] rB = _cryptography.GenerateRandomNumber(CryptographyService.RANDOM_NUMBER_SIZE);
            byte[] cmd = new byte[1 + rB.Length + 1];
            cmd[0] = 1;
            cmd[1] = timeout;
            for (int i = 0; i < rB.Length; i++)
            {
                cmd[i + 2] = rB[i];
            }
            SendCommandBlock(cmd, true);
            _readMSRState = ReadMSRStates.WaitingForHHTAuthentication;
        }

        /// <summary>
        /// Sends the single byte 0x11 without the sensitive flag and leaves the state unchanged.
        /// </summary>
        public sealed override void StartReadMSR()
        {
            byte[] cmd = new byte[1];
            cmd[0] = 0x11;
            SendCommandBlock(cmd, false);
        }

        /// <summary>
        /// Like ReadMSR but with no timeout byte and no in-progress check: it sends [0x10, rB], 29
        /// bytes, and waits for authentication.
        /// </summary>
        public sealed override void StartAuth(SecureByteArray masterKey)
        {
            if (_masterKey == null)
            {
                _masterKey = new SecureByteArray(masterKey);
            }

            byte[] rB = _cryptography.GenerateRandomNumber(CryptographyService.RANDOM_NUMBER_SIZE);
            byte[] cmd = new byte[1 + rB.Length];
            cmd[0] = 0x10;
            for (int i = 0; i < rB.Length; i++)
            {
                cmd[i + 1] = rB[i];
            }
            SendCommandBlock(cmd, true);
            _readMSRState = ReadMSRStates.WaitingForHHTAuthentication;
        }
        #endregion

        #region Internal methods
        /// <summary>
        /// Dispatches on the event ID in byte 0; a null or empty block throws before any state
        /// changes.
        /// </summary>
        internal void HandleSubsystemCommand(IList<byte> commandData)
        {
            if (commandData == null || commandData.Count < 1)
            {
                throw new CryptographyException("MSR Subsystem: Missing event ID");
            }

            switch (commandData[0])
            {
                case 0x02:
                    if (_readMSRState != ReadMSRStates.WaitingForHHTAuthentication)
                    {
                        ResetInternalState();
                        throw new InvalidOperationException("Did not expect HHT-Authentication");
                    }
                    // After the ID come the device serial, the host serial, rA (28), rB (28) and
                    // the hash (32), read in that order through ind; a short block throws from
                    // GetBytesFromIList without resetting the state.
                    int ind = 1;
                    var serial = CommandBlock.GetUShort(commandData, ref ind);
                    var serialNumberHost = CommandBlock.GetUShort(commandData, ref ind);
                    _rA = _cryptography.GetBytesFromIList(commandData, CryptographyService.RANDOM_NUMBER_SIZE, "rA", ref ind);
                    _rB = _cryptography.GetBytesFromIList(commandData, CryptographyService.RANDOM_NUMBER_SIZE, "rB", ref ind);
                    var hash = _cryptography.GetBytesFromIList(commandData, CryptographyService.HASH_SIZE, "HHThash", ref ind);

                    _readMSRState = AuthenticateDevice(serial, serialNumberHost, _rA, _rB, hash);
                    break;

                case 0x04:
                    // After a failed device check, an 0x04 event ends the read with
                    // AuthenticationFailedOnDevice.
                    if (_readMSRState == ReadMSRStates.WaitingForReadAfterFailedAuthenticationOfHHT)
                    {
                        _readMSRState = ReadMSRStates.WaitingForBeginRead;
                        ReadMSRFailed(ReadMSRResult.AuthenticationFailedOnDevice);
                        break;
                    }
                    if (_readMSRState != ReadMSRStates.WaitingForReadAfterSuccessfullAuthenticationOfHHT)
                    {
                        ResetInternalState();
                        throw new InvalidOperationException("Did not expect Read Data now!");
                    }

                    // Byte 2 is the payload length n and bytes 3 to n+2 are the payload; with n =
                    // 16 the block needs at least 19 bytes.
                    if (commandData.Count < 3 || commandData.Count < commandData[2] + 3)
                    {
                        ResetInternalState();
                        throw new CryptographyException("MSR Subsystem: Not enough command-data for MSR data");
                    }

                    MSRDataPackage msrDataPackage = (MSRDataPackage)commandData[1];
                    // A FIRST flag discards any earlier partial data and starts a new buffer; a
                    // package without FIRST that arrives while no buffer exists is rejected.
                    if ((msrDataPackage & MSRDataPackage.FIRST) != 0)
                    {
                        _msrData = new List<byte>();
                    }
                    if (_msrData == null)
                    {
                        ResetInternalState();
                        throw new CryptographyException("MSR Subsystem: MSR data received without first package");
                    }
                    for (int i = 3; i < (commandData[2] + 3); i++)
                    {
                        _msrData.Add(commandData[i]);
                    }
                    if ((msrDataPackage & MSRDataPackage.LAST) != 0)
                    {
                        // Decrypts the joined packages using _rB as the IV source and resets the
                        // state; the decrypted data is disposed once the handlers return.
                        SecureMSRData msrData = new SecureMSRData(_crypto.DecryptData(_msrData.ToArray(), _rB));
                        ResetInternalState();

                        OnReadMSRFinished(_cryptography.Device, new ReadMSRFinishedEventArgs(ReadMSRResult.Successfull, msrData, _hostAuthentication));
                        msrData.Dispose();
                    }

                    break;

                case 0x5:
                    if (commandData.Count < 2)
                    {
                        ResetInternalState();
                        throw new CryptographyException("MSR Subsystem: Not enough command-data for read result");
                    }
                    // Byte 1 is cast directly to ReadMSRResult and reported as the outcome.
                    _readMSRState = ReadMSRStates.WaitingForBeginRead;
                    ReadMSRFailed((ReadMSRResult)commandData[1]);

                    break;

                default:
                    throw new CryptographyException("MSR Subsystem: Invalid event ID " + commandData[0]);
            }
        }

        /// <summary>
        /// Raises the finish event inside an EventLogger scope named "MSR"/"ReadMSRFinished".
        /// </summary>
        private void OnReadMSRFinished(ReadMSRFinishedEventArgs eventArgs)
        {
            using (EventLogger.EventScope("MSR", "ReadMSRFinished"))
            {
                OnReadMSRFinished(_cryptography.Device, eventArgs);
            }
        }
        #endregion
    }
}

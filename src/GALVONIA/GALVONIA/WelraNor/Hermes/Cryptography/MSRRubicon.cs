/*
 * Runs the MSR read handshake over device command blocks. Callers start it with ReadMSR, or with
 * StartAuth followed by StartReadMSR, and the device's replies come back through
 * HandleSubsystemCommand, which moves the same state forward. When no valid session exists, one is
 * created first. The host then sends 28 random bytes, checks the device's hash, and answers with
 * its own hash; only after the device confirms does the read command go out. Track data arrives
 * encrypted, is decrypted with the device random rB, and is reported through ReadMSRFinished
 * together with the session start time. _readRequest and _authenticationState are shared between
 * caller threads and the reply handler, and they are set under _readOrAuthenticationStateLock.
 */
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
    internal class MSRRubicon : MSRBase, IDisposable
    {
        private static NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.WelraNor.Hermes.Cryptography.MSRRubicon");

        /// <summary>
        /// A new session replaces this one on each CreateEncryptedSession. Its start time stamps
        /// every ReadMSRFinished event, and it is handed to the crypto helper before the hash
        /// check.
        /// </summary>
        private RubiconMSRSession _rubiconMsrSession;
        /// <summary>
        /// Records which read is waiting on authentication. TIMEOUT, set by ReadMSR, ends in
        /// BeginRead; REGULAR, set by StartReadMSR, ends in the unencrypted start command; NONE
        /// lets a new read begin.
        /// </summary>
        private ReadRequest _readRequest;
        private AuthenticationState _authenticationState;
        private object _readOrAuthenticationStateLock;

        /// <summary>
        /// Held from ReadMSR until BeginRead sends it, then set back to 0.
        /// </summary>
        private byte _timeout;

        /// <summary>
        /// isBrokenClient is only passed on to the crypto helper.
        /// </summary>
        internal MSRRubicon(CryptographyService cryptography, bool isBrokenClient)
        {
            this._cryptography = cryptography;
            _crypto = new MSRCryptoHelper(_cryptography, _cryptography.Device as ISol, isBrokenClient);

            _readOrAuthenticationStateLock = new object();
            this._readRequest = ReadRequest.NONE;
            this._authenticationState = AuthenticationState.NONE;

            _logger.Debug("MSRRubicon created");
        }
        #region IMSR functions

        public sealed override void ReadMSR(byte timeout, SecureByteArray masterKey)
        {
            _logger.Debug("ReadMSR called, timeout " + timeout);
            // Only one read may be outstanding, and the check and the set share the lock so two
            // callers cannot both pass.
            lock (_readOrAuthenticationStateLock)
            {
                if (_readRequest != ReadRequest.NONE)
                {
                    throw new InvalidOperationException("A Read-MSR operation is in progress - cannot start a second one!");
                }
                _readRequest = ReadRequest.TIMEOUT;
            }
            _timeout = timeout;
            // A key that is already held is kept. Reset disposes it and clears the field, so after
            // a reset the next call copies the new key.
            if (_masterKey == null)
            {
                _masterKey = new SecureByteArray(masterKey);
            }
            // This calls the private StartAuth directly, skipping the state check of the public
            // overload; the handshake then proceeds through replies 6, 2 and 3.
            StartAuth();
        }

        public sealed override void StartReadMSR()
        {
            _logger.Debug("StartReadMSR called, auth state: " + _authenticationState);
            lock (_readOrAuthenticationStateLock)
            {
                if (_readRequest != ReadRequest.NONE)
                {
                    throw new InvalidOperationException("A Read-MSR operation is in progress - cannot start a second one!");
                }
                // While the handshake is still running, only the request is recorded. Reply 3
                // clears it and calls back here to send the start command.
                if (_authenticationState == AuthenticationState.NONE)
                {
                    throw new InvalidOperationException("Run StartAuth first before you call StartReadMSR!");
                }
                else if (_authenticationState == AuthenticationState.AUTHENTICATION_PENDING ||
                    _authenticationState == AuthenticationState.AUTHENTICATION_CREATING_SESSION)
                {
                    _readRequest = ReadRequest.REGULAR;
                }
                else // Authenticated
                {
                    _readRequest = ReadRequest.REGULAR;
                    // When already authenticated, the start command is sent at once and without
                    // encryption.
                    SendCommandBlock(new byte[] { 17 }, false);
                }
            }
        }

        public sealed override void StartAuth(SecureByteArray masterKey)
        {
            _logger.Debug("StartAuth called");
            if (masterKey == null)
            {
                throw new ArgumentNullException("masterKey");
            }
            lock (_readOrAuthenticationStateLock)
            {
                _logger.Debug("StartAuth: state=" + _authenticationState);
                // Returns silently while a handshake is pending or done. CREATING_SESSION is let
                // through so that reply 6 can re-enter here once the session id has arrived.
                if (_authenticationState != AuthenticationState.NONE &&
                    _authenticationState != AuthenticationState.AUTHENTICATION_CREATING_SESSION)
                {
                    return;
                }
                _authenticationState = AuthenticationState.AUTHENTICATION_PENDING;
            }
            if (_masterKey == null)
            {
                _masterKey = new SecureByteArray(masterKey);
            }

            StartAuth();
        }
        #endregion

        protected sealed override void SendCommandBlock(byte[] commandData, bool sensitive)
        {
            _device.Commands.AddCMDBlock(3, 2, sensitive, GALVONIA.WelraNor.ProtocolLayer.ProtocolFactory.CreateCommand(commandData));
        }

        private void CreateEncryptedSession()
        {
            _logger.Debug("CreateEncryptedSession called");
            // The start time is whole seconds since the Unix epoch in UTC, truncated to int.
            _rubiconMsrSession = new RubiconMSRSession((int)(DateTime.UtcNow.Subtract(new DateTime(1970, 1, 1))).TotalSeconds);
            List<byte> data = new List<byte>();
            data.Add(20);
            CommandBlock.AddInt32(_rubiconMsrSession.SessionStartTime, data);
            // Sent encrypted; the device answers with reply 6, which carries the session id.
            SendCommandBlock(data.ToArray(), true);
        }

        private void AuthenticateDevice(byte[] snrDevice, byte[] randomA, byte[] randomB, byte[] hashHHT)
        {
            _logger.Debug("AuthenticateDevice called");
            // rB from reply 2 and the current session are given to the helper before the hash is
            // checked.
            this._crypto.Initialize(_masterKey, _rB, _rubiconMsrSession);
            if (!this._crypto.CheckHashRubicon(snrDevice, randomA, randomB, hashHHT))
            {
                // The pending read is captured before the reset clears it, so the failure event is
                // raised only when a read was actually requested.
                bool readPending = _readRequest != ReadRequest.NONE;
                ResetReadAuthenticationState();
                if (readPending)
                {
                    ReadMSRFailed(ReadMSRResult.AuthenticationFailedOnDevice);
                }
                return;
            }
            // The answer sends rB back together with the host hash, and the device confirms with
            // reply 3.
            byte[] mHostHash = this._crypto.GetHostHash(0, randomB);
            List<byte> dataToSend = new List<byte>();
            dataToSend.Add(3);
            dataToSend.AddRange(randomB);
            dataToSend.AddRange(mHostHash);
            SendCommandBlock(dataToSend.ToArray(), true);
        }

        private void ReadMSRFailed(ReadMSRResult result)
        {
            // Reset disposes the master key and clears rA, rB and the collected data before the
            // handlers run. The event carries no data, only the session start time converted to
            // local time.
            this.Reset();
            OnReadMSRFinished(this._cryptography.Device, new ReadMSRFinishedEventArgs(result, null, new DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc).AddSeconds(_rubiconMsrSession.SessionStartTime).ToLocalTime()));
        }

        private void SetReadRequest(ReadRequest request)
        {
            lock (_readOrAuthenticationStateLock)
            {
                _readRequest = request;
            }
        }

        private void ResetReadAuthenticationState()
        {
            lock (_readOrAuthenticationStateLock)
            {
                _readRequest = ReadRequest.NONE;
                _authenticationState = AuthenticationState.NONE;
            }
        }

        private void StartAuth()
        {
            // With no session, or an invalidated one, a session is created first. Reply 6 later
            // calls the public StartAuth, which comes back here with a valid session.
            if (_rubiconMsrSession == null || !_rubiconMsrSession.IsValid)
            {
                _logger.Debug("StartAuth(), but we have no session");
                _authenticationState = AuthenticationState.AUTHENTICATION_CREATING_SESSION;
                CreateEncryptedSession();
            }
            else
            {
                // Otherwise sends command 16 followed by 28 fresh random bytes, encrypted, 29
                // bytes in all.
                byte[] rA = _cryptography.GenerateRandomNumber(28);
                byte[] dataToSend = new byte[rA.Length + 1];
                dataToSend[0] = 16;
                for (int i = 0; i < rA.Length; i++)
                {
                    dataToSend[i + 1] = rA[i];
                }
                _logger.Debug("StartAuth, sending auth data");
                SendCommandBlock(dataToSend, true);
            }
        }

        private void BeginRead()
        {
            _logger.Debug("MSR BeginRead()");
            // The timeout is used only once. The authentication state goes back to NONE, so the
            // next read has to authenticate again.
            SendCommandBlock(new byte[] { 1, _timeout }, true);
            _timeout = 0;
            lock (_readOrAuthenticationStateLock)
            {
                _authenticationState = AuthenticationState.NONE;
            }
        }

        private void AddRubiconMSRTrack(SecureByteArray target, byte[] encryptedTrack)
        {
            // An empty encrypted track is written as a single 0 length byte.
            if (encryptedTrack.Length != 0)
            {
                SecureByteArray decryptedData = this._crypto.DecryptData(encryptedTrack, _rB);
                int trackLength = decryptedData.Length;
                // Byte 0 of the decrypted track is skipped, and the track ends before the first
                // 0x3F after it, or at the end of the buffer. For example, decrypted {x, a, b,
                // 0x3F, y} gives trackLength 3 and writes 2, a, b.
                for (int j = 1; j < decryptedData.Length; j++)
                {
                    if (decryptedData[j] == 0x3F)
                    {
                        trackLength = j;
                        break;
                    }
                }
                target.AddByte((byte)(trackLength - 1));
                for (int j = 1; j < trackLength; j++)
                {
                    target.AddByte(decryptedData[j]);
                    // Each copied byte is zeroed in the decrypted buffer; bytes from the 0x3F
                    // onward are left as they are.
                    decryptedData[j] = 0;
                }
            }
            else
            {
                target.AddByte(0);
            }
        }

        private void DecodeData(IList<byte> commandData)
        {
            // After the event byte come three length-prefixed encrypted tracks in the order 1, 2,
            // 3. GetBytesFromIList moves pos past each field.
            int pos = 1;
            int len1 = _cryptography.GetBytesFromIList(commandData, 1, "track1Len", ref pos)[0];
            byte[] track1 = _cryptography.GetBytesFromIList(commandData, len1, "track1", ref pos);
            int len2 = _cryptography.GetBytesFromIList(commandData, 1, "track2Len", ref pos)[0];
            byte[] track2 = _cryptography.GetBytesFromIList(commandData, len2, "track2", ref pos);
            int len3 = _cryptography.GetBytesFromIList(commandData, 1, "track3Len", ref pos)[0];
            byte[] track3 = _cryptography.GetBytesFromIList(commandData, len3, "track3", ref pos);

            // The output uses the same length-prefixed layout, with each track decrypted and
            // trimmed.
            SecureByteArray logData = new SecureByteArray(0);

            AddRubiconMSRTrack(logData, track1);
            AddRubiconMSRTrack(logData, track2);
            AddRubiconMSRTrack(logData, track3);

            OnReadMSRFinished(this._cryptography.Device, new ReadMSRFinishedEventArgs(ReadMSRResult.Successfull, new SecureMSRData(logData), new DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc).AddSeconds(this._rubiconMsrSession.SessionStartTime).ToLocalTime()));

            // logData is disposed as soon as the event handlers have returned.
            logData.Dispose();
        }

        internal void HandleSubsystemCommand(IList<byte> commandData)
        {
            const int HHT_RANDOM_POS = 33;
            byte cmd = commandData[0];
            switch (cmd)
            {
                case 2:
                    {
                        _logger.Debug("HHT auth");
                        int pos = 1;
                        byte snrLen = _cryptography.GetBytesFromIList(commandData, 1, "snrHHTLen", ref pos)[0];
                        byte[] snrDevice = _cryptography.GetBytesFromIList(commandData, snrLen, "snrHHT", ref pos);
                        // This puts rA at index 34 for any snrLen. After the serial, pos is 2 +
                        // snrLen, and adding 33 - (1 + snrLen) gives 34; for example, snrLen 8
                        // gives 10 + 24. rB then follows at 62 and the hash at 90.
                        pos += HHT_RANDOM_POS - (1 + snrLen);
                        _rA = _cryptography.GetBytesFromIList(commandData, 28, "rA", ref pos);
                        _rB = _cryptography.GetBytesFromIList(commandData, 28, "rB", ref pos);
                        byte[] hhtHash = _cryptography.GetBytesFromIList(commandData, 32, "HHThash", ref pos);
                        this.AuthenticateDevice(
                            snrDevice,
                            _rA,
                            _rB,
                            hhtHash);
                    }
                    break;
                case 3:
                    {
                        _logger.Debug("Host auth");
                        lock (_readOrAuthenticationStateLock)
                        {
                            // Reply 3 means the device accepted the host hash.
                            _authenticationState = AuthenticationState.AUTHENTICATED;
                        }
                        switch (_readRequest)
                        {
                            case ReadRequest.TIMEOUT:
                                _readRequest = ReadRequest.NONE;
                                BeginRead();
                                break;
                            case ReadRequest.REGULAR:
                                // The request is cleared first because StartReadMSR throws while
                                // one is set; StartReadMSR then records REGULAR again and sends
                                // the start command.
                                _readRequest = ReadRequest.NONE;
                                StartReadMSR();
                                break;
                            default:
                                _logger.Debug("Host auth done, but no pending read request");
                                break;
                        }
                    }
                    break;
                case 4:
                    _logger.Debug("Read data");
                    // State is cleared before the event is raised, so handlers may start a new
                    // read.
                    ResetReadAuthenticationState();
                    DecodeData(commandData);
                    break;
                case 5:
                    {
                        _logger.Debug("Read error");
                        ResetReadAuthenticationState();
                        // Byte 1 is the device's failure code, cast directly to ReadMSRResult.
                        ReadMSRResult result = (ReadMSRResult)commandData[1];
                        this.ReadMSRFailed(result);
                    }
                    break;
                case 6:
                    _logger.Debug("Encrypted session created");
                    // Setting the id marks the session valid. StartAuth then passes its state
                    // check from NONE or CREATING_SESSION and sends the random bytes.
                    _rubiconMsrSession.SessionId = CommandBlock.GetInt32(commandData, 1);
                    StartAuth(this._masterKey);
                    break;
                case 7:
                    _logger.Debug("Encrypted session invalidated");
                    _rubiconMsrSession.InvalidateSession();
                    lock (_readOrAuthenticationStateLock)
                    {
                        _authenticationState = AuthenticationState.NONE;
                    }
                    // A pending read survives invalidation: a new session is created, and reply 6
                    // restarts authentication.
                    if (_readRequest != ReadRequest.NONE)
                    {
                        CreateEncryptedSession();
                    }
                    break;
                default:
                    // Any other event id is rejected.
                    throw new CryptographyException("MSR Subsystem: Invalid event ID " + (byte)commandData[0]);
            }
        }

        private enum ReadRequest
        {
            NONE,
            TIMEOUT,
            REGULAR,
        }

        /// <summary>
        /// AUTHENTICATED lasts until BeginRead, reply 4, 5 or 7, or a failed hash check sets the
        /// state back to NONE.
        /// </summary>
        private enum AuthenticationState
        {
            NONE,
            AUTHENTICATION_CREATING_SESSION,
            AUTHENTICATION_PENDING,
            AUTHENTICATED,
        }
    }
}

/*
 * Runs the host side of a master secret renewal with a handheld. It holds a 48-byte premaster
 * secret, a random rA and an RSA key pair, and at the end derives a 48-byte master secret from the
 * premaster secret, rA and the handheld's rB. In the command path InitiateMasterSecretRenewal
 * queues the public key with rA. HandleCommand then takes rB and the RSA-encrypted temporary key
 * with rA, and answers with the premaster secret AES-encrypted under that key; a result event ends
 * the exchange. The cradle path runs the same exchange within one call over the cradle's REST
 * interface. HandleCommand relies on the state a previous InitiateMasterSecretRenewal set.
 */
using System;
using System.Text;
using System.Collections.Generic;
using GALVONIA.WelraNor.ProtocolLayer;
using System.Security.Cryptography;
using GALVONIA.WelraNor.Hermes.Cryptography.Crypto;
using GALVONIA.WelraNor.Devices.Galvonia7;
using GALVONIA.WelraNor.Devices;

namespace GALVONIA.WelraNor.Hermes.Cryptography
{
    internal class MasterKeyEstablishment
    {
        /// <summary>
        /// The remote pub path
        /// </summary>
        private const string remotePubPath = "exPubKey";

        /// <summary>
        /// Renewal is refused unless this is true.
        /// </summary>
        private bool _ethernet;
        private ISol _device;

        public CryptographyService _service;

        /// <summary>
        /// The caller's 48-byte secret, stored at the start of each renewal and used for the
        /// encryption and the final derivation.
        /// </summary>
        private SecureByteArray _premasterSecret;
        /// <summary>
        /// 28 random host bytes, sent with the public key and expected back inside the encrypted
        /// reply; _rB holds the 28 bytes received in return.
        /// </summary>
        private byte[] _rA;
        private byte[] _rB;
        /// <summary>
        /// Gathers the encrypted parts of a multi-part reply between its first and last message.
        /// </summary>
        private List<byte> _tempKeyAndrA;
        /// <summary>
        /// The premaster secret encrypted under the temporary key; it stays null when the decrypted
        /// rA differs, and is disposed and set back to null once sent.
        /// </summary>
        private SecureByteArray _decodedPreMasterSecret;
        /// <summary>
        /// Reused while not null and dropped after a result event, so the next renewal creates a
        /// new key pair.
        /// </summary>
        private RSACryptoServiceProvider RSA;
        private RSAParameters RSAKeyInfo;
        /// <summary>
        /// Tracks the step of the command path; the cradle path leaves it unchanged.
        /// </summary>
        private KeyEstablishmentStates _state;

        internal MasterKeyEstablishment(CryptographyService service, ISol device, bool ethernet)
        {
            this._service = service;
            this._device = device;
            this._ethernet = ethernet;
        }

        /// <summary>
        /// Initiates the master secret renewal.
        /// </summary>
        /// <param name="premasterSecret">The premaster secret.</param>
        /// <exception cref="GALVONIA.WelraNor.Exceptions.CryptographyException">Master secret establishemnt process is available only when in docking station.</exception>
        /// <exception cref="System.ArgumentException"></exception>
        internal void InitiateMasterSecretRenewal(SecureByteArray premasterSecret)
        {
            // Checked first, so a refused renewal changes nothing.
            if (!_ethernet)
            {
                throw new GALVONIA.WelraNor.Exceptions.CryptographyException("Master secret establishemnt process is available only when in docking station.");
            }
            if (premasterSecret.Length != 48)
            {
                throw new ArgumentException("Pre Master Secret wrong size, should be: " + 48);
            }
            this._premasterSecret = new SecureByteArray(premasterSecret);
            // A new rA on every renewal, so a reply to an earlier renewal fails the rA check.
            this._rA = this._service.GenerateRandomNumber(28);
            const int G2_MSG_SIZE = 233;
            // Cradle path, taken only for a SolDevice with secure renewal both enabled and
            // available; it finishes inside this call and reports through the service's handler.
            if (_device is GALVONIA.WelraNor.Devices.Hermes.SolDevice && ((GALVONIA.WelraNor.Devices.Hermes.SolDevice)_device).IsOm7SecureMSREnabled && ((GALVONIA.WelraNor.Devices.Hermes.SolDevice)_device).IsOm7SecureMSRAvailable)
            {
                RubiconMasterSecretRenewal();
            }
            else
            {
                // Devices from version 1.9 get a 2048-bit key sent in pieces; older ones get a
                // 1024-bit key in one message.
                if (_device.Version >= new Version(1, 9))
                {
                    if (this.RSA == null)
                    {
                        this.RSA = new RSACryptoServiceProvider(2048);
                        this.RSAKeyInfo = this.RSA.ExportParameters(false);
                    }
                    int restModLength = RSAKeyInfo.Modulus.Length;
                    // Each pass sends one message of at most 233 bytes. With a 256-byte modulus
                    // and a 3-byte exponent, the first holds 34 header bytes, the length byte and
                    // 198 modulus bytes; the second holds 2 header bytes, the length byte and the
                    // last 58.
                    while (restModLength > 0)
                    {
                        List<byte> data = new List<byte>();
                        data.Add(4);
                        // The first message is known by no modulus byte having been sent yet; only
                        // it carries rA and the exponent.
                        if (restModLength == RSAKeyInfo.Modulus.Length) // first G2 message - we have not sent a single byte of modulus!
                        {
                            data.Add(1);    // isFirstPart
                            data.AddRange(this._rA);
                            data.Add((byte)this.RSAKeyInfo.Exponent.Length);
                            data.AddRange(this.RSAKeyInfo.Exponent);
                        }
                        else            // second, third... G2 message
                        {
                            data.Add(0);    //!isFirstPart
                        }
                        // Room left for modulus bytes after the header and the slice's own length
                        // byte.
                        int modSliceLen = (G2_MSG_SIZE - data.Count - 1);    // 1 = size of message length byte
                        if (restModLength < modSliceLen)
                        {
                            modSliceLen = restModLength;
                        }
                        byte[] modSlice = new byte[modSliceLen];
                        data.Add((byte)modSliceLen);  // message length
                        Array.Copy(RSAKeyInfo.Modulus, RSAKeyInfo.Modulus.Length - restModLength, modSlice, 0, modSliceLen);
                        restModLength -= modSliceLen;
                        if (restModLength == 0) // last G2 message - we sent all modulus bytes!
                        {
                            // In the flags byte, bit 0 marks the first part and bit 1 the last, so
                            // a modulus that fits one message gives 3.
                            data[1] |= 2;    // isLastPart
                        }
                        data.AddRange(modSlice);
                        // Only queued on the device's command list; it leaves with the device's
                        // next transmit.
                        this._device.Commands.AddCMDBlock(3, 0, true, WelraNor.ProtocolLayer.ProtocolFactory.CreateCommand(data));
                    }
                }
                else    // version < 1.9 - single block modulus
                {
                    if (this.RSA == null)
                    {
                        this.RSA = new RSACryptoServiceProvider(1024);
                        this.RSAKeyInfo = this.RSA.ExportParameters(false);
                    }
                    List<byte> data = new List<byte>();
                    data.Add(1);
                    data.AddRange(this._rA);
                    // The older format has no modulus length byte: for a 1024-bit key, 128 modulus
                    // bytes sit between rA and the exponent length.
                    data.AddRange(this.RSAKeyInfo.Modulus);
                    data.Add((byte)this.RSAKeyInfo.Exponent.Length);
                    data.AddRange(this.RSAKeyInfo.Exponent);
                    this._device.Commands.AddCMDBlock(3, 0, true, WelraNor.ProtocolLayer.ProtocolFactory.CreateCommand(data));
                }
                // Both command-path variants now wait for the handheld's event 2 or 5.
                this._state = KeyEstablishmentStates.WaitingForTemporaryKey;
            }
        }

        /// <summary>
        /// Gets the index of the NIC having the same IPv4 address, but on the other hand being able to connect an IPv6 address. It will return the index
        /// essentially, or -1 if none found.
        /// The source: http://stackoverflow.com/a/9682571/163950
        /// The C equivalent, the index of an adapter: http://linux.die.net/man/3/if_nametoindex
        /// </summary>
        /// <param name="addr"></param>
        /// <returns></returns>
        private static long GetNicIndexForSourceIPv4(System.Net.IPAddress addr)
        {
            // For each interface it notes the scope id of its last IPv6 link-local address and
            // whether any address equals addr. The first interface holding addr returns that scope
            // id, or -1 if it has no link-local address.
            foreach (System.Net.NetworkInformation.NetworkInterface n in System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces())
            {
                bool found = false;
                long ret = -1;
                foreach (System.Net.NetworkInformation.UnicastIPAddressInformation test in n.GetIPProperties().UnicastAddresses)
                {
                    if (test.Address.IsIPv6LinkLocal)
                    {
                        ret = test.Address.ScopeId;
                    }
                    else if (test.Address.Equals(addr))
                    {
                        found = true;
                    }
                }
                if (found)
                {
                    return ret;
                }
            }
            return -1;
        }

        private void RubiconMasterSecretRenewal()
        {
            #region Get IP address of cradle and handheld slot index

            // Asks the cradle, reached at the handheld's address, for its IPv6 address and the
            // handheld's slot.
            string ipAddress = String.Empty;
            int cradleSlot = -1;
            System.Net.IPAddress localEndpointAddress = null;
            var destEndpointAddress = (_service.Device as GALVONIA.WelraNor.Devices.Hermes.HermesDevice).IPAddress;
            // Up to 15 attempts, one second apart. An error reply throws at once, so only a
            // successful reply with an empty address leads to another try.
            for (int i = 0; i < 15 && String.IsNullOrEmpty(ipAddress); i++)
            {
                if (i > 0)
                    System.Threading.Thread.Sleep(1000);
                using (RubiconChannel rubiconChannel = new RubiconChannel(destEndpointAddress))
                {
                    var client = new RubiconApiModel(rubiconChannel);
                    var rc = client.GetCradleInfo();
                    if (!rc.Result.Error)
                    {
                        ipAddress = rc.Ipv6address;
                        cradleSlot = rc.Slot;
                        // The local address used to reach the cradle selects the interface whose
                        // scope id goes into the IPv6 text below.
                        localEndpointAddress = rubiconChannel.GetLocalEndpoint().Address;
                    }
                    else
                    {
                        throw new InvalidOperationException("Could not get cradle IP address! (" + rc.Result.ErrorText + ")");
                    }
                }
            }
            if (String.IsNullOrEmpty(ipAddress))
                throw new ArgumentException("Empty IP address acquired!");

            long nicIdx = GetNicIndexForSourceIPv4(localEndpointAddress);
            if (nicIdx == -1)
                throw new ArgumentException("Cannot determine correct interface to talk to the cradle");

            // Builds a bracketed, scoped IPv6 literal of the form [address%index]; Init receives
            // this text, not the parsed address.
            ipAddress = "[" + ipAddress + "%" + nicIdx + "]";
            System.Net.IPAddress ipAddr = System.Net.IPAddress.Parse(ipAddress);

            // Only slots 0 to 4 are accepted.
            if (cradleSlot < 0 || cradleSlot > 4)
                throw new ArgumentException("Invalid cradle slot number!");

            #endregion

            #region Initialize master key establishment process on the cradle

            // A new 2048-bit key pair on every cradle renewal, whatever key the command path
            // keeps.
            this.RSA = new RSACryptoServiceProvider(2048);
            this.RSAKeyInfo = this.RSA.ExportParameters(false);
            var stringSB = new StringBuilder();
            stringSB.AppendLine("RSA");
            stringSB.Append("Modulus=");
            stringSB.AppendLine(MSRCryptoHelper.ToAsciiHex(RSAKeyInfo.Modulus));
            stringSB.Append("Exponent=");
            stringSB.AppendLine(MSRCryptoHelper.ToAsciiHex(RSAKeyInfo.Exponent));

            var restApi = new RubiconMasterKeyEstablishment.RubiconRest();
            if (restApi.Init(ipAddress))
            {
                // The public key goes up as text: a line RSA, then the modulus and exponent in hex
                // on lines starting Modulus= and Exponent=.
                RubiconMasterKeyEstablishment.PutStringResult putStringResult = restApi.PutString(stringSB.ToString(), MasterKeyEstablishment.remotePubPath);
                if (putStringResult.error != null)
                    throw new InvalidOperationException("Could not upload public key to cradle!");

                // The request names the slot and passes rA as hex, the stored key's path and the
                // MD5 hash the upload returned.
                RubiconMasterKeyEstablishment.PMSExchangeParameters pmsParams = restApi.Slots[cradleSlot].GetPmsExchangeParameters(MSRCryptoHelper.ToAsciiHex(_rA), MasterKeyEstablishment.remotePubPath, putStringResult.md5Hash);
                // A null result fails, and so does an error text other than OK; a null error text
                // counts as success.
                if (pmsParams == null || (pmsParams.error != null && !pmsParams.error.Equals("OK")))
                    throw new InvalidOperationException("Could not acquire pre-master secret parameters from the handheld!");

                byte[] premasterSecretBytes = new byte[48];
                System.Security.Cryptography.RandomNumberGenerator.Create().GetBytes(premasterSecretBytes);

                this._rB = pmsParams.GetRBValue();
                // Same decryption and rA check as the command path; a mismatch leaves
                // _decodedPreMasterSecret null, which throws just below.
                this.DecodePreMasterSecret(pmsParams.GetEncTempKeyAndrAValue());
                if (this._decodedPreMasterSecret == null)
                {
                    throw new GALVONIA.WelraNor.Exceptions.CryptographyException("Could not decode pre-master secret!");
                }
                RubiconMasterKeyEstablishment.PutPmsResult putPmsResult = restApi.Slots[cradleSlot].PutPreMasterSecret(this._decodedPreMasterSecret);
                // clear SecureByteArray
                this._decodedPreMasterSecret.Dispose();
                this._decodedPreMasterSecret = null;
                // Here, unlike the parameter request, only an error text of exactly OK counts as
                // success; a null or empty one fails.
                if (String.IsNullOrEmpty(putPmsResult.error) || putPmsResult.error != "OK")
                    throw new System.InvalidOperationException("Could not load pre-master secret to cradle on IP address: " + ipAddress);

                // The result is delivered through the service's handler, not returned.
                MasterSecretRenewalFinishedEventArgs args = this.CalculateMasterSecret();
                this._service.CallMSRenewalFinishedHandler(args);
            }
            else
            {
                throw new System.InvalidOperationException("Could not connect to cradle on IP address: " + ipAddress);
            }

            #endregion
        }

        /// <summary>
        /// Dispatches on the event byte. A result comes back only when the exchange ends, by
        /// distrust or by the result event; null means it continues.
        /// </summary>
        internal MasterSecretRenewalFinishedEventArgs HandleCommand(IList<byte> commandData)
        {
            MasterSecretRenewalFinishedEventArgs finishedArgs = null;
            byte cmd = commandData[0];
            switch (cmd)
            {
                case 2:
                    {
                        // Event 2 after its id byte: rB (28 bytes), a one-byte length, then that
                        // many encrypted bytes.
                        int pos = 1;
                        this._rB = _service.GetBytesFromIList(commandData, 28, "rB", ref pos);
                        byte encTempKeyRALengh = _service.GetBytesFromIList(commandData, 1, "encLen", ref pos)[0];
                        byte[] encTempKeyRA = _service.GetBytesFromIList(commandData, encTempKeyRALengh, "temp Key and rA", ref pos);
                        this._state = this.RetreiveTemporaryKey(encTempKeyRA);
                        // Distrust ends the exchange: the caller gets ClientNotTrusted and the
                        // state returns to waiting for a renewal.
                        if (this._state == KeyEstablishmentStates.ErrorCannotTrustCLient)
                        {
                            finishedArgs = new MasterSecretRenewalFinishedEventArgs(MasterSecretRenewalResult.ClientNotTrusted, null);
                            this._state = KeyEstablishmentStates.WaitingForRenewalProcess;
                        }
                    }
                    break;
                case 5:
                    {
                        // Event 5 brings the encrypted reply in parts. Mode bit 0 marks the first
                        // part, which also carries rB and starts a new buffer; bit 1 marks the
                        // last. A one-byte length caps each part at 255 bytes, below the 256-byte
                        // ciphertext of a 2048-bit key.
                        int pos = 1;
                        byte modeByte = _service.GetBytesFromIList(commandData, 1, "mode", ref pos)[0];
                        if ((modeByte & 0x01) != 0)
                        {   // the 1st partial message
                            this._tempKeyAndrA = new List<byte>();
                            this._rB = _service.GetBytesFromIList(commandData, 28, "rB", ref pos);
                        }
                        byte encTempKeyRALengh = _service.GetBytesFromIList(commandData, 1, "encLen", ref pos)[0];
                        byte[] encTempKeyRA = _service.GetBytesFromIList(commandData, encTempKeyRALengh, "temp Key and rA", ref pos);
                        this._tempKeyAndrA.AddRange(encTempKeyRA);
                        if ((modeByte & 0x02) != 0)
                        {   // the last partial message
                            this._state = this.RetreiveTemporaryKey(this._tempKeyAndrA.ToArray());
                            if (this._state == KeyEstablishmentStates.ErrorCannotTrustCLient)
                            {
                                finishedArgs = new MasterSecretRenewalFinishedEventArgs(MasterSecretRenewalResult.ClientNotTrusted, null);
                                this._state = KeyEstablishmentStates.WaitingForRenewalProcess;
                            }
                            // The buffer is dropped after the last part, whatever the decryption
                            // gave.
                            _tempKeyAndrA = null;
                        }
                    }
                    break;
                case 4:
                    // Event 4 brings the handheld's result: 0x01 computes the master secret, and
                    // any other value gives ErrorOnClient.
                    if (commandData[1] == 0x01)
                    {
                        finishedArgs = this.CalculateMasterSecret();
                    }
                    else
                    {
                        finishedArgs = new MasterSecretRenewalFinishedEventArgs(MasterSecretRenewalResult.ErrorOnClient, null);
                    }
                    // Dropped on either outcome, so the next renewal creates a new key pair.
                    this.RSA = null;
                    break;
                default:
                    throw new GALVONIA.WelraNor.Exceptions.CryptographyException("MSR Subsystem: Invalid event ID " + (byte)commandData[0]);
            }
            return finishedArgs;
        }

        /// <summary>
        /// Returns ErrorCannotTrustCLient when decryption produced nothing. Otherwise it queues
        /// event 3: id byte, length byte, then the encrypted premaster secret. 48 bytes encrypt to
        /// 64, making a 66-byte message.
        /// </summary>
        private KeyEstablishmentStates RetreiveTemporaryKey(byte[] tempKeyAndRA)
        {
            this.DecodePreMasterSecret(tempKeyAndRA);
            if (this._decodedPreMasterSecret == null || this._decodedPreMasterSecret.Length == 0)
            {
                return KeyEstablishmentStates.ErrorCannotTrustCLient;
            }
            byte[] dataToSend = new byte[this._decodedPreMasterSecret.Length + 1 + 1];
            dataToSend[0] = 3;
            dataToSend[1] = (byte)this._decodedPreMasterSecret.Length;
            for (int i = 0; i < this._decodedPreMasterSecret.Length; i++)
            {
                dataToSend[i + 2] = this._decodedPreMasterSecret.GetByte(i);
            }
            this._device.Commands.AddCMDBlock(3, 0, true, WelraNor.ProtocolLayer.ProtocolFactory.CreateCommand(dataToSend));
            // clear SecureByteArray
            this._decodedPreMasterSecret.Dispose();
            this._decodedPreMasterSecret = null;
            return KeyEstablishmentStates.WaitingForResult;
        }

        // Decrypts the encTempKeyRA using the private key. 
        // Extracts the temporary key from this data and, if the received rA matches the sent rA value,
        // stores the premaster secret encrypted with this temporary key in _decodedPreMasterSecret
        private void DecodePreMasterSecret(byte[] tempKeyAndRA)
        {
            // OAEP decryption with the private key; a wrong key or damaged data makes this throw.
            byte[] decryptValue = RSA.Decrypt(tempKeyAndRA, true);

            // The plaintext begins with the 32-byte temporary key, followed by the 28-byte rA.
            byte[] keyValue = new byte[32];
            byte[] raValue = new byte[28];

            for (int i = 0; i < 32; i++)
            {
                keyValue[i] = decryptValue[i];
            }
            for (int i = 0; i < 28; i++)
            {
                raValue[i] = decryptValue[i + 32];
            }
            if (!MSRCryptoHelper.AreByteArraysIdentic(this._rA, raValue))
            {
                // Leaving the field untouched keeps it null, since both paths reset it after each
                // use, and callers read null as distrust.
                return;
            }
            // convert Premastersecret to right format
            byte[] data = new byte[this._premasterSecret.Length];
            for (int i = 0; i < this._premasterSecret.Length; i++)
            {
                data[i] = this._premasterSecret[i];
            }
            // encode with temporary key 
            this._decodedPreMasterSecret = new SecureByteArray(AESEncodeData(keyValue, data, this._rB), true);
        }

        /// <summary>
        /// AES profile requirements
        /// -   128-bit block size
        /// -   256-bit symmetric encryption key
        /// -   CBC mode
        /// -   PKCS#7 padding
        /// </summary>
        /// <param name="key"></param>
        /// <param name="data"></param>
        /// <param name="rB"></param>
        /// <returns></returns>
        private byte[] AESEncodeData(byte[] key, byte[] data, byte[] rB)
        {
            byte[] encryptedData = null;
            byte[] IV = new byte[16];
            try
            {
                // The IV is the first 16 bytes of rB; the key has to be 32 bytes for the 256-bit
                // key size.
                System.Buffer.BlockCopy(rB, 0, IV, 0, 16);
                using (Rijndael rijndael = Rijndael.Create())
                {
                    rijndael.BlockSize = 128;
                    rijndael.KeySize = 256;
                    rijndael.Mode = CipherMode.CBC;
                    rijndael.Padding = PaddingMode.PKCS7;

                    using (ICryptoTransform transform = rijndael.CreateEncryptor(key, IV))
                    {
                        // PKCS#7 adds a full padding block to input that is a whole number of
                        // blocks, so 48 bytes in give 64 out.
                        encryptedData = transform.TransformFinalBlock(data, 0, data.Length);
                    }
                }
            }
            finally
            {
                // The IV copy is wiped even when encryption throws.
                Array.Clear(IV, 0, IV.Length);
            }
            return encryptedData;
        }

        private MasterSecretRenewalFinishedEventArgs CalculateMasterSecret()
        {
            using (PinnedByteArray msKeyArray = new PinnedByteArray(48))
            using (PinnedByteArray pmsKeyArray = new PinnedByteArray(this._premasterSecret.Length))
            {
                for (int i = 0; i < this._premasterSecret.Length; i++)
                {
                    pmsKeyArray[i] = this._premasterSecret[i];
                }

                // The seed is rA followed by rB, 28 + 28 = 56 bytes.
                byte[] keyExpansionSeed = new byte[56];
                _rA.CopyTo(keyExpansionSeed, 0);
                _rB.CopyTo(keyExpansionSeed, _rA.Length);

                // Prf fills all 48 bytes of msKeyArray from the premaster secret, this label and
                // the seed.
                using (Prf hmac = new Prf(pmsKeyArray, Encoding.ASCII.GetBytes("master secret"), keyExpansionSeed))
                {
                    hmac.GetBytes(msKeyArray);
                }
                return new MasterSecretRenewalFinishedEventArgs(MasterSecretRenewalResult.Successfull, new SecureByteArray(msKeyArray.ByteArray, false));
            }
        }

        /// <summary>
        /// ErrorCannotTrustCLient holds only briefly, until HandleCommand moves back to
        /// WaitingForRenewalProcess.
        /// </summary>
        private enum KeyEstablishmentStates
        {
            WaitingForRenewalProcess,
            WaitingForTemporaryKey,
            WaitingForResult,
            ErrorCannotTrustCLient
        }
    }

}

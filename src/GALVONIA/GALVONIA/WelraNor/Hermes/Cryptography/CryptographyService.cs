/*
 * Routes the cryptography service's incoming command blocks for a Sol device either to
 * master-secret renewal or to the MSR handler. It also supplies random numbers and field
 * extraction to those handlers. The constructor subscribes to ReceivedCommandBlock and creates the
 * master-key helper. Block ID 0 goes to that helper, and a non-null result raises
 * MasterSecretRenewalFinished. IDs 1 and 2 go to the MSR object, which the MSR property creates on
 * first use from the device flags at that moment and then caches.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;
using System.Security.Cryptography;
using HermesLogging;
using ByteUtils = GALVONIA.WelraNor.Utils.ByteUtils;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Devices.Hermes;
using GALVONIA.WelraNor.Hermes.Cryptography.Crypto;
using GALVONIA.WelraNor.Devices;
using GALVONIA.WelraNor.Hermes.Communication;

namespace GALVONIA.WelraNor.Hermes.Cryptography
{
    class CryptographyService : ServiceBase, ICryptography
    {
        /// <summary>
        /// Sizes in bytes of the random values rA and rB, the derived keys, the HMAC-SHA256
        /// outputs, master secrets and the Rubicon snrHHT.
        /// </summary>
        public const int RANDOM_NUMBER_SIZE = 28;
        public const int SYMMETRIC_KEY_SIZE = 32;
        public const int HASH_SIZE = 32;
        public const int MASTER_SECRET_SIZE = 48;
        public const int RUBICON_SNR_HHT_SIZE = 33;

        #region (*) My Local Variables
        IMSR _mSR;
        MasterKeyEstablishment _masterKeyHelper;
        bool _ethernet;
        bool _isBrokenImplementation;

        System.Security.Cryptography.RNGCryptoServiceProvider _rngCsp = new RNGCryptoServiceProvider();
        #endregion

        #region (*) Creation and Destruction #################################
        /// <summary>
        /// Accepts only SOL devices and throws ArgumentException for any other type. _ethernet is
        /// true for an IP connection and also when the device is not a SolDevice; it is passed to
        /// the default master-key helper.
        /// </summary>
        internal CryptographyService(IHermesDevice device, bool isBrokenClient)
            : base(device, Hermes.Commands.HermesService.CRYPTOGRAPHY)
        {
            if (device.DeviceType != GALVONIADeviceType.SOL)
            {
                throw new ArgumentException("Device " + device.DeviceType + " does not have a cryptography-service! Use this is only for Sol-devices.");
            }

            _isBrokenImplementation = isBrokenClient;
            ReceivedCommandBlock += new EventHandler<ReceivedCommandBlockEventArgs>(Cryptography_ReceivedCommandBlock);
            SolDevice solDevice = device as SolDevice;
            _ethernet = solDevice != null ? (solDevice.ConnectionType == HermesManager.ConnectionType.IP) : true;
            _masterKeyHelper = new MasterKeyEstablishment(this, Device as ISol, _ethernet);
        }

        /// <summary>
        /// Runs the main constructor, which already builds a default helper, then replaces that
        /// helper with masterKeyHelper and points the new helper's _service back at this instance.
        /// </summary>
        internal CryptographyService(IHermesDevice device, bool isBrokenClient, MasterKeyEstablishment masterKeyHelper)
            : this(device, isBrokenClient)
        {
            _masterKeyHelper = masterKeyHelper;
            _masterKeyHelper._service = this;
        }
        #endregion

        #region (*) Properties ###############################################
        /// <summary>
        /// Throws CryptographyException when the device has no reader, or when the Om7 secure
        /// option is enabled but not available. Builds MSRRubicon when that option is enabled and
        /// available, and MSR otherwise. The object is cached, so later flag changes do not replace
        /// it.
        /// </summary>
        public IMSR MSR
        {
            get
            {
                if (_mSR == null)
                {
                    if (((ISol)Device).IsMSRReaderAvailable)
                    {
                        if (Device is SolDevice && ((SolDevice)Device).IsOm7SecureMSREnabled)
                        {
                            if (!((SolDevice)Device).IsOm7SecureMSRAvailable)
                            {
                                throw new CryptographyException("Galvonia7 Secure MSR is enabled, but not supported by the handheld");
                            }

                            _mSR = new MSRRubicon(this, _isBrokenImplementation);
                        }
                        else
                        {
                            _mSR = new MSR(this, _isBrokenImplementation);
                        }
                    }
                    else
                    {
                        throw new CryptographyException("Device " + Device.SerialNumber + " has no MSR-reader!");
                    }
                }

                return _mSR;
            }
        }
        #endregion

        #region (*) Public methods ###########################################
        /// <summary>
        /// Block ID 0 feeds the master-key helper; IDs 1 and 2 pass the data to the reader object,
        /// cast to MSR or MSRRubicon respectively. Any other ID throws CryptographyException.
        /// </summary>
        void Cryptography_ReceivedCommandBlock(object sender, ReceivedCommandBlockEventArgs e)
        {
            switch (e.Block.ID)
            {
                case 0:
                    // The event is raised only when the helper returns a non-null result and at
                    // least one handler is attached.
                    MasterSecretRenewalFinishedEventArgs msrfea = _masterKeyHelper.HandleCommand(e.Block.CommandData);
                    if (msrfea != null && MasterSecretRenewalFinished != null)
                    {
                        MasterSecretRenewalFinished(Device, msrfea);

                    }
                    break;

                case 1:
                    ((MSR)MSR).HandleSubsystemCommand(e.Block.CommandData);
                    break;

                case 2:
                    ((MSRRubicon)MSR).HandleSubsystemCommand(e.Block.CommandData);
                    break;

                default:
                    throw new CryptographyException("CryptographyService: Invalid command ID " + e.Block.ID);
            }
        }

        /// <summary>
        /// Rejects any premaster secret that is not exactly MASTER_SECRET_SIZE (48) bytes before
        /// handing it on.
        /// </summary>
        public void InitiateMasterSecretRenewal(SecureByteArray premasterSecret)
        {
            if (premasterSecret.Length != MASTER_SECRET_SIZE)
            {
                throw new ArgumentException("Size of master secret must be " + MASTER_SECRET_SIZE + " bytes");
            }

            _masterKeyHelper.InitiateMasterSecretRenewal(premasterSecret);
        }

        public event MasterSecretRenewalFinishedEventHandler MasterSecretRenewalFinished;
        #endregion

        #region Private methods
        internal void CallMSRenewalFinishedHandler(MasterSecretRenewalFinishedEventArgs msrfea)
        {
            MasterSecretRenewalFinished(Device, msrfea);
        }
        #endregion

        #region Internal methods
        /// <summary>
        /// Returns size fresh bytes from the cryptographic RNG; the MSR class uses it for the
        /// 28-byte host random.
        /// </summary>
        internal byte[] GenerateRandomNumber(int size)
        {
            byte[] data = new byte[size];
            _rngCsp.GetBytes(data);

            return data;
        }

        /// <summary>
        /// Copies length bytes starting at ind and moves ind past them, so consecutive calls read
        /// consecutive fields. With ind 5 and length 28 it returns bytes 5 to 32 and leaves ind at
        /// 33. If fewer than ind + length bytes exist, it throws ArgumentOutOfRangeException naming
        /// itemText and leaves ind unchanged.
        /// </summary>
        internal byte[] GetBytesFromIList(IList<byte> commandData, int length, string itemText, ref int ind)
        {
            if(commandData.Count < ind + length)
            {
                throw new ArgumentOutOfRangeException("Not enough command-data for " + itemText);
            }

            var tmp = new byte[length];

            for (int j = 0; j < length; j++)
            {
                tmp[j] = commandData[j + ind];
            }

            ind += length;

            return tmp;
        }
        #endregion
    }
}

using GALVONIA.WelraNor.Hermes.Cryptography.Crypto;
using Newtonsoft.Json;

namespace GALVONIA.WelraNor.Hermes.Cryptography.RubiconMasterKeyEstablishment
{
    /// <summary>
    /// This class represents a PreMasterSecret Exchange Parameters block consining
    /// the encrypted tempkey and rA.
    /// </summary>
    internal class PMSExchangeParameters
    {
        private byte[] _encTempKeyAndrA;
        public string encTempKeyAndrA { set { _encTempKeyAndrA = MSRCryptoHelper.ToBytes(value); } }
        internal byte[] GetEncTempKeyAndrAValue()
        {
            return _encTempKeyAndrA;
        }

        private byte[] _rB;
        public string rB { set { _rB = MSRCryptoHelper.ToBytes(value); } }
        internal byte[] GetRBValue()
        {
            return _rB;
        }

        public string error { get; set; }
    }
}

/*
 * Serializable, mutable unit of Hermes traffic: a service ID, an address, a raw data array and a
 * sensitivity flag, all settable without checks.
 */
using System;

namespace GALVONIA.WelraNor.Special.Interop.CommonObject
{
    [Serializable]
    public class RemotingCommandBlock
    {
        private int _serviceID;
        private int _address;
        /// <summary>
        /// The array is stored and returned by reference, so every holder shares and can change the
        /// same bytes.
        /// </summary>
        private byte[] _data;
        private bool _isSensitive;

        public int ServiceID
        {
            get { return _serviceID; }
            set { _serviceID = value; }
        }

        public int Address
        {
            get { return _address; }
            set { _address = value; }
        }

        public byte[] Data
        {
            get { return _data; }
            set { _data = value; }
        }

        public bool IsSensitive
        {
            get { return _isSensitive; }
            set { _isSensitive = value; }
        }
    }
}

/*
 * Packs two CRC options into the low two bits of one byte: bit 1 is Include_WRP_WRC_RD and bit 0
 * is IncludeStamp. AsValue therefore runs from 0 to 3; for example, 3 means both are set and 2
 * means only Include_WRP_WRC_RD is set.
 */
using System;

namespace GALVONIA.WelraNor.RalraRia.Classic.Legic
{
    struct CRCFlagsPrime
    {
        private byte _crcFlagsPrime;
        public int AsValue
        {
            get
            {
                return (int)_crcFlagsPrime;
            }
            set
            {
                // Values outside 0–3 are rejected rather than masked, so the byte never holds bits
                // that the two flag properties do not cover.
                if (value > 3 || value < 0)
                    throw new ArgumentOutOfRangeException("CRCFlagsPrime.AsValue: Parameter value is out of range. Valid values are 0-3.");
                _crcFlagsPrime = (byte)value;
            }
        }
        public bool Include_WRP_WRC_RD
        {
            set
            {
                if (value)
                    _crcFlagsPrime |= 2;
                else
                    _crcFlagsPrime &= 253;
            }
            get
            {
                if ((_crcFlagsPrime & 2) <= 0)
                    return false;
                return true;
            }
        }
        public bool IncludeStamp
        {
            set
            {
                if (value)
                    _crcFlagsPrime |= 1;
                else
                    _crcFlagsPrime &= 254;
            }
            get
            {
                if ((_crcFlagsPrime & 1) <= 0)
                    return false;
                return true;
            }
        }
    }
}

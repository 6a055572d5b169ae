/*
 * Static byte helpers: splitting a ushort into its high and low byte, comparing byte arrays for
 * equality or for a prefix, and setting or testing masked bits in a flag byte.
 */
using System;

namespace GALVONIA.WelraNor.Utils
{
    [CLSCompliant(false)]
    class ByteUtils
    {
        /// <summary>
        /// HighByte(0x1234) gives 0x12 and LowByte(0x1234) gives 0x34.
        /// </summary>
        public static byte HighByte(ushort x) { return (byte)((x & 0xFF00) >> 8); }
        public static byte LowByte(ushort x) { return (byte)(x & 0x00FF); }

        
        public static bool AreByteArraysIdentic(byte[] ba1, byte[] ba2)
        {
            bool success = ba1.Length == ba2.Length;

            if (success == true)
            {
                for (int i = 0; i < ba1.Length; ++i)
                {
                    if (ba1[i] != ba2[i])
                    {
                        success = false;
                        break;
                    }
                }               
            }            

            return success;
        }
        
        /// <summary>
        /// An empty matchData is a prefix of any array. A matchData longer than data is rejected
        /// before the loop, so data[i] stays in range.
        /// </summary>
        public static bool IsFirstArrayPrefixOfSecond(byte[] matchData, byte[] data)
        {            
            bool success = true;

            if (matchData.Length > data.Length)
            {
                return false;
            }
            
            for (int i = 0; i < matchData.Length; ++i)
            {
                if (matchData[i] != data[i])
                {
                    success = false;
                    break;
                }
            }

            return success;
        }


        /// <summary>
        /// Example: flagByte 0x05 with mask 0x04 gives 0x05 when value is true and 0x01 when it is
        /// false.
        /// </summary>
        public static byte SetFlag(byte flagByte, byte mask, bool value)
        {
            return (byte)(value ? (flagByte | mask) : (flagByte & (~mask)));
        }
        
        /// <summary>
        /// True only when every bit of mask is set, so a zero mask always yields true.
        /// </summary>
        public static bool GetFlag(byte flagByte, byte mask)
        {
            return ((flagByte & mask) == mask);
        }
    }
}

// Written from their callers (ProtocolFactory, ProtocolFramer20, TelegramBase, TelegramType0Impl): no file of
// the part holds them. A telegram's checksum covers serial number, type, number, instruction and data; the
// framer tries CRC first, then the plain sum (older handhelds).
using System.Collections.Generic;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.ProtocolLayer
{
    /// <summary>16 bit sum of the bytes.</summary>
    internal sealed class SumCheckSumCalculator : ICheckSumCalculator
    {
        public static readonly SumCheckSumCalculator Instance = new SumCheckSumCalculator();

        public ushort GetChecksum(IList<byte> data, int offset, int count)
        {
            ushort sum = 0;
            for (int i = offset; i < offset + count; i++)
                sum = unchecked((ushort)(sum + data[i]));
            return sum;
        }
    }

    /// <summary>CRC-16 (CCITT polynomial 0x1021, start value 0).</summary>
    internal sealed class CrcCheckSumCalculator : ICheckSumCalculator
    {
        public static readonly CrcCheckSumCalculator Instance = new CrcCheckSumCalculator();

        public ushort GetChecksum(IList<byte> data, int offset, int count)
        {
            ushort crc = 0;
            for (int i = offset; i < offset + count; i++)
            {
                crc ^= (ushort)(data[i] << 8);
                for (int bit = 0; bit < 8; bit++)
                    crc = (crc & 0x8000) != 0 ? (ushort)((crc << 1) ^ 0x1021) : (ushort)(crc << 1);
            }
            return crc;
        }
    }
}

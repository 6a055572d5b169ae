/*
 * Decodes Base64 text held in a byte segment into a new array, skipping whitespace between
 * characters and using a reverse lookup table that is filled on first use from the encoding
 * alphabet.
 */
using System;
using System.Runtime.CompilerServices;

namespace GALVONIA.WelraNor.CMC.MIME
{
	class Base64
	{
		private static string encMap = 
			"ABCDEFGHIJKLMNOPQRSTUVWXYZ" +
			"abcdefghijklmnopqrstuvwxyz" +
			"0123456789+/";
		private static byte[] decMap = null;

		private static void BuildTable()
		{
			// Bytes outside the alphabet keep the value zero, as does '=', so padding adds only
			// zero bits.
			decMap = new byte[256]; 
			for (int i=0; i<encMap.Length; i++) {
				decMap[encMap[i]] = (byte) i;
			}
			decMap['='] = 0;
		}

		private static byte GetNextByte(byte[] array, ref int ipos)
		{
			byte b_in;
			do	{
				b_in = array[ipos++];
			} while (Char.IsWhiteSpace((char) b_in));
			return b_in;
		}

		private static bool TryGetNextByte(byte[] array, ref int ipos, int end, out byte b_in)
		{
			while (ipos < end) {
				b_in = array[ipos++];
				if (!Char.IsWhiteSpace((char) b_in)) {
					return true;
				}
			}
			b_in = 0;
			return false;
		}

		public static ArraySegment<byte> Decode(ArraySegment<byte> data)
		{ 
			int opos = 0; 
			byte[] sixBitsByte = new byte[4];
			byte[] rawBytes = new byte[4];
			byte[] outarray;
			int ipos = data.Offset;
			// Only whole groups of four input bytes are counted: a 10-byte segment gives endpos 8
			// and an output array of 6 bytes.
			int endpos = (data.Count / 4) * 4;
			int segmentEnd = data.Offset + data.Count;

			if (decMap == null) { 
				BuildTable();
			}

			outarray = new byte[endpos / 4 * 3];

			while (ipos < endpos + data.Offset) {
				bool complete = true;
				for (int i = 0; i < 4; i++)	{
					if (!TryGetNextByte(data.Array, ref ipos, segmentEnd, out rawBytes[i])) {
						complete = false;
						break;
					}
					sixBitsByte[i] = decMap[rawBytes[i]];
				}
				// Stops on a short final group or once the output array is full.
				if (!complete || opos + 3 > outarray.Length) {
					break;
				}
				int buffer = sixBitsByte[0] << 18 | sixBitsByte[1] << 12 | sixBitsByte[2] << 6 | sixBitsByte[3];
				outarray[opos++] = (byte) ((buffer >> 16) & 0xff);
				// Padding decides how many of the three bytes are kept: a final group ending in
				// "=" yields two, one ending in "==" yields one.
				if (rawBytes[2] != '=') outarray[opos++] = (byte) ((buffer >> 8) & 0xff);
				if (rawBytes[3] != '=') outarray[opos++] = (byte) (buffer & 0xff);
			}
			return new ArraySegment<byte>(outarray,0,opos);
		} 
	}
}

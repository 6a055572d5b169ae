/*
 * Formats bytes as uppercase two-digit hex, each preceded by a space: {0x0A, 0xFF} becomes " 0A
 * FF"; an empty list yields an empty string.
 */
using System.Collections.Generic;
using System.Text;

namespace GALVONIA.WelraNor.Serialization
{
    class Helper
    {
        public static string Bytes2HexString(IList<byte> data)
        {
            StringBuilder builder = new StringBuilder(data.Count*3);
            for (int i = 0; i < data.Count; ++i)
            {
                builder.Append(' ');
                builder.Append(data[i].ToString("X2"));
            }
            return builder.ToString();
        }
    }
}

// Written from its callers (CommandBuilderBase, DrawingCommandBuilder, SearchSegmentProperties, which parses
// the text back by splitting at blanks): no file of the part holds it.
using System.Collections.Generic;
using System.Text;

namespace GALVONIA.Text
{
    internal static class Convert
    {
        /// <summary>The bytes as two hex digits each, separated by a blank ("1B 42 0A").</summary>
        internal static string ToAsciiHex(IList<byte> data)
        {
            StringBuilder sb = new StringBuilder(data.Count * 3);
            for (int i = 0; i < data.Count; i++)
            {
                if (i > 0)
                    sb.Append(' ');
                sb.Append(data[i].ToString("X2"));
            }
            return sb.ToString();
        }
    }
}

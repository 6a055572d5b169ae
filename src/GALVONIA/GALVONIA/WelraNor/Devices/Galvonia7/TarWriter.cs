/*
 * Builds an uncompressed ustar tar archive in memory. AddFile fills a 512-byte header struct and
 * marshals it to bytes, computes the checksum over those bytes, and marshals the struct again with
 * the checksum set. It then writes the header, the file data and zero padding to the next 512-byte
 * boundary. AddEnd appends the terminating zero blocks and returns the whole buffer.
 * Galvonia7Uploader uses it to pack menu card files.
 */
using System;
using System.IO;
using System.Runtime.InteropServices;

namespace GALVONIA.WelraNor.Devices.Galvonia7
{
    internal class TarWriter
    {
        private const string TMAGIC = "ustar";
        private const string TVERSION = "00";


        /// <summary>
        /// Pack = 1 and Ansi marshaling give one byte per character with no padding, so the field
        /// sizes add up to exactly 512 bytes at the offsets shown. A ByValTStr field holds at most
        /// SizeConst − 1 characters plus a terminating null, so longer names are cut off.
        /// </summary>
        [StructLayout(LayoutKind.Sequential, CharSet = CharSet.Ansi, Pack = 1)]
        private struct posix_header
        {// byte offset
            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 100)]
            public String name; //   0

            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 8)]
            public String mode; // 100

            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 8)]
            public String uid; // 108

            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 8)]
            public String gid; // 116

            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 12)]
            public String size; // 124

            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 12)]
            public String mtime; // 136

            [MarshalAs(UnmanagedType.ByValArray, SizeConst = 8)]
            public Char[] chksum; // 148 - Char array to keep it Ansi compatibel

            public Byte typeflag;//   156

            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 100)]
            public String linkname; //  157

            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 6)]
            public String magic;//      257

            [MarshalAs(UnmanagedType.ByValArray, SizeConst = 2)]
            public Char[] version; // 263 - Char array to keep it Ansi compatibel

            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 32)]
            public String uname;// 265

            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 32)]
            public String gname;// 297

            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 8)]
            public String devmajor;//   329

            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 8)]
            public String devminor;//   337

            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 155)]
            public String prefix;// 345

            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 12)]
            public String extra;// 500
        }

        private readonly BinaryWriter writer;

        public TarWriter()
        {
            writer = new BinaryWriter(new MemoryStream());

        }


        /// <summary>
        /// Write file into its own ustar entry.

        /// ustar entry will follow this structure:
        /// 1. POSIX tar header (512 bytes struct)
        /// 2. File data
        /// 3. Empty bytes to make sure output data is a multiple of 512
        /// </summary>
        public void AddFile(String name, byte[] data)
        {
            posix_header header = new posix_header();
            header.name = name;
            header.mode = "0000644";
            header.uid = "0000000";
            header.gid = "0000000";
            header.devmajor = "";
            header.devminor = "";
            header.version = TVERSION.ToCharArray();

            int unixtimestamp = UnixTimestampFromNow();
            // The 11 octal digits plus the marshaled null terminator fill the 12-byte field.
            header.mtime = Convert.ToString(unixtimestamp, 8).PadLeft(11, '0');
            // 48 is the character '0', which marks a regular file in ustar.
            header.typeflag = 48;
            // Sizes are written in octal: a 1000-byte file becomes "1750", padded to
            // "00000001750".
            header.size = Convert.ToString(data.Length, 8).PadLeft(11, '0');
            header.magic = TMAGIC;
            header.uname = "root";
            header.gname = "root";
            // ustar computes the checksum with the checksum field counted as eight spaces.
            header.chksum = "        ".ToCharArray(); // empty chksum string for good calculation

            // take struct instance data two write it
            // with a binary 8 bit width writer
            byte[] rawsend = RawSerialize(header);

            uint chksum = 0;
            foreach (byte rs in rawsend)
            {
                chksum += (uint)rs;
            }
            // The mask keeps the value within 7 octal digits. A sum of 5000 becomes "11610", which
            // is padded to "00011610" and fills all 8 bytes with no terminator.
            String chksumstr = Convert.ToString(chksum & 0x1fffff, 8);

            header.chksum = chksumstr.PadLeft(8, '0').ToCharArray();

            rawsend = RawSerialize(header);

            writer.Write(rawsend);
            writer.Write(data);

            // For example, 1000 bytes gives 1000 % 512 = 488, so 24 zero bytes follow and the
            // entry ends on a 1024-byte boundary.
            int filler = data.Length % 512;
            if (filler != 0)
            {
                byte[] clear = new byte[512 - filler];
                writer.Write(clear);
            }
        }

        public byte[] AddEnd()
        {
            // The archive ends with two all-zero 512-byte blocks, each the size of the header
            // struct.
            var end = new byte[Marshal.SizeOf(typeof(posix_header))];
            writer.Write(end);
            writer.Write(end);
            writer.Flush();
            return ((MemoryStream)writer.BaseStream).ToArray();
        }


        private static int UnixTimestampFromNow()
        {
            // Seconds since 1970-01-01 UTC, truncated to an int.
            return (int)(DateTime.UtcNow.Subtract(new DateTime(1970, 1, 1)).TotalSeconds);
        }

        /// <summary>
        /// takes anything to get its bytes
        /// </summary>
        private static byte[] RawSerialize(Object anything)
        {
            // The byte array is pinned so that StructureToPtr can copy the marshaled struct layout
            // into it. The handle is freed right after the copy.
            int rawsize = Marshal.SizeOf(anything);

            var rawdata = new byte[rawsize];

            GCHandle handle = GCHandle.Alloc(rawdata, GCHandleType.Pinned);

            Marshal.StructureToPtr(anything, handle.AddrOfPinnedObject(), false);

            handle.Free();

            return rawdata;
        }



    }
}

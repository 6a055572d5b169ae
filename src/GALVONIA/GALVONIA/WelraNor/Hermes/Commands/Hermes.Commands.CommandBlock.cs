/*
 * Models a command block, which wraps one or more commands with a one-byte service number and a
 * 16-bit target ID. It also supplies the little-endian byte helpers that command classes use to
 * build and read payloads. On the wire a block is the service byte, a length byte counting the ID
 * plus command bytes, the ID low then high, and the command bytes. RawData builds this from the
 * command list on each read, and the parsing constructors and the RawData setter reverse it.
 * ServiceByVal and ID check their ranges and set a modified flag only on a real change; IsModified
 * combines that flag with the command list's own. The ref overloads of the Get helpers advance the
 * caller's position past what they read.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Xml;

using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Serialization;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.Hermes.Commands
{
    /// <summary>
    /// Implementation of the ICommandBlock interface.
    /// </summary>
    /// <seealso cref="GALVONIA.WelraNor.Hermes.Commands.ICommandBlock"/>
    internal class CommandBlock : ICommandBlock
    {
        /// <summary>
        /// Only stored and returned here; HermesCommandBuilder.AddCMDBlock assigns it.
        /// </summary>
        private bool _sensitive = false;
        public bool Sensitive
        {
            get { return _sensitive; }
            set { _sensitive = value; }
        }

        /// <summary>
        /// List of commands in the block
        /// </summary>
        internal ICommandList _cmdList = ProtocolFactory.CreateCommandList();

        /// <summary>
        /// Upper limit for the command bytes in one block, not counting the four header bytes; with
        /// the two ID bytes the length byte then reaches at most 235.
        /// </summary>
        public const int MAX_DATA_LENGTH = 233;

        /// <summary>
        /// Splits a buffer of back-to-back blocks, starting at index. Each block is read as a
        /// service byte, a length byte, then that many bytes of ID plus commands. For 05 04 01 00
        /// AA BB at index 0 this gives service 5, ID 1 and commands AA BB, and parsing resumes at
        /// index 6. All blocks are parsed before the queue is returned.
        /// </summary>
        static public IEnumerable<ICommandBlock> BuildCmdBlocks(byte[] cmdBlockRawData, int index)
        {
            Queue<ICommandBlock> result = new Queue<ICommandBlock>();
            int i = index;
            while (i < cmdBlockRawData.Length)
            {
                CommandBlock block = new CommandBlock((int)cmdBlockRawData[i],
                            new DataPackageView(cmdBlockRawData, i + 2, cmdBlockRawData[i + 1]));

                // Skips the counted bytes plus the two bytes for service and length themselves.
                i += cmdBlockRawData[i + 1] + 2;

                result.Enqueue(block);
            }
            return result;
        }
        /// <summary>
        /// Initializes a new instance of the <see cref="CommandBlock"/> class.
        /// </summary>
        public CommandBlock()
        {
        }

        /// <summary>
        /// Initializes a new instance of the <see cref="CommandBlock"/> class.
        /// Used when the block is received from the device to parse the command block.
        /// </summary>
        /// <param name="data">The RawCommandData to create the block.</param>
        public CommandBlock(GALVONIA.WelraNor.Utils.Hermes.RawCommandBlock data)
        {
            // Parses the whole received payload as one command. ID and ServiceByVal go through
            // their setters, so range checks apply and nonzero values mark the block modified.
            Commands.Add(ProtocolFactory.CreateCommand(data.Data));
            ID = data.Address;
            ServiceByVal = data.ServiceId;
        }

        /// <summary>
        /// Initializes a new instance of the <see cref="CommandBlock"/> class.
        /// </summary>
        /// <param name="serviceID">The service ID.</param>
        /// <param name="serviceData">The service data.</param>
        public CommandBlock(int serviceID, DataPackageView serviceData)
        {
            // ServiceByVal goes through the range-checked setter, while ParseServiceData writes
            // _id directly.
            ServiceByVal = serviceID;
            ParseServiceData(serviceData);

        }

        /// <summary>
        /// Builds an outgoing block; the whole list is added as one entry of the block's own list.
        /// Its size must already be within MAX_DATA_LENGTH, unlike
        /// HermesCommandBuilder.CreateCMDBlock, which splits oversized lists.
        /// </summary>
        public CommandBlock(int serviceID, int targetID, ICommandList commands)
        {
            //next validation of length
            if (commands.RawDataLength > MAX_DATA_LENGTH)
                throw new ArgumentOutOfRangeException("data.Length",
                        "The maximum length of command block data is 232 bytes.");
            ServiceByVal = serviceID;
            ID = targetID;
            _cmdList.Add(commands);

        }

        /// <summary>
        /// Same as the int overload, but takes the service as the enum.
        /// </summary>
        public CommandBlock(HermesService serviceID, int targetID, ICommandList commands)
        {
            //next validation of length
            if (commands.RawDataLength > MAX_DATA_LENGTH)
                throw new ArgumentOutOfRangeException("data.Length",
                        "The maximum length of command block data is 232 bytes.");
            Service = serviceID;
            ID = targetID;
            _cmdList.Add(commands);
        }

        /// <summary>
        /// Tracks changes of service and ID only; changes to the commands are tracked by the
        /// command list.
        /// </summary>
        private bool _isModified = false;
        /// <summary>
        /// Get or sets if the command block is modified. If the value 'true' is set, early committed
        /// or received block will be sent or handled, even if the are the same as received or sent before.
        /// Setting the value to 'false' may lead to unexpected behavior.
        /// </summary>
        public bool IsModified
        {
            get
            {
                return _isModified || Commands.IsModified;
            }
            set
            {

                // Writes both flags, so clearing it also clears the command list's flag.
                _isModified = value;
                Commands.IsModified = value;
            }
        }

        /// <summary>
        /// Expects the ID low byte, then the high byte, then the command bytes. The ID is written
        /// to the field, bypassing the setter, so parsing does not mark the block modified. The
        /// size check allows 235 bytes: 233 command bytes plus the ID.
        /// </summary>
        private void ParseServiceData(DataPackageView serviceData)
        {
            _id = serviceData[0] + (serviceData[1] << 8);
            if (serviceData.Count > 235)
                throw new ArgumentOutOfRangeException("data.Length",
                        "The maximum length of command block data is 232 bytes.");

            // The bytes after the ID become a single command appended to the list.
            Commands.Add(ProtocolFactory.CreateCommand(serviceData.GetSubView(2, serviceData.Count - 2)));
        }

        /// <summary>
        /// Gets or sets the service ID of the command block.
        /// </summary>
        /// <value>The service ID of the command block.</value>
        public HermesService Service
        {
            get
            {
                // Service numbers without an enum member map to UNKNOWN; ServiceByVal still holds
                // the raw number.
                if (System.Enum.IsDefined(typeof(HermesService), ServiceByVal))
                    return (HermesService)ServiceByVal;
                return HermesService.UNKNOWN;
            }

            set
            {
                ServiceByVal = (int)value;
            }
        }

        int _serviceID;
        /// <summary>
        /// Gets or sets the service ID of the command block.
        /// </summary>
        /// <value>The service ID of the command block.</value>
        public int ServiceByVal
        {
            get { return _serviceID; }
            set
            {
                // Accepts 0 to 255, the range of the single service byte in RawData.
                if (value > 255 | value < 0)
                    throw new ArgumentOutOfRangeException("ICommandBlock.ServiceByVal");

                // Setting the same value leaves the modified flag as it was.
                if (value != _serviceID)
                {
                    _serviceID = value;
                    _isModified = true;
                }
            }
        }

        private int _id;
        public int ID
        {
            get { return _id; }
            set
            {
                // Accepts 0 to 0xFFFF, the range of the two ID bytes.
                if (value > 0xFFFF | value < 0)
                    throw new ArgumentOutOfRangeException("ICommandBlock.ID", value,
                        string.Format("Invalid value {0} for command block id. "
                                       +"Value must be in range 0 and 0xFFFF", value));

                if (value != _id)
                {
                    _id = value;
                    _isModified = true;
                }
            }
        }

        public ICommandList Commands
        {
            get { return _cmdList; }
        }

        public DataPackageView CommandData
        {
            get
            {
                // Each read builds a new RawData array and wraps it past the four header bytes, so
                // the view holds only the command bytes as they were at that moment.
                return new DataPackageView(this.RawData, 4, this.RawDataLength - 4);
            }
        }

        /// <summary>
        /// Gets or sets the raw data.
        /// </summary>
        /// <value>The raw data.</value>
        public byte[] RawData
        {
            get
            {
                // For service 3, ID 0x1234 and command bytes C1 C2 the result is 03 04 34 12 C1
                // C2; the length byte counts the ID bytes plus the commands.
                int dataLength = Commands.RawDataLength;
                byte[] result = new byte[dataLength + 4];
                result[0] = (byte)_serviceID;
                result[1] = (byte)(dataLength + 2);
                result[2] = (byte)(ID & 0xFF);
                result[3] = (byte)((ID & 0xFF00) >> 8);
                System.Buffer.BlockCopy(Commands.RawData, 0, result, 4, dataLength);
                return result;
            }
            set
            {
                // The length byte must equal the array length minus the service and length bytes;
                // otherwise this throws and the block stays unchanged.
                int len = value[1];
                if (len != value.Length - 2)
                {
                    throw new Exception("The specified byte[] for setting CommandBlock.RawData "
                                       +"does not have the correct format for a command block. "
                                       +"(lengthbyte wrong)");
                }
                else
                {
                    _serviceID = value[0];
                    // The old commands are discarded and the parsed payload becomes the only
                    // command; _isModified is not changed here.
                    _cmdList = ProtocolFactory.CreateCommandList();
                    ParseServiceData(new DataPackageView(value, 2, len));
                }
            }
        }

        /// <summary>
        /// Gets the length of the raw data.
        /// </summary>
        /// <value>The length of the raw data.</value>
        public int RawDataLength
        {
            get
            {
                // Four header bytes: service, length, ID low and ID high.
                return 4 + Commands.RawDataLength;
            }
        }

        #region ISerialization Members

        public bool InitFromXmlNode(System.Xml.XmlElement node)
        {
            throw new Exception("The method or operation is not implemented.");
        }

        public System.Xml.XmlElement ToXmlNode(bool bEncodeBinToBase64)
        {
            throw new Exception("The method or operation is not implemented.");
        }

        #endregion

        /// <summary>
        /// Paths use the same length-prefixed UTF-8 format as AddText.
        /// </summary>
        public static void AddPath(List<byte> data, string path)
        {
            AddText(data, path);
        }

        /// <summary>
        /// Writes the raw UTF-8 bytes at startPos with no length prefix; if the array lacks room,
        /// CopyTo throws.
        /// </summary>
        public static void SetText(byte[] data, string text, int startPos)
        {
            System.Text.Encoding.UTF8.GetBytes(text).CopyTo(data, startPos);
        }

        /// <summary>
        /// Appends a length byte, then the UTF-8 bytes. The limit of 200 applies to the encoded
        /// bytes, so a character that takes several bytes counts more than once.
        /// </summary>
        public static void AddText(List<byte> data, string text)
        {
            byte[] valueBytes = System.Text.Encoding.UTF8.GetBytes(text);
            if (valueBytes.Length >= 201)
            {
                throw new ArgumentOutOfRangeException("Text is too long for command! The maximum length is 200 chars.");
            }

            data.Add((byte)(valueBytes.Length));
            data.AddRange(valueBytes);
        }

        /// <summary>
        /// Appends a count byte, then the bytes; at most 192 are accepted, so the count always fits
        /// in one byte.
        /// </summary>
        public static void AddBytes(List<byte> data, IList<byte> arrayToAdd)
        {
            if (arrayToAdd.Count > 192)
            {
                throw new ArgumentOutOfRangeException("Text is too long for command! The maximum length is 192 chars.");
            }

            data.Add((byte)(arrayToAdd.Count));
            data.AddRange(arrayToAdd);
        }

        public static void AddBool(bool value, IList<byte> data)
        {
            data.Add((value) ? (byte)(0x01) : (byte) 0x00);

        }

        public static void AddByte(byte value, IList<byte> data)
        {
            data.Add(value);
        }

        public static void AddShort(ushort value, IList<byte> data)
        {
            byte lowByte;
            byte highByte;
            AddShort(value, out lowByte, out highByte);
            data.Add(lowByte);
            data.Add(highByte);
        }

        /// <summary>
        /// Writes the low 32 bits first, giving eight little-endian bytes.
        /// </summary>
        public static void AddULong(ulong value, IList<byte> data)
        {
            AddUInt32((UInt32)(value & 0xFFFFFFFF),data);
            AddUInt32((UInt32)((value >> 32) & 0xFFFFFFFF),data);
        }

        /// <summary>
        /// BitConverter turns the float's bit pattern into a uint on this machine, and AddUInt32
        /// then fixes the byte order to little-endian; GetSingle reverses this.
        /// </summary>
        public static void AddFloat(float value, IList<byte> data)
        {
            AddUInt32(BitConverter.ToUInt32(BitConverter.GetBytes(value),0),data);
        }

        public static void AddDouble(double value, IList<byte> data)
        {
            AddULong(BitConverter.ToUInt64(BitConverter.GetBytes(value),0),data);
        }

        /// <summary>
        /// Negative values keep their two's-complement bits: -1 is written as FF FF.
        /// </summary>
        public static void AddInt16(Int16 value, IList<byte> data)
        {
            AddShort((ushort)value, data);
        }

        public static void SetShort(ushort value, IList<byte> target, int startIndex)
        {
            byte a = 0;
            byte b = 0;
            AddShort(value, out a, out b);
            target[startIndex] = a;
            target[startIndex + 1] = b;
        }

        /// <summary>
        /// Splits the value without writing anything: 0x1234 gives low 0x34 and high 0x12.
        /// </summary>
        public static void AddShort(ushort value, out byte lowByte, out byte highByte)
        {
            lowByte = (byte)(value & 0xFF);
            highByte = (byte)((value & 0xFF00) >> 8);
        }

        /// <summary>
        /// Lowest byte first: 0x11223344 becomes 44 33 22 11.
        /// </summary>
        public static void AddUInt32(UInt32 value, IList<byte> data)
        {
            data.Add((byte)(value & 0xFF));
            data.Add((byte)((value & 0xFF00) >> 8));
            data.Add((byte)((value & 0xFF0000) >> 16));
            data.Add((byte)((value & 0xFF000000) >> 24));
        }

        public static void AddInt32(int value, IList<byte> data)
        {
            AddUInt32((uint)value, data);
        }

        /// <summary>
        /// ToArgb gives 0xAARRGGBB, so the bytes go out as blue, green, red, alpha.
        /// </summary>
        public static void AddColor(Color value, IList<byte> data)
        {
            AddUInt32((uint)value.ToArgb(), data);
        }

        public static Color GetColor(IList<byte> data, ref int startPos)
        {
            return Color.FromArgb(GetInt32(data, ref startPos));
        }

        /// <summary>
        /// The non-ref overloads read from a copy of the position, so the caller's index is not
        /// advanced.
        /// </summary>
        internal static int GetInt32(IList<byte> data, int startPos)
        {
            int iStartPos = startPos;
            return GetInt32(data, ref iStartPos);
        }


        /// <summary>
        /// Reads four bytes lowest first and advances startPos by four; a top byte of 0x80 or more
        /// gives a negative result.
        /// </summary>
        internal static int GetInt32(IList<byte> data, ref int startPos)
        {
            return data[startPos++]
                    + (data[startPos++] << 8)
                    + (data[startPos++] << 16)
                    + (data[startPos++] << 24);
        }

        public static UInt16 GetUShort(IList<byte> data, int startPos)
        {
            int iStartPos = startPos;
            return GetUShort(data, ref iStartPos);
        }

        /// <summary>
        /// Advances startPos by two.
        /// </summary>
        public static UInt16 GetUShort(IList<byte> data, ref int startPos)
        {
            return (ushort)( data[startPos++]
                    + (ushort)(data[startPos++] << 8));
        }

        public static UInt32 GetUInt(IList<byte> data, ref int startPos)
        {

            // The top byte is shifted as a UInt32, so values of 0x80000000 and above stay
            // positive.
            return (UInt32) (data[startPos++]
                    + (data[startPos++] << 8)
                    + (data[startPos++] << 16))
                    + ((UInt32)data[startPos++] << 24);
        }

        public static UInt32 GetUInt(IList<byte> data, int startPos)
        {
            int iStartPos = startPos;
            return GetUInt(data, ref iStartPos);
        }

        /// <summary>
        /// Reads the low word first, matching AddULong, and advances by eight.
        /// </summary>
        public static ulong GetULong(IList<byte> data, ref int startPos)
        {
            ulong lowPart = GetUInt(data, ref startPos);
            ulong highPart = GetUInt(data, ref startPos);
            return lowPart | (highPart << 32);

        }

        public static ulong GetULong(IList<byte> data, int startPos)
        {
             int iStartPos = startPos;
            return GetULong(data, ref iStartPos);
        }

        /// <summary>
        /// Same byte order as GetULong; the unchecked block lets the high word's shift wrap into
        /// the sign bit.
        /// </summary>
        public static long GetLong(IList<byte> data, ref int startPos)
        {
            unchecked
            {
                ulong lowPart = GetUInt(data, ref startPos);
                long highPart = GetUInt(data, ref startPos);
                return (long)lowPart | (highPart << 32);
            }

        }

        /// <summary>
        /// Reverses AddDouble: the 64-bit pattern is turned back into a double on this machine.
        /// </summary>
        public static double GetDouble(IList<byte> data, ref int startPos)
        {
            return BitConverter.ToDouble(BitConverter.GetBytes(GetULong(data, ref startPos)),0);
        }

        public static float GetSingle(IList<byte> data, ref int startPos)
        {
            return BitConverter.ToSingle(BitConverter.GetBytes(GetUInt(data, ref startPos)),0);
        }

        public static double GetDouble(IList<byte> data, int startPos)
        {
            int iStartPos = startPos;
            return GetDouble(data, ref iStartPos);
        }

        /// <summary>
        /// Signed read: bytes FF FF give 255 plus -256, that is -1.
        /// </summary>
        public static Int16 GetShort(IList<byte> data, ref int startPos)
        {
            return (short) (data[startPos++] + (short)(data[startPos++] << 8));
        }


        /// <summary>
        /// Reads a length byte and returns a view of that many following bytes. endPos is the index
        /// just past them, where the next field starts. Throws if the length runs past the data.
        /// </summary>
        public static DataPackageView GetBytes(IList<byte> data, int startPos, out int endPos)
        {
            int length = data[startPos++];
            if (length + startPos > data.Count)
            {
                throw new Exception("The byte[] in the data package is defined longer as there is available data.");
            }
            endPos = startPos + length;
            return new DataPackageView(data, startPos, length);
        }

        /// <summary>
        /// Same length-prefixed layout as GetBytes, decoded as UTF-8; a zero length returns "" and
        /// leaves endPos one past the length byte.
        /// </summary>
        public static string GetText(IList<byte> data, int startPos, out int endPos)
        {
            int length = data[startPos++];
            if (length + startPos > data.Count)
            {
                throw new Exception("The string in the data package is defined longer as there is available data.");
            }
            endPos = startPos + length;
            if (data is byte[])
            {
                return System.Text.Encoding.UTF8.GetString((byte[])data, startPos, length);
            }
            else
            {
                // GetString needs an array, so any other list is copied whole and decoded at the
                // same offsets.
                byte[] dummy = new byte[data.Count];
                data.CopyTo(dummy, 0);
                return System.Text.Encoding.UTF8.GetString(dummy, startPos, length);
            }
        }
    }
}

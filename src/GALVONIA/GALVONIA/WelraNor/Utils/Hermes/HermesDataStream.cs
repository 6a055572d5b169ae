/*
 * Serializes and parses Hermes values in one growing byte list with a single read pointer. Write
 * methods append at the end whatever the pointer is, while read methods consume from the pointer
 * forward, so a stream can be filled and then read back from the start. ClearStream and
 * ResetReadPosition reset the pointer. Multi-byte integers are little-endian, byte arrays carry a
 * one-byte length prefix, strings carry a variable-length UTF-8 byte count, and bit fields are raw
 * bytes whose size the reader must supply. Typed reads throw EndOfStreamException on short data,
 * whereas ReadBytes returns whatever is left.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;

namespace GALVONIA.WelraNor.Utils.Hermes
{
    [CLSCompliant(false)]
    class HermesDataStream
    {
        const int _maxLengthByteArray = 255;
        const int _maxLengthString = 255;
        const string _errorByteArrayTooLong = "A Hermes byte array cannot have more than {0} bytes!";
        const string _errorStringTooLong = "A Hermes string cannot have more than {0} bytes!";
        const string _errorEndOfStreamWhenReadingType = "End of stream when reading {0} at position {1}. Stream size is {2} bytes.";
        const string _errorEndOfStreamReadBytes = "End of stream when reading {0} bytes starting at position {1}. Stream size is {2} bytes.";
        const string _errorEndOfStreamReadBitfield = "End of stream when reading {0} bytes starting at position {1}. Streams size is {2} bytes.";
        const string _errorEndOfStreamReadByteArrayHeader = "Reached end of stream when reading Hermes byte array header starting at {0}. Stream size is {1} bytes.";
        const string _errorEndOfStreamReadByteArrayData = "Reached end of stream when reading Hermes byte array starting at {0}, expected {1} byte. Stream size is {2} bytes.";
        const string _errorEndOfStreamReadStringHeader = "Reached end of stream when reading Hermes string header starting at {0}. Stream size is {1} bytes.";
        const string _errorEndOfStreamReadStringData = "Reached end of stream when reading Hermes string starting at {0}, expected {1} byte. Stream size is {2} bytes.";

        readonly List<byte> _dataStream = new List<byte>();
        int _readPointer = 0;

        /// <summary>
        /// Central read helper. With a message, a request past the end throws and the pointer stays
        /// put; without one, the length is cut to the bytes left. Negative lengths become 0, so
        /// ReadBytes(-3) returns an empty array without moving the pointer.
        /// </summary>
        byte[] ReadFromDataStream(int length, string exceptionMessage, params object[] exceptionParams)
        {
            if (_readPointer + length > _dataStream.Count)
            {
                if (!string.IsNullOrEmpty(exceptionMessage))
                {
                    throw new System.IO.EndOfStreamException(string.Format(exceptionMessage, exceptionParams));
                }

                length = _dataStream.Count - _readPointer;
            }

            if (length < 0)
            {
                length = 0;
            }

            var result = new byte[length];
            if (length > 0)
            {
                _dataStream.CopyTo(_readPointer, result, 0, length);
            }
            _readPointer += length;

            return result;
        }

        public int Size
        {
            get { return _dataStream.Count; }
        }

        //
        // Write functions
        //
        public void WriteByte(byte value)
        {
            _dataStream.Add(value);
        }

        public void WriteBytes(IList<byte> buffer)
        {
            _dataStream.AddRange(buffer);
        }

        public void WriteBytes(params byte[] values)
        {
            _dataStream.AddRange(values);
        }

        /// <summary>
        /// The count is written as one byte before the data, which is why more than 255 bytes are
        /// rejected; an empty list writes just a 0.
        /// </summary>
        public void WriteByteArray(IList<byte> buffer)
        {
            if (buffer.Count > _maxLengthByteArray)
            {
                throw new ArgumentException(string.Format(_errorByteArrayTooLong, _maxLengthByteArray));
            }

            _dataStream.Add((byte)buffer.Count);
            _dataStream.AddRange(buffer);
        }

        public void WriteByteArray(params byte[] values)
        {
            if (values.Length > _maxLengthByteArray)
            {
                throw new ArgumentException(string.Format(_errorByteArrayTooLong, _maxLengthByteArray));
            }

            _dataStream.Add((byte)values.Length);
            _dataStream.AddRange(values);
        }

        /// <summary>
        /// Low byte first: 0x1234 is written as 0x34, 0x12.
        /// </summary>
        public void WriteWord(ushort value)
        {
            _dataStream.Add((byte)(value & 0xff));
            _dataStream.Add((byte)((value & 0xff00) >> 8));
        }

        public void WriteDWord(uint value)
        {
            _dataStream.Add((byte)(value & 0x000000ff));
            _dataStream.Add((byte)((value & 0x0000ff00) >> 8));
            _dataStream.Add((byte)((value & 0x00ff0000) >> 16));
            _dataStream.Add((byte)((value & 0xff000000) >> 24));
        }

        /// <summary>
        /// The bit pattern is kept, so -1 is written as FF FF FF FF.
        /// </summary>
        public void WriteInt32(int value)
        {
            WriteDWord((uint)value);
        }

        /// <summary>
        /// Splits the length into 7-bit groups, least significant first, and sets 0x80 on every
        /// byte but the last. Example: 200 becomes 0xC8 (0x80 | 72) then 0x01; 128 becomes 0x80
        /// then 0x01; 0 is the single byte 0.
        /// </summary>
        private static IEnumerable<byte> EncodeStringLength(int length)
        {
            IList<byte> lengthField = new List<byte>();
            if (length == 0)
            {
                lengthField.Add(0);
                return lengthField;
            }
            while(length > 0)
            {
                if (length <= 127)
                {
                    lengthField.Add((byte)length);
                    break;
                }

                var oneByte = (byte)((byte)0x80 | (length&0x7F));
                lengthField.Add(oneByte);

                length >>= 7;
            }
            return lengthField;
        }

        /// <summary>
        /// Inverse of EncodeStringLength: adds each byte's low 7 bits, shifted by 7 per position,
        /// until a byte without 0x80 appears; 0xC8 0x01 gives 72 + (1 &lt;&lt; 7) = 200. Each byte
        /// goes through ReadByte, so a header cut off part-way throws EndOfStreamException.
        /// </summary>
        private static int DecodeStringLength(HermesDataStream stream)
        {
            int result = 0;
            int shift = 0;
            bool hasNext;
            do
            {
                byte b = stream.ReadByte();
                hasNext = (b & 0x80) > 0;
                result += (b & 0x7F) << (shift * 7);           
                shift++;     
            }
            while(hasNext);
            return result;
        }

        /// <summary>
        /// The length prefix counts UTF-8 bytes, not characters.
        /// </summary>
        public void WriteString(string value)
        {
            byte[] quoted = Encoding.UTF8.GetBytes(value);
            _dataStream.AddRange(EncodeStringLength(quoted.Length));
            _dataStream.AddRange(quoted);
        }

        public void WriteBitField(HermesBitField value)
        {
            WriteBytes(value.ToArray());
        }

        public void ClearStream()
        {
            _dataStream.Clear();
            ResetReadPosition();
        }


        //
        // Read functions
        //
        public byte ReadByte()
        {
            return ReadFromDataStream(1, _errorEndOfStreamWhenReadingType, "Byte", _readPointer, Size)[0];
        }

        public byte[] ReadBytes(int nr)
        {
            return ReadFromDataStream(nr, null);
        }

        public byte[] ReadByteArray()
        {
            // This check makes an empty remainder report a header error. The length byte is then
            // read straight from the list, and the data error refers to the header's position.
            if (_readPointer >= _dataStream.Count)
            {
                throw new System.IO.EndOfStreamException(string.Format(_errorEndOfStreamReadByteArrayHeader, _readPointer, Size));
            }
            int lengthPointer = _readPointer;
            int arrayLength = _dataStream[_readPointer++];
            return ReadFromDataStream(arrayLength, _errorEndOfStreamReadByteArrayData, lengthPointer, arrayLength, Size);
        }

        public ushort ReadWord()
        {
            byte[] bytes = ReadFromDataStream(2, _errorEndOfStreamWhenReadingType, "Word", _readPointer, Size);
            return (ushort)(bytes[0] + (bytes[1] << 8));
        }

        public uint ReadDWord()
        {
            byte[] bytes = ReadFromDataStream(4, _errorEndOfStreamWhenReadingType, "DWord", _readPointer, Size);
            return (uint)bytes[0] + ((uint)bytes[1] << 8) + ((uint)bytes[2] << 16) + ((uint)bytes[3] << 24);
        }

        public Int32 ReadInt32()
        {
            byte[] bytes = ReadFromDataStream(4, _errorEndOfStreamWhenReadingType, "Int32", _readPointer, Size);
            // The top byte shifted by 24 lands in the sign bit, so FF FF FF FF reads as -1,
            // mirroring WriteInt32.
            return (Int32)bytes[0] + ((Int32)bytes[1] << 8) + ((Int32)bytes[2] << 16) + ((Int32)bytes[3] << 24);
        }

        public string ReadString()
        {
            // Only the first header byte is checked up front; later header bytes are checked by
            // ReadByte inside DecodeStringLength.
            if (_readPointer >= _dataStream.Count)
            {
                throw new System.IO.EndOfStreamException(string.Format(_errorEndOfStreamReadStringHeader, _readPointer, Size));
            }
            int lengthPointer = _readPointer;
            int length = DecodeStringLength(this);
            var bytes = ReadFromDataStream(length, _errorEndOfStreamReadStringData, lengthPointer, length, Size);
            return Encoding.UTF8.GetString(bytes, 0, length);
        }

        /// <summary>
        /// size must be 1 to 4. Size 0, a negative size, or a larger size whose bytes are available
        /// all end in ArgumentException from the HermesBitField constructor; too few bytes throw
        /// EndOfStreamException first.
        /// </summary>
        public HermesBitField ReadBitField(int size)
        {
            var bytes = ReadFromDataStream(size, _errorEndOfStreamReadBitfield, size, _readPointer, Size);
            return new HermesBitField(bytes);
        }

        public void ResetReadPosition()
        {
            _readPointer = 0;
        }
    }
}

/*
 * Holds the list type, list flags and the minimum, maximum and default parameters of a line list,
 * and encodes them as a ten-byte set-list-type sequence that can also be parsed back. The
 * properties store values as given without range checks; the only limits come from the byte
 * layout.
 */
using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.ProtocolLayer;

namespace GALVONIA.WelraNor.RalraRia.Classic.List
{
    class SetListTypeCommandImpl : CommandImpl, ISetListTypeCommand
    {
        #region Fields

        /// <summary>
        /// Starts at the struct default of zero, because the constructor does not set flags.
        /// </summary>
        ListFlags _flags;
        OMList _type;
        int _minParam;
        int _maxParam;
        int _defaultParam;

        #endregion
        #region Construction

        public SetListTypeCommandImpl(OMList type, int minParam, int maxParam, int defaultParam)
            : base()
        {
            _type = type;
            _minParam = minParam;
            _maxParam = maxParam;
            _defaultParam = defaultParam;
        }

        #endregion
        #region Presentation Member
        public override bool Sensitive
        {
            get
            {
                return false;
            }
            set
            {
            }
        }
        #endregion
        #region ISetListTypeCommand Member

        public ListFlags Flags
        {
            get
            {
                return _flags;
            }
            set
            {
                _flags = value;
            }
        }

        public OMList Type
        {
            get
            {
                return _type;
            }
            set
            {
                _type = value;
            }
        }

        public int MaxParam
        {
            get
            {
                return _maxParam;
            }
            set
            {
                _maxParam = value;
            }
        }

        public int MinParam
        {
            get
            {
                return _minParam;
            }
            set
            {
                _minParam = value;
            }
        }

        public int DefaultParam
        {
            get
            {
                return _defaultParam;
            }
            set
            {
                _defaultParam = value;
            }
        }

        #endregion

        #region IData Member

        public byte[] RawData
        {
            get
            {
                // Layout is ESC, 0xA1, the type byte and the flags high byte, then minimum,
                // maximum and default as two bytes each, low byte first. For example, a maximum of
                // 300 (0x012C) becomes 0x2C, 0x01. Parameter bits above 16 and the low byte of the
                // flags are not sent.
                return new byte[] { 0x1B, 0xA1, (byte)_type, 
                                    (byte)((_flags.AsValue & 0xFF00) >> 8), 
                                    (byte)((_minParam  & 0x00FF)),
                                    (byte)((_minParam  & 0xFF00) >> 8), 
                                    (byte)((_maxParam   & 0x00FF)),
                                    (byte)((_maxParam  & 0xFF00) >> 8), 
                                    (byte)((_defaultParam  & 0x00FF)),
                                    (byte)((_defaultParam & 0xFF00)  >> 8)
                };
            }
            set
            {
                // Only the length is checked; bytes 0 and 1 are not compared with the escape and
                // opcode.
                if (value.Length != 10)
                    throw new ArgumentOutOfRangeException("SetListType commands have exactly 10 bytes!");
                // Byte 3 is restored into the high byte of the flags and the low byte becomes
                // zero, mirroring the getter, which sends only the high byte.
                _flags.AsValue = value[3] << 8;
                _type = (OMList)value[2];
                _minParam = (int)value[4];
                // Each parameter is rebuilt low byte first; for example, bytes 0x2C, 0x01 give
                // 0x2C + 0x0100 = 300.
                _minParam += value[5] << 8;
                _maxParam = (int)value[6];
                _maxParam += value[7] << 8;
                _defaultParam = (int)value[8];
                _defaultParam += value[9] << 8;
            }
        }

        public int RawDataLength
        {
            get
            {
                return 10;
            }
        }

        #endregion
    }
}

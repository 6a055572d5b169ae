/*
 * Holds a bit field of 1 to 4 bytes in one UInt32, with bit i of the field at bit i of the
 * integer. Bytes convert in little-endian order: byte i of an array holds bits 8*i to 8*i+7. For a
 * given size, the byte-array constructor and ToArray are therefore inverses. The indexer, and
 * through it ToString, check indexes against size*8 bits.
 */
using System;
using System.Linq;
using System.Text;

namespace GALVONIA.WelraNor.Utils.Hermes
{
    [CLSCompliant(false)]
    class HermesBitField
    {
        public const int MaxSize = 4;

        public HermesBitField(int size)
        {
            if (size > MaxSize || size < 1)
            {
                throw new ArgumentException("Minimum size of a HermesBitField is 1, maximum size of a HermesBitField is " + MaxSize);
            }
            _size = size;
        }

        public HermesBitField(int size, uint initialValue)
            : this(size)
        {
            _data = initialValue;
        }

        /// <summary>
        /// The array length becomes the size, so an empty array or one longer than 4 bytes throws
        /// ArgumentException from the size constructor.
        /// </summary>
        internal HermesBitField(byte[] bytes)
            : this(bytes.Length)
        {
            for(int i=0; i<_size; ++i)
            {
                _data += (uint)bytes[i] << (i * 8);
            }
        }

        /// <summary>
        /// Example: size 2 with value 0x0102 gives { 0x02, 0x01 }. Bits above size*8 that were set
        /// through the uint constructor are dropped here.
        /// </summary>
        internal byte[] ToArray()
        {
            byte[] result = new byte[_size];
            for (int i = 0; i < _size; ++i)
            {
                result[i] = (byte)((_data >> (i * 8)) & 0xff);
            }
            return result;
        }
        
        public int Size
        {
            get { return _size; }
        }

        public bool this[int index]
        {
            get
            {
                CheckIndex(index);
                return (_data & (1 << index)) != 0;
            }
            set
            {
                CheckIndex(index);
                if (value)
                {
                    _data |= (uint)(1 << index);
                }
                else
                {
                    _data &= ~(uint)(1 << index);
                }
            }
        }

        /// <summary>
        /// Prints every bit from the most significant byte down, after a "0x" prefix; size 1 with
        /// value 5 gives "0x00000101".
        /// </summary>
        public override string ToString()
        {
            StringBuilder sb = new StringBuilder("0x");

            for (int i = _size - 1; i > -1; --i)
            {
                for(int j = 7; j>-1; --j)
                {
                    sb.Append(this[i*8+j] ? "1" : "0");
                }
            }
            return sb.ToString();
        }

        /// <summary>
        /// Only the stored value is compared, so fields of different sizes with equal values are
        /// equal, which keeps Equals consistent with GetHashCode.
        /// </summary>
        public override bool Equals(object obj)
        {
            HermesBitField other = obj as HermesBitField;
            return other != null && _data == other._data;
        }

        public override int GetHashCode()
        {
            return (int)_data;
        }

        private void CheckIndex(int index)
        {
            if (index < 0 || index >= _size * 8)
            {
                throw new ArgumentException("Index too high for _size of BitField!");
            }
        }

        private int _size;
        private UInt32 _data = 0;
    }
}

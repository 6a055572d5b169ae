// Written from its callers (the Hermes cryptography and MSR classes): no file of the part holds it.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Runtime.InteropServices;

namespace GALVONIA.WelraNor.Hermes.Cryptography
{
    /// <summary>
    /// Key material and card data: a byte buffer pinned in memory that is cleared when disposed (as
    /// PinnedByteArray), so no copies of it are left behind by the garbage collector.
    /// </summary>
    public sealed class SecureByteArray : IEnumerable<byte>, IDisposable
    {
        private byte[] _data;
        private GCHandle _handle;
        private int _length;

        /// <summary>A buffer of the given capacity; its length grows with AddByte (or stands at the capacity when zeroed).</summary>
        public SecureByteArray(int size)
        {
            Alloc(size);
            _length = size;
        }

        /// <summary>A copy of another buffer.</summary>
        public SecureByteArray(SecureByteArray source)
        {
            Alloc(source.Length);
            Buffer.BlockCopy(source._data, 0, _data, 0, source.Length);
            _length = source.Length;
        }

        /// <summary>A copy of the first <paramref name="length"/> bytes of <paramref name="data"/>.</summary>
        public SecureByteArray(byte[] data, int length)
        {
            Alloc(length);
            Buffer.BlockCopy(data, 0, _data, 0, length);
            _length = length;
        }

        /// <summary>A copy of <paramref name="data"/>; the source is cleared after the copy when <paramref name="clearSource"/> is set.</summary>
        public SecureByteArray(byte[] data, bool clearSource)
            : this(data, data.Length)
        {
            if (clearSource)
                Array.Clear(data, 0, data.Length);
        }

        private void Alloc(int size)
        {
            _data = new byte[size];
            _handle = GCHandle.Alloc(_data, GCHandleType.Pinned);
        }

        ~SecureByteArray()
        {
            Destroy();
        }

        public int Length
        {
            get { return _length; }
        }

        public byte this[int index]
        {
            get { return GetByte(index); }
            set
            {
                if (index < 0 || index >= _length)
                    throw new IndexOutOfRangeException("SecureByteArray.SetByte()");
                _data[index] = value;
            }
        }

        public byte GetByte(int index)
        {
            if (index < 0 || index >= _length)
                throw new IndexOutOfRangeException("SecureByteArray.GetByte()");
            return _data[index];
        }

        /// <summary>Appends a byte, growing the pinned buffer (the old one is cleared) when it is full.</summary>
        public void AddByte(byte value)
        {
            if (_length == _data.Length)
            {
                byte[] old = _data;
                GCHandle oldHandle = _handle;
                Alloc(Math.Max(16, old.Length * 2));
                Buffer.BlockCopy(old, 0, _data, 0, _length);
                Array.Clear(old, 0, old.Length);
                oldHandle.Free();
            }
            _data[_length++] = value;
        }

        public IEnumerator<byte> GetEnumerator()
        {
            for (int i = 0; i < _length; i++)
                yield return _data[i];
        }

        IEnumerator IEnumerable.GetEnumerator()
        {
            return GetEnumerator();
        }

        private void Destroy()
        {
            if (_handle.IsAllocated)
            {
                Array.Clear(_data, 0, _data.Length);
                _handle.Free();
            }
            _length = 0;
        }

        public void Dispose()
        {
            Destroy();
            GC.SuppressFinalize(this);
        }
    }
}

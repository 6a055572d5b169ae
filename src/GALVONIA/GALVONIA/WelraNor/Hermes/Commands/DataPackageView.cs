/*
 * Presents a window of an existing byte list as a read-only IList<byte>. The constructor fixes a
 * start offset and a length. Every read (indexer, IndexOf, Contains, CopyTo, enumeration) adds the
 * start offset to a view-relative index before it touches the shared list. No bytes are copied
 * when the view is made, so later changes to the underlying list show through the view. Methods
 * that would change the list throw NotSupportedException.
 */
using System;
using System.Collections.Generic;

namespace GALVONIA.WelraNor.Hermes.Commands
{
    public class DataPackageView : IList<byte>
    {
        public DataPackageView(IList<byte> data, int startPos, int len)
        {
            if (startPos < 0)
            {
                throw new ArgumentOutOfRangeException("startPos");
            }
            if (len < 0)
            {
                throw new ArgumentOutOfRangeException("len");
            }
            _data = data;
            _startPos = startPos;
            // Lengths that run past the end of the list are clamped: with 10 bytes, start 8 and
            // len 5 give a length of 2, and start 12 gives max(0, -2) = 0, an empty view.
            if(startPos+len > data.Count)
            {
                _len = Math.Max(0, data.Count - _startPos);
            }
            else
            {
                _len = len;
            }
        }

        /// <summary>
        /// index is relative to this view's start. The result shares the same underlying list and
        /// goes through the constructor, so a negative combined start throws and the length is
        /// clamped against the underlying list.
        /// </summary>
        public DataPackageView GetSubView(int index, int count)
        {
            return new DataPackageView(_data, _startPos + index, count); 
        }

        /// <summary>
        /// Returns the first match as a position within the view, not within the underlying list,
        /// or -1 if there is none.
        /// </summary>
        private int IndexOfInternal(byte item)
        {
            for(int pos = 0; pos<_len; pos++)
            {
                if (_data[pos+_startPos] == item)
                {
                    return pos;
                }
            }
            return -1;
        }
        
        void ICollection<byte>.Add(byte item)
        {
            throw new NotSupportedException();
        }

        void ICollection<byte>.Clear()
        {
            throw new NotSupportedException();
        }

        bool ICollection<byte>.Contains(byte item)
        {
            return IndexOfInternal(item) >= 0; 
        }

        /// <summary>
        /// Copies min(_len, count) bytes, reading from sourceStartIndex within the view onward; for
        /// example, sourceStartIndex 2 and count 3 copy view bytes 2..4 into
        /// array[arrayIndex..arrayIndex+2].
        /// </summary>
        public void CopyTo(byte[] array, int arrayIndex, int sourceStartIndex, int count)
        {
            for(int i=0; i<_len && i<count; ++i)
            {
                array[arrayIndex + i] = _data[i + _startPos + sourceStartIndex];            
            }
        }

        public void CopyTo(byte[] array, int arrayIndex)
        {
            for (int i = 0; i < _len; ++i)
            {
                array[arrayIndex + i] = _data[i + _startPos];
            }
        }

        public int Count
        {
            get { return _len; }
        }

        public bool IsReadOnly
        {
            get { return false; }
        }

        bool ICollection<byte>.Remove(byte item)
        {
            throw new NotSupportedException();
        }

        IEnumerator<byte> IEnumerable<byte>.GetEnumerator()
        {
            for(int i=0; i<_len; ++i)
            {
                yield return _data[i + _startPos];            }
        }

        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator()
        {
            for (int i = 0; i < _len; ++i)
            {
                yield return _data[i + _startPos];
            }
        }

        int IList<byte>.IndexOf(byte item)
        {
            return IndexOfInternal(item); 
        }

        void IList<byte>.Insert(int index, byte item)
        {
            throw new NotSupportedException();
        }

        void IList<byte>.RemoveAt(int index)
        {
            throw new NotSupportedException();
        }

        public byte this[int index]
        {
            get
            {
                // Bounds are checked against the view length, so an index that is valid in the
                // underlying list but outside the window still throws.
                if (index < 0 || index >= _len)
                {
                    throw new ArgumentOutOfRangeException("index");
                    
                }
                return _data[index + _startPos];
            }
            set
            {
                throw new NotSupportedException();
            }
        }


        IList<byte> _data;
        int _startPos;
        int _len;
    }
}

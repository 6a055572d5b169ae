/*
 * Keeps values of a comparable value type in ascending order in a linked list. Duplicates are
 * kept, and a new equal value goes after the existing ones. Insertion checks both ends first, so
 * adding values in ascending order takes constant time. Any other insert walks from the head.
 */
using System;
using System.Collections.Generic;
using System.Collections;

namespace GALVONIA.WelraNor.Hermes
{
    /// <summary>
    /// kind of set: adding elements keeps the order
    /// </summary>
    internal class SortedLinkedList<ID_TYPE> : IEnumerable<ID_TYPE> where ID_TYPE : struct, IComparable<ID_TYPE>
    {
        public void Add(IEnumerable<ID_TYPE> values)
        {
            foreach (ID_TYPE id in values)
            {
                AddID(id);
            }
        }

        /// <summary>
        /// Example: for the list 2,5,9, adding 9 appends, and adding 1 goes first. Adding 6 walks
        /// to 9, the first larger value, and inserts before it, giving 2,5,6,9. The walk always
        /// finds a node because the value is already known to be below the last one.
        /// </summary>
        public void AddID(ID_TYPE id)
        {
            // if no element stored yet, AddFirst
            if (_IDs.Count == 0)
            {
                _IDs.AddFirst(id);
                return;
            }

            // if greater than or equal to last element, AddLast
            if (id.CompareTo(_IDs.Last.Value) >= 0)
            {
                _IDs.AddLast(id);
                return;
            }

            // if less than first element, AddFirst
            if (id.CompareTo(_IDs.First.Value) < 0)
            {
                _IDs.AddFirst(id);
                return;
            }

            // seems IDs will get inserted somewhere in the middle:
            for (LinkedListNode<ID_TYPE> node = _IDs.First; node != null; node = node.Next)
            {
                if (id.CompareTo(node.Value) < 0)
                {
                    _IDs.AddBefore(node, id);
                    return;
                }
            }
        }

        public void RemoveID(ID_TYPE id)
        {
            // Removes only the first equal value; a missing value is ignored.
            _IDs.Remove(id);
        }

        public bool Contains(ID_TYPE id)
        {
            // Linear search over the list.
            return _IDs.Contains(id);
        }

        public void Clear()
        {
            _IDs.Clear();
        }

        /// <summary>
        /// Null when the list is empty. Otherwise these are the head and the tail, which are the
        /// smallest and largest values.
        /// </summary>
        public ID_TYPE? Min { get { return (_IDs.Count > 0) ? new ID_TYPE?(_IDs.First.Value) : null; } }
        public ID_TYPE? Max { get { return (_IDs.Count > 0) ? new ID_TYPE?(_IDs.Last.Value) : null; } }

        public IEnumerator<ID_TYPE> GetEnumerator()
        {
            // Enumerates in ascending order. Changing the list during enumeration makes the
            // LinkedList enumerator throw.
            return _IDs.GetEnumerator();
        }

        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator()
        {
            return this.GetEnumerator();
        }

        LinkedList<ID_TYPE> _IDs = new LinkedList<ID_TYPE>();
    }
}

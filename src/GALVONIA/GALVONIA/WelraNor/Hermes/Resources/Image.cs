/*
 * Identifies an image resource by an ID that the constructor limits to 0 through 0xFFFF. Two Image
 * objects are equal when their IDs match, and the ID itself serves as the hash code, which is
 * consistent with that equality.
 */
using System;

namespace GALVONIA.WelraNor.Hermes.Resources
{
    public class Image
    {
        private int _id;
        internal Image(int id)
        {
            if (id < 0 || id > 0xFFFF)
                throw new ArgumentOutOfRangeException("id", "An id must be in [0x0000,0xFFFF]");
            this._id = id;
        }

        internal int ID { get { return this._id; } }

        public override bool Equals(object obj)
        {
            Image other = obj as Image;
            if (other == null)
                return false;
            return this.ID.Equals(other.ID);
        }

        public override int GetHashCode()
        {
            return this.ID;
        }
    }
}

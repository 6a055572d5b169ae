/*
 * Refers to a large value stored as a file and identified by a 16-bit id, with subclasses marking
 * it as a string or a byte array. FilePath formats the id as four uppercase hex digits, placed
 * under tmp/android when FromHandheld is set and under data/android otherwise. For example, id 300
 * gives data/android/012C.
 */
using System;

namespace GALVONIA.WelraNor.Hermes.Android
{
	public class RemoteLargeValue
	{
		public Int32 FileID { get; private set; }
		internal bool FromHandheld { get; set; }

		private RemoteLargeValue() { }
		internal RemoteLargeValue(UInt16 fileId)
		{
			FileID = fileId;
			FromHandheld = false;
		}
		internal RemoteLargeValue(UInt16 fileId, bool fromHandheld)
		{
			FileID = fileId;
			FromHandheld = fromHandheld;
		}

		public string FilePath
		{
			get
			{
				string path = FileID.ToString("X4");
				if (FromHandheld)
					return "tmp/android/" + path;
				else
					return "data/android/" + path;
			}
		}
	}

	public class RemoteLargeString : RemoteLargeValue
	{
		public RemoteLargeString(UInt16 fileId) : base(fileId) { }
		internal RemoteLargeString(UInt16 fileId, bool fromHandheld) : base(fileId, fromHandheld) { }
	}
	public class RemoteLargeByteArray : RemoteLargeValue
	{
		public RemoteLargeByteArray(UInt16 fileId) : base(fileId) { }
		internal RemoteLargeByteArray(UInt16 fileId, bool fromHandheld) : base(fileId, fromHandheld) { }
	}
}

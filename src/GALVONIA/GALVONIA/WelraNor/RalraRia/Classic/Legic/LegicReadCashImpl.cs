/*
 * Builds and caches the byte frame for the Legic cash-read command from the base timeout and
 * search options, rebuilding it only while the dirty flag is set.
 */
namespace GALVONIA.WelraNor.RalraRia.Classic.Legic
{
	using System;
    using GALVONIA.WelraNor.OMCmdMsg;

	/// <summary>
	/// Implementation of Legic Read Cash Command
	/// </summary>
	internal class LegicReadCashImpl : LegicCommandImpl, ILegicCommand
	{
		public override byte[] RawData
		{
			get
			{
				if(this._isDirty)
				{
					byte[] uid = this.SearchProperties.SearchUIDAsBytes;
					byte[] str = this.SearchProperties.SearchStringAsBytes;
					int idx=0;
					// The 0x0a fixed bytes are 5 header bytes, the UID length, and the index,
					// segment, 0x07 and string-length bytes; a 2-byte UID and no string give 12
					// bytes, with byte 3 set to 8.
					int cmdLength = 0x0a + uid.Length + str.Length;
					byte[] rData = new byte[cmdLength];
					rData[idx++] = 0x1b;
					rData[idx++] = 0xb6;
					rData[idx++] = 0x04;
					rData[idx++] = (byte)(cmdLength - 4);
					rData[idx++] = (byte)this.Timeout;
					rData[idx++] = (byte)uid.Length;
					if(uid.Length>0)
					{
						Buffer.BlockCopy(uid,0,rData,idx,uid.Length);
						idx += uid.Length;
					}
					rData[idx++] = (byte)this.SearchProperties.SearchIndex;
					rData[idx++] = (byte)this.SearchProperties.SegmentType;
					rData[idx++] = 0x07;
					rData[idx++] = (byte)str.Length;
					if(str.Length>0)
					{
						Buffer.BlockCopy(str,0,rData,idx,str.Length);
					}
					base.RawData = rData;
					this._isDirty = false;
				}
				return base.RawData;
			}
		}
	}
}

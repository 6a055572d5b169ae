/*
 * Builds the byte frame for a Legic command that raises or lowers a 24-bit amount; the
 * constructor's flag picks one of two operation bytes. RawData assembles the frame from that byte,
 * the amount, the base timeout and the search options, then caches it in base.RawData until a
 * setter marks it dirty again.
 */
namespace GALVONIA.WelraNor.RalraRia.Classic.Legic
{
	using System;
    using GALVONIA.WelraNor.OMCmdMsg;
	using GALVONIA.Text;

	/// <summary>
	/// Implementation of Legic Value Command
	/// </summary>
	internal class LegicDeReValuateCashImpl : LegicCommandImpl, ILegicCommand
	{
		private byte _valuate;
		private int _value;
		private const byte revaluateValue=0xf1;
		private const byte devaluateValue=0x90;

        /// <summary>
        /// Always reports false; assignments are ignored.
        /// </summary>
        public override bool Sensitive
        {
            get
            {
               return false;
            }
            set { }
        }

		public LegicDeReValuateCashImpl(bool revaluate, int value)
		{
			_valuate = revaluate ? revaluateValue : devaluateValue;
			this.Value = value;
		}

		/// <summary>
		/// The range is 0 to 0xFFFFFF because the frame has three bytes for the amount. The dirty
		/// flag is set before the check, so a rejected value still forces a rebuild.
		/// </summary>
		public int Value
		{
			get
			{
				return _value;
			}
			set
			{
				this._isDirty = true;
				if(value>=0 && value <=0xffffff)
				{
					this._value = value;
				}
				else
				{
					throw new ArgumentOutOfRangeException("LegicDeReValuateCashImpl.Value: Parameter is out of range. Valid values are  0-16777215.");
				}
			}
		}
		public override byte[] RawData
		{
			get
			{
				if(this._isDirty)
				{
					byte[] uid = this.SearchProperties.SearchUIDAsBytes;
					byte[] str = this.SearchProperties.SearchStringAsBytes;
					int idx=0;
					// The 0x12 fixed bytes are 7 header and operation bytes, 6 amount bytes, the
					// UID length, and the index, segment, 0x07 and string-length bytes; with no
					// UID or string, cmdLength is 18 and byte 3 holds 14.
					int cmdLength = 0x12 + uid.Length + str.Length;
					byte[] rData = new byte[cmdLength];
					rData[idx++] = 0x1b;
					rData[idx++] = 0xb6;
					rData[idx++] = 0x05;
					rData[idx++] = (byte)(cmdLength - 4);
					rData[idx++] = (byte)this.Timeout;
					rData[idx++] = 0x07;
					rData[idx++] = this._valuate;
					// Each line writes one byte of the amount, high byte first, at idx and again
					// three places later. For 0x012345, bytes 7-9 and 10-12 both read 01 23 45;
					// the += 3 then skips the copy.
					rData[idx+3] = rData[idx++] = (byte)((this._value  & 0xff0000)>>16);
					rData[idx+3] = rData[idx++] = (byte)((this._value  & 0x00ff00)>>8);
					rData[idx+3] = rData[idx++] = (byte)(this._value   & 0x0000ff);
					idx+=3;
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

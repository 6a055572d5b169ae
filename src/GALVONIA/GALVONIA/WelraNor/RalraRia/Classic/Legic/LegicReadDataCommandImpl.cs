/*
 * Holds the settings of a Legic data-read command and turns them into a byte frame. Each setter
 * range-checks its value and marks the command dirty; RawData then rebuilds the frame once from
 * the CRC settings, the data range and the search options, and caches it in base.RawData. The
 * constructor starts with default CRC flags and search options for any segment type.
 */
namespace GALVONIA.WelraNor.RalraRia.Classic.Legic
{
	using System;
    using GALVONIA.WelraNor.OMCmdMsg;

	/// <summary>
	/// Implementation of Legic Read Command
	/// </summary>
	internal class LegicReadDataCommandImpl : LegicCommandImpl, ILegicReadDataCommand
	{
		private CRCFlagsPrime _crcFlagsPrime;
		private LegicCRC _legicCRCType;
		private int _crcAddress;
		private int _dataAddress;
		/// <summary>
		/// Defaults to one byte so a fresh command is within the 1-200 range.
		/// </summary>
		private int _dataLength = 0x01; 

		public LegicReadDataCommandImpl()
		{
			this._crcFlagsPrime = new CRCFlagsPrime();
            // The search options start with index 1 and stamp length 0.
            this.SearchProperties = new SearchSegmentProperties(LegicSegment.ANY);
		}

		/// <summary>
		/// Limited to 0-65535 because the frame gives the address two bytes.
		/// </summary>
		public int CRCAddress
		{
			get
			{
				return _crcAddress;
			}
			set
			{
				this._isDirty = true;
				if(value>=0 && value<=0xffff)
				{
					this._crcAddress = value;
				}
				else
				{
					throw new ArgumentOutOfRangeException("LegicReadDataCommandImpl.CRCAddress: Parameter is out of range. Valid values are 0-65535.");
				}
			}
		}
		public CRCFlagsPrime CRCFlagsPrime
		{
			get
			{
				return _crcFlagsPrime;
			}
			set
			{
				this._isDirty = true;
				this._crcFlagsPrime=value;
			}
		}
		public LegicCRC CRCType
		{
			get
			{
				return _legicCRCType;
			}
			set
			{
				this._isDirty = true;
				this._legicCRCType=value;
			}
		}
		public int DataAddress
		{
			get
			{
				return _dataAddress;
			}
			set
			{
				this._isDirty = true;
				if(value>=0 && value<=0xffff)
				{
					this._dataAddress = value;
				}
				else
				{
					throw new ArgumentOutOfRangeException("LegicReadDataCommandImpl.DataAddress: Parameter is out of range. Valid values are 0-65535.");
				}
			}
		}
		/// <summary>
		/// Capped at 0xC8 (200) bytes; the length goes into one frame byte.
		/// </summary>
		public int DataLength
		{
			get
			{
				return _dataLength;
			}
			set
			{
				this._isDirty = true;
				if(value>0 && value <=0xc8)
				{
					this._dataLength = value;
				}
				else
				{
					throw new ArgumentOutOfRangeException("LegicReadDataCommandImpl.DataLength: Parameter is out of range. Valid values are 1-200.");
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
					// The 0x11 fixed bytes are 5 header bytes, CRC type and flags, two 2-byte
					// addresses, the data length, the UID length, and the index, segment,
					// stamp-length and string-length bytes; with no UID or string, cmdLength is 17
					// and byte 3 holds 13.
					int cmdLength = 0x11 + uid.Length + str.Length;
					byte[] rData = new byte[cmdLength];
					int idx=0;
					rData[idx++] = 0x1b;
					rData[idx++] = 0xb6;
					rData[idx++] = 0x03;
					rData[idx++] = (byte)(cmdLength - 4);
					rData[idx++] = (byte)this.Timeout;
					rData[idx++] = (byte)this.CRCType;
					rData[idx++] = (byte)this.CRCFlagsPrime.AsValue;
					// Both addresses go high byte first: 0x1234 is written as 12 34.
					rData[idx++] = (byte)((this.CRCAddress & 0xff00)>>8);
					rData[idx++] = (byte)(this.CRCAddress  & 0x00ff);
					rData[idx++] = (byte)((this._dataAddress & 0xff00)>>8);
					rData[idx++] = (byte)(this._dataAddress  & 0x00ff);
					rData[idx++] = (byte)this.DataLength;
					rData[idx++] = (byte)uid.Length;
					if(uid.Length>0)
					{
						Buffer.BlockCopy(uid,0,rData,idx,uid.Length);
						idx += uid.Length;
					}
					rData[idx++] = (byte)this.SearchProperties.SearchIndex;
					rData[idx++] = (byte)this.SearchProperties.SegmentType;
					// Unlike the cash commands, which write a fixed 0x07 here, this frame carries
					// the stamp length from the search options.
					rData[idx++] = (byte)this.SearchProperties.StampLength;  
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

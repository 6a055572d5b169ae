namespace GALVONIA.WelraNor.RalraRia.Classic.Legic
{
	using System;
	using GALVONIA.Text;
	/// <summary>
	/// Search options for legic segment commands.
	/// </summary>
	internal struct SearchSegmentProperties
	{
		private int _searchIndex;
		private int _stampLength;
		private LegicSegment _legicSegmentType;

		/// <summary>
		/// When multiple tags are in place, the search string may be given in form of a character string.
		/// </summary>
		private byte[] _searchStringAsByteAr;

		/// <summary>
		/// When multiple tags are in place, the search UID can be given here. If also the search string is provided, only tags whose UID complies to the search UID and whose ID complies to the search string are searched.
		/// </summary>
		private byte[] _searchUIDAsBytes;


		public SearchSegmentProperties(LegicSegment legicSegmentType)
		{
			this._legicSegmentType = legicSegmentType;
			this._searchIndex = 0x01; //default
            this._searchStringAsByteAr = null;
            this._searchUIDAsBytes = null;
			this._stampLength = 0;
		}

		/// <summary>
		/// 0x01-0x7f
		/// If more Legic chips match the search parameters, the chip with the specified index is used.
		/// </summary>
		public int SearchIndex
		{
			get
			{
				return this._searchIndex;
			}
			set
			{
				if(value>0 && value<=0x7f)
				{
					this._searchIndex = value;
				}
				else
				{
					throw new ArgumentOutOfRangeException("SearchSegmentProperties.SearchIndex: Parameter is out of range. Valid values are 1-127.");
				}
			}
		}
		
		/// <summary>
		/// Returns the search string as a string.
	    /// Returns the search string for searching a legic tag with matching string. Can be null, if no search string is specified.
		/// </summary>
		public string SearchString
		{
			get
			{
				string retval="";
				if(this._searchStringAsByteAr!=null && this._searchStringAsByteAr.Length>0)
				{
					retval = GALVONIA.Text.Convert.ToAsciiHex(this._searchStringAsByteAr);
				}
				return retval;
			}
			set
			{
				if(value!=null)
				{
					string[] tokens = value.Split(' ');
					if(tokens.Length<=0x0e)
					{
						this._searchStringAsByteAr = new byte[tokens.Length];
						for(int i=0; i<tokens.Length; i++)
						{
							this._searchStringAsByteAr[i]=System.Convert.ToByte(tokens[i],16);
						}
					}
					else
					{
						throw new ArgumentOutOfRangeException("SearchSegmentProperties.SearchString: Parameter SearchString.Length is out of range.");
					}
				}
				else
				{
					throw new ArgumentNullException("SearchSegmentProperties.SearchString: SearchString must not be null");
				}
			}
		}
		/// <summary>
		///  This method returns the search string as a byte array.
		/// </summary>
		public byte[] SearchStringAsBytes
		{
			get
			{
				if(this._searchStringAsByteAr!=null)
				{
					return this._searchStringAsByteAr;
				}
				else
				{
					return new byte[0]; 
				}
			}
			set
			{
				if(value!=null)
				{
					if(value.Length<=0x0c)
					{
						this._searchStringAsByteAr = value;
					}
					else
					{
						throw new ArgumentOutOfRangeException("SearchSegmentProperties.SearchStringAsBytes: Parameter SearchStringAsBytes.Length is out of range. A searchstring can consist of up to 12 bytes.");
					}
				}
				else
				{
					throw new ArgumentNullException("SearchSegmentProperties.SearchStringAsBytes: SearchStringAsBytes value must not be null");
				}
			}
		}
		/// <summary>
		/// Returns the search UID as a string. 
        /// Can be null, if no search UID is specified.
		/// </summary>
		public string SearchUID
		{
			get
			{
				string retval="";
				if(this._searchUIDAsBytes!=null && this._searchUIDAsBytes.Length>0)
				{
					retval = GALVONIA.Text.Convert.ToAsciiHex(this._searchUIDAsBytes);
				}
				return retval;
			}
		
			set
			{
				if(value!=null)
				{
					string[] tokens = value.Split(' ');
					if(tokens.Length<=0x0a)
					{
					this._searchUIDAsBytes = new byte[tokens.Length];
					for(int i=0; i<tokens.Length; i++)
					{
						this._searchUIDAsBytes[i]=System.Convert.ToByte(tokens[i],16);
					}
					}
					else
					{
						throw new ArgumentOutOfRangeException("SearchSegmentProperties.SearchUID: Parameter SearchUID.Length is out of range.");
					}
				}
				else
				{
					throw new ArgumentNullException("SearchSegmentProperties.SearchUID: SearchUID must not be null");
				}
			}
		}
		/// <summary>
		/// This method returns the search UID as a byte array.
		/// </summary>
		public byte[] SearchUIDAsBytes
		{
			get
			{
				if(this._searchUIDAsBytes!=null)
				{
					return this._searchUIDAsBytes;
				}
				else
				{
					return new byte[0]; 
				}
			}
			set
			{
				if(value!=null)
				{
					if(value.Length<=0x0a)
					{
						this._searchUIDAsBytes = value;
					}
					else
					{
						throw new ArgumentOutOfRangeException("SearchSegmentProperties.SearchUIDAsBytes: Parameter SearchUIDAsBytes.Length is out of range. A UID can consist of up to 10 bytes.");
					}
				}
				else
				{
					throw new ArgumentNullException("SearchSegmentProperties.SearchUIDAsBytes: SearchUIDAsBytes value must not be null");
				}
			}
		}
		public LegicSegment SegmentType
		{
			get
			{
				return _legicSegmentType;
			}
			set
			{
				this._legicSegmentType = value;
			}
		}

		public int StampLength
		{
			get
			{
				return _stampLength;
			}
			set
			{
				if(value>=0 && value<=0xff)
				{
					this._stampLength = value;
				}
				else
				{
					throw new ArgumentOutOfRangeException("SearchSegmentProperties.StampLength: Parameter StampLength is out of range. Valid values 0-255.");
				}
			}
		}
	}
}

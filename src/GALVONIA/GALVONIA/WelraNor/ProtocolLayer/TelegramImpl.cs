using System.Collections.Generic;
using System.Xml;

using NLog;

using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Serialization;

namespace GALVONIA.WelraNor.ProtocolLayer
{
	/// <summary>
	/// Base class for all telegram implementations
	/// </summary>
	abstract class TelegramImpl : ITelegram, ISerialization
	{
		private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.ProtocolLayer.TelegramImpl");

		int _serialNumber;
		ICommandList _commandList;

		public TelegramImpl()
		{
		}
		public TelegramImpl(int serialNumber)
		{
			_serialNumber = serialNumber;
		}

		#region ITelegram members
		/// <summary>
		/// Gets or sets the serial number.
		/// When 0 (zero) is given as serial number,
		/// an explicit serial number has to be 
		/// set by <see cref="ITelegramHelper.GetFreeSerialNr"/>.
		/// </summary>
		public virtual int SerialNumber
		{
			get
			{
				return _serialNumber;
			}
			set
			{
				_serialNumber = value;
			}
		}

		/// <summary>
		/// The commands of this telegram
		/// </summary>
		public virtual ICommandList Data
		{
			get
			{
				if (_commandList == null)
				{
					_commandList = ProtocolFactory.CreateCommandList();
				}
				return _commandList;
			}
			set
			{
				_commandList = value;
			}
		}

		/// <summary>
		/// When true the telegram is valid.
		/// Note that if false <see cref="ITelegram.Split"/> must be implemented.
		/// </summary>
		public abstract bool IsValid
		{
			get;
		}

		/// <summary>
		/// Splits this telegram into valid subtelegrams.
		/// The serialnumber of the subtelegrams are set by the sender.
		/// </summary>
		/// <returns>The built telegrams</returns>
		public abstract IList<ITelegram> Split();
		#endregion ITelegram members

		#region ISerialization members

		public abstract bool InitFromXmlNode(XmlElement node);

		public abstract XmlElement ToXmlNode(bool bEncodeBinToBase64);

		#endregion ISerialization members

		public abstract byte[] BuildTelegram();
	}
}

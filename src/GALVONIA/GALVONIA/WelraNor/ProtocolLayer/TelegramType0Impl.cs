using System;
using System.Collections;
using System.Collections.Generic;
using System.Xml;
using System.Text;

using NLog;

using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.ProtocolLayer
{
	/// <summary>
	/// concrete implementation of the abstract Type0 class
	/// </summary>
	class TelegramType0Impl : TelegramImpl, ITelegramType0
	{
		private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.ProtocolLayer.TelegramType0Impl");

		byte _type0InstructionValue;
		byte _telegramNumber;
		ICheckSumCalculator _checkSumCalculator;
		Type0_Instruction _type0Instruction = Type0_Instruction.UNKNOWN;
		byte[] _telegramData = new byte[0];

		#region constructors
		public TelegramType0Impl()
		{
		}
		public TelegramType0Impl(int serialNumber, Type0_Instruction instruction)
			: base(serialNumber)
		{
			if (instruction == Type0_Instruction.UNKNOWN)
			{
				_logger.Error("It's not allowed to use the \"UNKNOW\" - Instructioncode to set as \"Type0_Instruction\"!");
				throw new NotSupportedException("It's not allowed to use the \"UNKNOW\" - Instructioncode to set as \"Type0_Instruction\"!");
			}
			Type0InstructionAsValue = (byte)instruction;
		}
		public TelegramType0Impl(int serialNumber, byte instructionAsValue)
			: base(serialNumber)
		{
			Type0InstructionAsValue = instructionAsValue;
		}

		~TelegramType0Impl()
		{
		}
		#endregion constructors

		#region TelegramType0 specific properties

		/// <summary>
		/// The instruction as enumeradtion
		/// </summary>
		public Type0_Instruction Instruction
		{
			get
			{
				return _type0Instruction;
			}
			set
			{
				if (value == Type0_Instruction.UNKNOWN)
				{
					_logger.Error("It's not allowed to use the \"UNKNOW\" - Instructioncode to set as \"Type0_Instruction\"!");
					throw new NotSupportedException("It's not allowed to use the \"UNKNOW\" - Instructioncode to set as \"Type0_Instruction\"!");
				}
				this.Type0InstructionAsValue = (byte)value;
			}
		}

		/// <summary>
		/// get/set Type0 instruction as a value
		/// </summary>
		public byte Type0InstructionAsValue
		{
			get
			{
				return _type0InstructionValue;
			}
			set
			{
				try
				{
					_type0Instruction = Type0_Instruction.UNKNOWN;
					//test wether the value is valid
					if (Enum.IsDefined(typeof(Type0_Instruction), (int)value))
					{
						//set the enumeration of Type0_Instruction
						_type0Instruction = (Type0_Instruction)value;
					}
					_type0InstructionValue = value;
				}
				catch (Exception ex)
				{
					_logger.ErrorException(ex.Message, ex);
				}
			}
		}
		#endregion TelegramType0 specific properties

		/// <summary>
		/// Use the default checksum to build the telegram.
		/// </summary>
		public override byte[] BuildTelegram()
		{
			return this.CreateTelegram();
		}

		/// <summary>
		/// Gets or sets the checksumcalculator being used.
		/// </summary>
		internal ICheckSumCalculator CheckSumCalculator
		{
			get
			{
				return _checkSumCalculator;
			}
			set
			{
				_checkSumCalculator = value;
			}
		}

		/// <summary>
		/// create telegram data out of a type 0 telegram
		/// </summary>
		/// <returns>the created bytes</returns>
		protected virtual byte[] CreateTelegram()
		{
			//copy Telegram Data into an intermediate array to split these data
			int serialNumber = SerialNumber;
			byte[] teleData = TelegramData;
			byte[] intermediateArray = new byte[teleData.Length + 5];
			Buffer.BlockCopy(teleData, 0, intermediateArray, 5, teleData.Length);
			intermediateArray[0] = (byte)(serialNumber & 0x00FF);		//extract low byte
			intermediateArray[1] = (byte)(serialNumber >> 8);			//extract high byte
			intermediateArray[2] = 0;								//telegram type - always 0
			intermediateArray[3] = _telegramNumber;
			intermediateArray[4] = _type0InstructionValue;

			ushort checkSum = CheckSumCalculator.GetChecksum(intermediateArray, 0, intermediateArray.Length);
			byte[] intermediateArrayWithDLEDoubeing = TelegramBase.MakeDLEDoubelling(intermediateArray);

			//Buffer to return
			byte[] retBuf = new byte[intermediateArrayWithDLEDoubeing.Length + 6];

			//set the framing		
			retBuf[0] = TelegramSTX_ETX.DLE;
			retBuf[1] = TelegramSTX_ETX.STX;
			retBuf[intermediateArrayWithDLEDoubeing.Length + 2] = TelegramSTX_ETX.DLE;
			retBuf[intermediateArrayWithDLEDoubeing.Length + 3] = TelegramSTX_ETX.ETX;

			//copy the data to the array to return and framing already copied.
			Buffer.BlockCopy(intermediateArrayWithDLEDoubeing, 0, retBuf, 2, intermediateArrayWithDLEDoubeing.Length);

			//copy the checksum to the array to return
			TelegramBase.SetCheckSum(retBuf, checkSum);

			return retBuf;
		}

		/// <summary>
		/// Gets or sets the telegram number
		/// </summary>
		public byte TelegramNumber
		{
			get
			{
				return _telegramNumber;
			}
			set
			{
				_telegramNumber = value;
			}
		}

		/// <summary>
		/// Gets or sets the Data of the telegram
		/// </summary>
		public virtual byte[] TelegramData
		{
			get
			{
				return this.Data.RawData; 
			}
			set
			{
				ICommand command = ProtocolFactory.CreateCommand();
				command.RawData = value;
				this.Data = ProtocolFactory.CreateCommandList();
				this.Data.Add(command);
			}
		}

		/// <summary>
		/// creates out of the received data a type 0 telegram
		/// </summary>
		/// <param name="data">data to be analysed for his type</param>
		/// <returns>an instance of a type 0 telegram</returns>
		internal static ITelegramType0 CreateTeleOutOfReceivedData(byte[] data)
		{
			ITelegramType0 tele = ProtocolFactory.CreateTelegramType0((data[3] << 8) + data[2], data[6]);
			tele.TelegramNumber = data[5];
			tele.Type0InstructionAsValue = data[6];
			tele.Data.Sensitive = ((data[6] == 0x08) && ((data[7] & 0x01) == 0x01));
			byte[] d = new byte[data.Length - 9];
			Buffer.BlockCopy(data, 7, d, 0, data.Length - 9);
			tele.Data.Add(ProtocolFactory.CreateCommand((IList<byte>)d));
			return tele;
		}
		/// <summary>
		/// Returns a readable form of a telegram. Should only be used for debugging and testing.
		/// </summary>
		/// <returns>string representation of the telegram</returns>
		public override string ToString()
		{
			try
			{
				StringBuilder sb = new StringBuilder();
				AppendTelegramHeaderToStrBuilder(sb);
				byte[] telegramData = this.TelegramData;

				AppendTelegramDataToStrBuilder(sb, telegramData);

				return sb.ToString();
			}
			catch (Exception e)
			{
				return e.Message;
			}
		}

		protected void AppendTelegramHeaderToStrBuilder(StringBuilder sb)
		{
			sb.Append("SerialNumber: " + this.SerialNumber + " ");
			sb.Append("TelegramType: " + 0 + " ");
			sb.Append("TelegramNumber: " + this.TelegramNumber.ToString("X") + " ");
			sb.Append("TelegramInstruction: " + this.Type0InstructionAsValue.ToString("X") + " ");
		}

		protected void AppendTelegramDataToStrBuilder(StringBuilder sb, byte[] data)
		{
			if (data.Length == 0)
			{
				sb.Append("No ");
			}

			sb.Append("Data: ");
			if (this.Type0InstructionAsValue == 0x08 && data.Length > 0 && (data[0] & 0x01) == 0x01)
			{
				this.AppendSensitiveDataToStrBuilder(sb, data[0]);
			}
			else if (this.Type0InstructionAsValue == 0x22 && data.Length > 0 && data[0] == 0xFD)
			{
				// encrypted data is never printed
				sb.Append("ENCRYPTED INFORMATION");
			}
			else
			{
				for (int i = 0; i < data.Length; i++)
				{
					sb.Append(((byte)data[i]).ToString("X"));
					sb.Append(" ");
				}
			}
		}

		protected virtual void AppendSensitiveDataToStrBuilder(StringBuilder sb, byte flag)
		{
			sb.Append(" Sensitive data");
		}

		#region overrides

		/// <summary>
		/// Can serialize the Telegram to an XML Element to save it for debugging purposes.
		/// </summary>
		/// <param name="bEncodeBinToBase64">When true binary data is encoded as base64.</param>
		/// <returns></returns>
		public override XmlElement ToXmlNode(bool bEncodeBinToBase64)
		{
			XmlDocument doc = new XmlDocument();
			XmlElement rootEle = doc.CreateElement("telegram");
			rootEle.SetAttribute("serialNumber", this.SerialNumber.ToString());
			rootEle.SetAttribute("teleType", 0.ToString());
			rootEle.SetAttribute("teleNr", this.TelegramNumber.ToString());

			XmlElement instructionEle = doc.CreateElement("instruction");
			instructionEle.AppendChild(doc.ImportNode(this.Data.ToXmlNode(bEncodeBinToBase64), true));
			instructionEle.SetAttribute("id", this.Type0InstructionAsValue.ToString());
			instructionEle.SetAttribute("name", this.Instruction.ToString());

			rootEle.AppendChild(instructionEle);

			return rootEle;
		}

		/// <summary>
		/// Can initialize the telegram wiht an Telegram saved by ToXmlNode.
		/// </summary>
		/// <param name="node">XmlElement that was returned by ToXmlNode</param>
		/// <returns></returns>
		public override bool InitFromXmlNode(XmlElement node)
		{
			try
			{
				if (node.GetAttribute("teleType") == 0.ToString())
				{
					this.SerialNumber = int.Parse(node.GetAttribute("serialNumber"));
					string tn = node.GetAttribute("teleNr");
					if (tn.Length != 0)
					{
						this.TelegramNumber = byte.Parse(tn);
					}
					XmlNodeList instructionList = node.GetElementsByTagName("instruction");

					XmlElement element = (XmlElement)instructionList[0];
					this.Type0InstructionAsValue = byte.Parse(element.GetAttribute("id"));

					XmlNodeList commandList = node.GetElementsByTagName("cmdList");

					this.Data.InitFromXmlNode((XmlElement)commandList[0]);

					return true;
				}
				else
				{
					return false;
				}
			}
			catch (Exception)
			{
				return false;
			}
		}

		/// <summary>
		/// When true the telegram data doesn't exceed MaxDataLength.
		/// </summary>
		public override bool IsValid
		{
			get
			{
				return this.Data.RawData.Length <= TelegramType0Impl.MaxDataLength;
			}
		}
		#endregion methods

		#region split helper methods

		/// <summary>
		/// built a flattened list of commands.
		/// That causes only 1 level of nested list which the sourcelist can have
		/// </summary>
		/// <param name="sourceData">
		/// The copies of all levels of the passed <para>ICommandList</para> just
		/// holds one level no matter how it was nested before.
		/// </param>
		/// <returns>a flattened ICommandList</returns>
		public static ICommandList FlattenCommands(IList sourceData)
		{
			ICommandList commands = ProtocolFactory.CreateCommandList();
			for (int i = 0; i < sourceData.Count; i++)
			{
				ICommand com = (ICommand)sourceData[i];

				if (com is ICommandList)
				{
					//flatten nested lists recursively
					ICommandList dat = TelegramType0Impl.FlattenCommands((ICommandList)com);

					for (int j = 0; j < dat.Count; j++)
					{

						ICommand list = dat[j];
						//add just device commands to the list
						commands.Add(list);
					}
				}
				else
				{
					//add just device commands to the list
					commands.Add(com);
				}
			}
			return commands;
		}

		/// <summary>
		/// Splits the telegram into telegrams smaller or equals the passed <para>maxLength</para>.
		/// No Data outside the <para>Data</para>.
		/// is copied to the new telegram an the old one won't be changed. If a single command
		/// exceeds <para>maxLength</para> null is returned.
		/// </summary>
		/// <param name="maxLength">the length a splitted telegram may have maximum</param>
		/// <returns>A list of splitted Type0 telegrams that don't exceed MaxDataLength</returns>
		protected IList<ITelegram> Split(int maxLength)
		{
			List<ITelegram> retTeles = new List<ITelegram>(16);
			if (this.IsValid)
			{
				throw new System.InvalidOperationException("Split must not be called if the telegram is already valid");
			}
			if (this.Data.Count == 0)
			{
				return retTeles;
			}
			ITelegramType0 newTeleType0 = this.CreateTelegramForSplit(this.SerialNumber, this.Instruction);
			ICommandList dat = TelegramType0Impl.FlattenCommands(this.Data);
			for (int i = 0; i < dat.Count; i++)
			{
				ICommand data = dat[i];

				//check whether one single command is not too big
				if (data.RawDataLength > maxLength)
				{
					return null;
				}

				//Is the new length to big?
				if (newTeleType0.Data.RawData.Length + data.RawDataLength > maxLength)
				{
					retTeles.Add(newTeleType0);

					//generate a new telegram
					newTeleType0 = this.CreateTelegramForSplit(this.SerialNumber, this.Instruction);
				}

				newTeleType0.Data.Add(data);
			}
			retTeles.Add(newTeleType0);

			return retTeles;
		}

		public override IList<ITelegram> Split()
		{
			return this.Split(TelegramType0Impl.MaxDataLength);
		}

		/// <summary>
		/// creates a Telegram of the respective type for Split
		/// </summary>
		/// <param name="serialNumber">the serial number</param>
		/// <param name="instruction">Type 0 isntruction</param>
		/// <returns>a respective telegram instance</returns>
		protected virtual ITelegramType0 CreateTelegramForSplit(int serialNumber, Type0_Instruction instruction)
		{
			return ProtocolFactory.CreateTelegramType0(serialNumber, instruction);
		}

		#endregion split helper methods

		/// <summary>
		/// This is the default telegram length for Zalmetro DRV
		/// </summary>
		#region constants
		public const int MaxDataLength = 238;
		#endregion constants


	}
}

using System;
using System.Text;

using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.ProtocolLayer
{
	/// <summary>
	/// TelegramType0 always has a serial number to identify a message pair(call and result)
	/// a telegram number to identify a telegram and an instruction that is sent with
	/// type 0 telegrams.
	/// 
	/// TelegramType 0 represents a special directive with a serial number.
	/// A 1(!) byte new serial number and a 1 Byte new telegram is attached for further
	/// communication.
	/// 
	/// When called by a constructor that takes byte[] is build it takes received (raw) data and
	/// converts it to a special telegram type. Every raw data is represented by an int value in the
	/// byte[] data. TelegramNumber and Instruction are represented as byte in this class. Additionally
	/// instruction is represented by run time enum Instructions with readonly access.
	/// When constructing a special type of telegram from scratch the serial number has to be unique.
	/// The most perpherial in this namespace are the telegrams. 
	/// Those objects are served by clients and created by the transfer client.
	/// The serial number is given to the telegrams by the transfer client
	/// to identify a received backanswer too.
	/// For its connection management it has to give a connection number thats is only visible to the trasnferclient
	/// and the serial connection itself.
	/// </summary>
	class TelegramType0 : TelegramBase
	{

		#region data

		private byte[] _dataWithoutProtocolHeader = null;

		private byte[] _dataWithoutHeader = null;

		private byte _telegramNumber;
		private byte _instructionAsValue;

		private Instructions _instruction = Instructions.UNKNOWN;
		internal enum Instructions : byte
		{
			////all send telegrams
			//use the value that equals HERMES 
			HERMES_DATA_INSTR = 0x08,
			ASCII_SCREEN_INSTR = 0x10,
			KEYB_INSTR = 0x20,
			KEYB_STRING_INSTR = 0x21,
			/// <summary>
			/// 0x22 
			/// 
			/// Available for ordering discriptors from host computer as
			/// compatible to HERMES-4
			/// </summary>
			TAG_DATA_INSTR = 0x22,
			/// <summary>
			/// instruction for scanned discriptors send by galvonia
			/// 
			// available for scanning discriptors
			// HERMES-4P ScanAndSendProgram "SCAN" - like HERMES Receive instruction
			// this instruction will not perform the "SendMessage" command but 
			// it will perform the command "GetMessage" and return the discriptor to the KDT in raw lib format
			// to host computer
			// has the instruction number 0x23
			/// </summary>
			SCAN_DATA_INSTR = 0x23,
			BLUETOOTH_INSTR = 0x24, ///not used prior 07/03/22
			//no description in CW HityL

			COM_DATA_INSTR = 0x28,
			COM_STATUS_INSTR = 0x29,
			COM_READY_INSTR = 0x2A,
			COM_TIMEOUT_INSTR = 0x2B,
			MACRO_DEFINE = 0x2C,

			// --> there is use for sending to the Galvonia and reciving from it, sending from it and receiving to it
			/// <summary>
			/// 0x2D
			/// 
			/// this is the instruction for KDT to host and for host to KDT
			/// for KDT to host it is used for sending the program key function in the HERMES instruction
			/// for host to KDT it is used for ordering descriptors from host computer as
			/// compatible to HERMES-4
			/// if a funktionkey telegram is sent to the host then the Funktionkey has to be added infront of the message
			/// </summary>
			PROGRAM_KEY_INSTR = 0x2D,
			//no description in CW HityL

			///send by the galvonia once after
			///every power up until this telegram is answered 
			///by an ack(acknowledge) telegram
			GALVONIA_POWER_ON_INSTR = 0x30,			//not used prior 07/03/22
			TERMINAL_POWER_ON_INSTR = GALVONIA_POWER_ON_INSTR,

			RF_PRINTER_STATUS_INSTR = 0x33,
			//send by galvonia when it's shut down through the 2 buttons
			GALVONIA_POWER_OFF_INSTR = 0x34,

			//all commanding by galvonia telegrams
			ACK_INSTR = 0x40,
			NAK_INSTR = 0x41,
			/// <summary>
			/// 0x60
			/// </summary>
			HOST_LOGIN_INSTR = 0x60,
			IGNORE_ME_BOOT_REQUEST = 0x63,
			/// <summary>
			// Reset galvonia (dango = handheld) 
			// 0x65
			/// </summary>
			RESET_GALVONIA_INSTR = 0x65,
			/// <summary>
			/// 0x70 
			///  Router command - every subcommand in data block
			//no descriptive in HityL API
			/// </summary>
			ROUTER_CMD_INSTR = 0x70,

			/// <summary>
			/// Ready to transmit (registered once in galvonia & transmitter)
			/// Router sends 3 bytes back in the data field
			///  - 2 bytes serial number of the galvonia
			///  - error code (0 = no error)
			/// </summary>
			XMT_ROUTER_INSTR = 0x71,
			//only send to galvonia

			/// <summary>
			/// Data command for expandet software
			/// </summary>
			DATA_INSTR = 0x8F,
			/// <summary>
			/// Data curtesy : New in Galvonia software version 6.02 for fax (allows from now to send beyond the 240 bytes limit)
			/// </summary>
			FAX_DATA_INSTR = 0x90,
			/// <summary>
			/// Status of the galvonia
			/// </summary>
			OM_STATUS_INSTR = 0x91,
			/// <summary>
			/// Req.of Version command (Get Version)
			/// </summary>
			GET_VERSION_INSTR = 0xF6,
			/// <summary>
			/// Send back with Version command (Get version)
			/// </summary>
			XMT_VERSION_INSTR = 0xF7,
			/// <summary>
			/// 0xFC
			/// Send CRC of the macro program (Get macro program checksum) to KDT
			/// </summary>
			XMT_MACRO_CHECKSUM_INSTR = 0xFC,
			/// <summary>
			/// unknown internal flag that is not specified in the WHityL API
			/// </summary>
			UNKNOWN = 0xFF, //must be not definded in Instruction collection
		}
		internal enum RouterSubCommand : byte
		{
			/// <summary>
			/// Reset Tranceiver
			/// </summary>
			SYSTEM_RESET = 0x00,
			/// <summary>
			/// set Tranceiver channel
			/// </summary>
			SET_CHANNEL_NR = 0x01,
			/// <summary>
			/// write flash command (not used yet)
			/// </summary>
			WRITE_FLASH = 0x80,
			/// <summary>
			/// Request. First transmission station searches for a device with matching serial number
			/// and answers (LI-command) with the Basis-SNR and its channel
			/// </summary>
			GET_BASE_STATIONS_SNR = 0x81,
			/// <summary>
			/// Request version number of software run by tranceiver (not used)
			/// </summary>
			GET_SOFTWARE_VERSION = 0x82,
			/// <summary>
			/// Ask for channel number
			/// </summary>
			GET_CHANNEL_NR = 0x83,
			/// <summary>
			/// Ask for the router's status (value not in the files)
			/// </summary>
			GET_ROUTER_STATUS = 0x84,
			/// <summary>
			/// Switch the router to client mode (value not in the files)
			/// </summary>
			SET_MODE_CLIENT = 0x02,
		};


		#endregion data

		#region constructor
		/// <summary>
		/// construct a type0 telegram of received data
		/// </summary>
		/// <param name="data">received data from the transfer client</param>
		public TelegramType0(byte[] data)
			: base(data)
		{
			//The telegrams must be of type 0
			if (this.TelegramType != 0)
			{
				throw new System.InvalidCastException(
					"TelegramType0.TelegramType0: The received telegram data is not a TelegramType0.\r\n" +
					" Type of received telegram: " + this.TelegramType);
			}
			if (_rawProtocolData.Length >= 9) //min length of a correct teletype 0 telegram
			{

				//get the telegram number
				_telegramNumber = TelegramType0.GetTelegramNumber(_rawProtocolData);

				//get the instruction
				this.InstructionAsValue = TelegramType0.GetTelInstructionAsValue(_rawProtocolData);

				//create the data field without protocol headers 
				//that includes in this case the Telegramnumber, instruction byte and the
				//the further data of the telegram

				if (_dataWithoutProtocolHeader == null)
				{
					_dataWithoutProtocolHeader = new byte[_rawProtocolData.Length - 6];
				}
				//copy the relevant informations from the raw data to the array
				Buffer.BlockCopy(_rawProtocolData, 4,
					_dataWithoutProtocolHeader, 0,
					_rawProtocolData.Length - 6);

				//get the data of a telegram type 0 without protocol headers
				//and without any kind of instruction bytes and telegram number bytes
				if (_dataWithoutHeader == null)
				{
					_dataWithoutHeader = new byte[_rawProtocolData.Length - 9];
				}

				//copy the relevant informations in the array
				Buffer.BlockCopy(_rawProtocolData, 7,
					_dataWithoutHeader, 0,
					_rawProtocolData.Length - 9);
			}
			else
			{
				throw new System.ArgumentException("TelegramType0.TelegramType0: A correct telegram of type 0 contains at least 11 bytes.", "TelegramType0.TelegramType0:byte[] data");
			}
		}

		/// <summary>
		/// This constructor decides the type of the telegram by the
		/// given instructionCode. Only type 0 telegrams have a serialnumber 
		/// => makes no sense within other telegramtypes
		/// </summary>
		/// <param name="serialnumber">
		/// a number to identify a telegram
		/// </param>
		/// <param name="telegramnumber">
		/// TelegramType0 always has a serial number to identify a message pair(call and result)
		/// a telegram number to identify a telegram and an instruction that is sent with
		/// type 0 telegrams. the telegram nr is not the serial number
		/// </param>
		/// <param name="instructionCode">
		/// an instruction that is sent with type 0 telegrams
		/// </param>
		/// <param name="data">the data of the telegram</param>
		public TelegramType0(int serialnumber,
			byte telegramnumber,
			Instructions instructionCode, byte[] data)
		{
			this.Init(serialnumber, telegramnumber, instructionCode, data, 0, data.Length);
		}
		/// <summary>
		/// This constructor decides the type of the telegram by the
		/// given instructionCode. Only type 0 telegrams have a serialnumber 
		/// => makes no sense within other telegramtypes
		/// </summary>
		/// <param name="serialnumber">
		/// a number to identify a telegram
		/// </param>
		/// <param name="telegramnumber">
		/// TelegramType0 always has a serial number to identify a message pair(call and result)
		/// a telegram number to identify a telegram and an instruction that is sent with
		/// type 0 telegrams. the telegram nr is not the serial number
		/// </param>
		/// <param name="instructionCode">
		/// an instruction that is sent with type 0 telegrams
		/// </param>
		/// <param name="data">the data of the telegram</param>
		/// <param name="index">starting index for data</param>
		/// <param name="count">length of already have been copied data</param>
		public TelegramType0(int serialnumber,
			byte telegramnumber,
			Instructions instructionCode, byte[] data, int index, int count)
		{
			this.Init(serialnumber, telegramnumber, instructionCode, data, index, count);
		}

		/// <summary>
		/// This constructor decides the type of the telegram by the
		/// given instructionCode. Only type 0 telegrams have a serialnumber 
		/// => makes no sense within other telegramtypes
		/// </summary>
		/// <param name="serialNumber">a number to identify a telegram</param>
		/// <param name="telegramnumber">
		/// TelegramType0 always has a serial number to identify a message pair(call and result)
		/// a telegram number to identify a telegram and an instruction that is sent with
		/// type 0 telegrams. the telegram nr is not the serial number
		/// </param>
		/// <param name="instruction">an instruction that is sent with type 0 telegrams</param>
		public TelegramType0(int serialNumber, byte telegramnumber, Instructions instruction)
		{
			this.Init(serialNumber, telegramnumber, instruction, new byte[0], 0, 0);
		}

		/// <summary>
		/// works for types of serialnumber int32 and int16
		/// </summary>
		/// <param name="serialnumber"></param>
		/// <param name="telegramnumber"></param>
		/// <param name="instructionCode"></param>
		/// <param name="data"></param>
		/// <param name="index"></param>
		/// <param name="count"></param>
		private void Init(int serialnumber,
			byte telegramnumber,
			Instructions instructionCode, byte[] data, int index, int count)
		{
			//fill data in an array of right size
			if (_dataWithoutHeader == null)
			{
				_dataWithoutHeader = new byte[count];
			}

			_serialNumber = serialnumber; //save serial number
			//save data without any header 
			//an extrakt of the received data
			Buffer.BlockCopy(data, index, _dataWithoutHeader, 0, count);

			//'5' because serial number 2*byte + telegram type + telegram number + instruction = 5
			byte[] arrData = new byte[count + 5];
			//set the bytes of serial number.
			arrData[0] = (byte)(_serialNumber & 0x00FF);		//extract low byte
			arrData[1] = (byte)(_serialNumber >> 8);		//extract high byte

			_telegramType = 0;
			arrData[2] = 0;

			arrData[3] = _telegramNumber = telegramnumber;

			this.InstructionAsValue = (byte)instructionCode;
			arrData[4] = (byte)_instruction;
			Buffer.BlockCopy(data, index, arrData, 5, count);
			//save data including the protocol
			_dataWithoutProtocolHeader = arrData;
		}

		/// <summary>
		/// This constructor decides the type of the telegram by the
		/// given instructionCode. Only type 0 telegrams have a serialnumber 
		/// 
		/// => makes no sense within other telegramtypes
		/// </summary>
		/// <param name="serialnumber">a number to identify a telegram</param>
		/// <param name="telegramnumber">
		/// TelegramType0 always has a serial number to identify a message pair(call and result)
		/// a telegram number to identify a telegram and an instruction that is sent with
		/// type 0 telegrams. the telegram nr is not the serial number
		/// </param>
		/// <param name="instructionAsValue">
		/// an instruction that is sent with type 0 telegrams
		/// </param>
		/// <param name="data">the data of the telegram</param>
		public TelegramType0(int serialnumber,
			byte telegramnumber,
			byte instructionAsValue, byte[] data)
		{
			this.Init(serialnumber, telegramnumber, instructionAsValue, data, 0, data.Length);
		}
		/// <summary>
		/// This constructor decides the type of the telegram by the
		/// given instructionCode. Only type 0 telegrams have a serialnumber 
		/// => makes no sense within other telegramtypes
		/// </summary>
		/// <param name="serialnumber">a number to identify a telegram</param>
		/// <param name="telegramnumber">
		/// TelegramType0 always has a serial number to identify a message pair(call and result)
		/// a telegram number to identify a telegram and an instruction that is sent with
		/// type 0 telegrams. the telegram nr is not the serial number
		/// </param>
		/// <param name="instructionAsValue">
		/// an instruction that is sent with type 0 telegrams
		/// </param>
		/// <param name="data">the data of the telegram</param>
		/// <param name="index">starting index for data</param>
		/// <param name="count">length of already have been copied data</param>
		public TelegramType0(int serialnumber,
			byte telegramnumber,
			byte instructionAsValue, byte[] data, int index, int count)
		{
			this.Init(serialnumber, telegramnumber, instructionAsValue, data, index, count);
		}

		/// <summary>
		/// This constructor decides the type of the telegram by the
		/// given instructionCode. Only type 0 telegrams have a serialnumber 
		/// => makes no sense within other telegramtypes
		/// </summary>
		/// <param name="serialNumber">a number to identify a telegram</param>
		/// <param name="telegramnumber">
		/// TelegramType0 always has a serial number to identify a message pair(call and result)
		/// a telegram number to identify a telegram and an instruction that is sent with
		/// type 0 telegrams. the telegram nr is not the serial number
		/// </param>
		/// <param name="instructionAsValue">an instruction that is sent with type 0 telegrams</param>
		public TelegramType0(int serialNumber, byte telegramnumber, byte instructionAsValue)
		{
			this.Init(serialNumber, telegramnumber, instructionAsValue, new byte[0], 0, 0);
		}
		/// <summary>
		/// works for types of serialnumber int32 and int16
		/// </summary>
		/// <param name="serialnumber"></param>
		/// <param name="telegramnumber"></param>
		/// <param name="instructionAsValue"></param>
		/// <param name="data"></param>
		/// <param name="index"></param>
		/// <param name="count"></param>
		private void Init(int serialnumber,
			byte telegramnumber,
			byte instructionAsValue, byte[] data, int index, int count)
		{
			//fill data in an array of right size
			if (_dataWithoutHeader == null)
			{
				_dataWithoutHeader = new byte[count];
			}

			_serialNumber = serialnumber; //save serial number
			//save data without any header 
			//an extrakt of the received data
			Buffer.BlockCopy(data, index, this._dataWithoutHeader, 0, count);

			//'5' because serial number 2*byte + telegram type + telegram number + instruction = 5
			byte[] arrData = new byte[count + 5];
			//set the bytes of serial number.
			arrData[0] = (byte)(_serialNumber & 0x00FF);		//extract low byte
			arrData[1] = (byte)(_serialNumber >> 8);		//extract high byte

			_telegramType = 0;
			arrData[2] = 0;

			arrData[3] = _telegramNumber = telegramnumber;

			this.InstructionAsValue = instructionAsValue;
			arrData[4] = _instructionAsValue;
			Buffer.BlockCopy(data, index, arrData, 5, count);
			//save data including the protocol
			_dataWithoutProtocolHeader = arrData;
		}

		#endregion constructor

		#region methods
		/// <summary>
		/// This function getsthe the telegramnumber
		/// </summary>
		/// <param name="tele">a raw telegram</param>
		/// <returns>the telegram number as a byte value</returns>
		internal static byte GetTelegramNumber(byte[] tele)
		{
			return tele[5];
		}

		/// <summary>
		/// This function gets the instruction
		/// </summary>
		/// <param name="tele">a raw telegram</param>
		/// <returns>the instruction as enum value</returns>
		internal static Instructions GetTelInstruction(byte[] tele)
		{
			return (Instructions)tele[6];
		}
		/// <summary>
		/// This function gets the instruction
		/// </summary>
		/// <param name="tele">a raw telegram</param>
		/// <returns>the instruction as an byte value</returns>
		internal static byte GetTelInstructionAsValue(byte[] tele)
		{
			return (byte)tele[6];
		}

		#endregion methods

		#region properties
		/// <summary>
		/// Gets or sets the Telegram number
		/// </summary>
		internal byte TelegramNumber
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
		/// Gets or sets the instruction coded in form of an enum
		/// </summary>
		public Instructions Instruction
		{
			get
			{
				return _instruction;
			}
			set
			{
				_instruction = value;
				_instructionAsValue = (byte)value;
			}
		}

		/// <summary>
		/// Gets or sets the instruction coded in form of a byte
		/// </summary>
		public byte InstructionAsValue
		{
			get
			{
				return _instructionAsValue;
			}
			set
			{
				try
				{
					_instruction = Instructions.UNKNOWN;
					if (Enum.IsDefined(typeof(Instructions), value))
					{
						_instruction = (Instructions)value;
					}

					_instructionAsValue = value;
				}
				catch (Exception)
				{

				}
			}
		}

		internal byte[] DataWithoutProtocolHeader
		{
			get
			{
				return _dataWithoutProtocolHeader;
			}
		}

		public byte[] Data
		{
			get
			{
				return this._dataWithoutHeader;
			}
		}
		#endregion properties

		///<summary>
		/// returns readable telegram contents
		/// </summary>
		/// <returns>string representation of the telegram</returns>
		public override string ToString()
		{
			try
			{
				StringBuilder sb = new StringBuilder();
				sb.Append("SerialNumber: " + this.SerialNumber + " ");
				sb.Append("TelegramType: " + this.TelegramType + " ");
				sb.Append("TelegramNumber: " + this.TelegramNumber + " ");
				sb.Append("TelegramInstruction: " + this.InstructionAsValue + " ");
				sb.Append("Data: ");
				if (this.InstructionAsValue == 0x08 && ByteUtils.GetFlag(this.Data[0], 1))
				{
					sb.Append(" Sensitive data");
				}
				else if (this.InstructionAsValue == 0x22 && this.Data[0] == 0xFD)
				{
					// encrypted data is never printed
					sb.Append("ENCRYPTED INFORMATION");
				}
				else
				{
					for (int i = 0; i < this.Data.Length; i++)
					{
						sb.Append(((byte)this.Data[i]).ToString("X"));
						sb.Append(" ");
					}
				}
				return sb.ToString();
			}
			catch (Exception e)
			{
				return e.Message;
			}
		}
	}

}

using System;
using System.Collections.Generic;

namespace GALVONIA.WelraNor.ProtocolLayer
{
	/// <summary>
	/// Base class for all telegrams. It splits up a received
	/// telegram.
	/// </summary>
	class TelegramBase
	{
		protected int _serialNumber;
		protected byte _telegramType;
		protected byte[] _rawProtocolData;
		protected ushort _checkSumInverted;
		protected ushort _checkSumReceived;

		#region constructors

		/// <summary>
		/// Constructor used from all derived classes.
		/// It supports only telegrams which are framed
		/// with 0x10 0x02 at the beginning and with 0x10 0x03 at the end.
		/// It parses the raw protocol data and splits them and the telegram
		/// frame is saved without DLE doubeling (removed) and the checksum.
		/// </summary>
		internal TelegramBase(byte[] data)
		{
			if (data.Length >= 9)
			{
				_rawProtocolData = TelegramBase.RemoveDLEDoubleing(data);
				if (_rawProtocolData.Length > 247)
				{
					throw new ArgumentOutOfRangeException(
						"TelegramBase.TelegramBase: Maximal length of a telegram without DLE doubleing is 240 byte data + 9 byte frame. \r\n");
				}

				//save checksums

				//take the complete telegram because if only the frame is taken
				//and DLE doubeling is used the checscum calculation will fail
				_checkSumReceived = TelegramBase.GetCheckSum(data);
				_checkSumInverted = TelegramBase.CalculateReceivedDataSumCheckSum(_rawProtocolData);


				//gets the telegram type
				_telegramType = _rawProtocolData[4];

				//gets the serial number
				_serialNumber = GetSerialNumber(_rawProtocolData);
			}
			else
			{
				throw new ArgumentException("TelegramBase.TelegramBase: A correct telegram contains at least 9 bytes.",
					"TelegramBase.TelegramBase:byte[] data");
			}
		}

		/// <summary>
		/// Constructor for internal classes that dont know the data
		/// </summary>
		internal TelegramBase()
		{
		}
		#endregion constructors

		#region properties
		/// <summary>
		/// Gets the received checksum from the telegram
		/// </summary>
		internal ushort ReceivedCheckSum
		{
			get
			{
				return _checkSumReceived;
			}
		}

		/// <summary>
		/// Gets the checksum that the received telegram SHOULD have
		/// </summary>
		internal ushort InvertedCheckSum
		{
			get
			{
				return _checkSumInverted;
			}
		}

		/// <summary>
		/// Gets the telegram data of the received telegram without frame bytes
		/// and without without DLE doubeling
		/// </summary>
		internal byte[] RawProtocolData
		{
			get
			{
				return _rawProtocolData;
			}
		}

		/// <summary>
		/// Gets the serialNumber
		/// </summary>
		public int SerialNumber
		{
			get
			{
				return _serialNumber;
			}
		}

		/// <summary>
		/// Gets the telegrammtype of the received telegram.
		/// </summary>
		internal byte TelegramType
		{
			get
			{
				return _telegramType;
			}
		}
		#endregion properties

		#region methods

		/// <summary>
		/// Removes the DLE doubeling.
		/// 
		/// A 0x10 is only allowed to occur internally in the 240 bytes
		/// if it is doeubled (0x10 0x10).
		/// This method toggles this doubeling back.
		/// 
		/// This method is called by the contructor when an 
		/// untyped telegram is built of received data.
		/// </summary>
		/// <param name="dataToProcess">the data whose DLE doubeling has to be removed</param>
		/// <returns>a new array of byte with the DLE doubeling removed</returns>
		internal static byte[] RemoveDLEDoubleing(byte[] dataToProcess)
		{
			if (dataToProcess.Length >= 9) //< minimum length of a correct telegram
			{
				List<byte> removed = new List<byte>(dataToProcess.Length);
				//Remove the checksum at the end of the telegram
				for (int x = 0; x < dataToProcess.Length - 2; x++)
				{
					if (dataToProcess[x] == TelegramSTX_ETX.DLE
						&& dataToProcess[x + 1] == TelegramSTX_ETX.DLE) //do toggling back here
					{
						x++;
					}
					removed.Add(dataToProcess[x]);
				}
				byte[] retData = new byte[removed.Count];
				removed.CopyTo(retData);
				return retData;
			}
			else
			{
				System.Text.StringBuilder sb = new System.Text.StringBuilder();
				bool first = true;
				foreach (byte b in dataToProcess)
				{
					if (!first) sb.Append(' ');
					sb.Append(b.ToString("X2"));
					first = false;
				}
				throw new ArgumentOutOfRangeException(
					string.Format("TelegramBase.RemoveDLEDoubleing: Minimal length of dataToProcess = 9, but telegram only contains {0} bytes:\n{1}",
						dataToProcess.Length, sb.ToString()));
			}
		}
		internal static ushort GetCheckSum(byte[] data)
		{
			return (ushort)((data[data.Length - 1] << 8) + data[data.Length - 2]);
		}
		internal static void SetCheckSum(byte[] data, ushort Checksum)
		{
			data[data.Length - 1] = (byte)((Checksum & 0xFF00) >> 8);
			data[data.Length - 2] = (byte)((Checksum & 0xFF));
		}
		private static ushort CalculateReceivedDataSumCheckSum(byte[] data)
		{
			return SumCheckSumCalculator.Instance.GetChecksum(data, 2, data.Length - 4);
		}

		internal static byte[] MakeDLEDoubelling(byte[] data)
		{
			try
			{
				//At least complete duplicate data to double every byte
				List<byte> doubeledData = new List<byte>(data.Length * 2);

				for (int i = 0; i < data.Length; i++)
				{
					if (data[i] == TelegramSTX_ETX.DLE)
					{
						doubeledData.Add(data[i]); // if the current data is a 0x10 it receives a prefix of 0x10
					}
					doubeledData.Add(data[i]);
				}

				return doubeledData.ToArray();
			}
			catch (Exception)
			{
			}
			return null;
		}
		
		///<summary>
		/// gets the serial number of the received telegram
		/// </summary>
		/// <param name="data"></param>
		protected int GetSerialNumber(byte[] data)
		{
			return (data[3] << 8) + data[2];
		}


		#endregion methods
	}
}

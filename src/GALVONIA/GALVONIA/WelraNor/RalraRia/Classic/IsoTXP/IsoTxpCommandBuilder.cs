using System;
using GALVONIA.WelraNor.Utils;
using GALVONIA.Utils.Diagnostics;
using GALVONIA.WelraNor.RalraRia;


namespace GALVONIA.WelraNor.RalraRia.Classic.IsoTXP
{
	/// <summary>
	/// Summary for ISO TXP Weg
	/// </summary>
	internal class IsoTxpCommandBuilder: IIsoTxpCommands 
	{
		CommandBuilder _baseCmdBuilder;

		internal IsoTxpCommandBuilder(CommandBuilder baseCmdBuilder)
		{
			this._baseCmdBuilder = baseCmdBuilder;
		}

		protected void CommandCreated( ICommand cmd )
		{
			this._baseCmdBuilder.CommandCreated(cmd);
		}
		protected ICommand SendSequence(byte[] data)
		{
			return this._baseCmdBuilder.SendSequence(data);
		}
		
		/// <summary>
		/// Reads all UIDs. 
		/// Reads all UIDs. Checks if all IDs are read no longer than the specified timeout.
		/// </summary>  
		/// <param name="timeout">timeout in seconds
		/// (0-60)</param>  
		public ICommand ReadUIDs(int timeout)
		{
			if (timeout>60 || timeout <0)
			{
				throw new ArgumentOutOfRangeException("IsoTxpCommandBuilder.ReadUIDs: Parameter timeout is out of range. Valid values: 0 to 60");
			}
			return SendSequence(this.CreateReadUID(timeout | 0x80));
		}
		/// <summary>
		/// Reads all UIDs. 
		/// Reads all UIDs. Checks if all IDs are read no longer than the specified timeout.
		/// </summary>  
		/// <param name="timeout">timeout in seconds
		/// (0-60)</param>  
		public ICommand ReadUIDs(int timeout, bool clearKeyActivationEnabled, bool enableCardReader)
		{
			if (timeout>60 || timeout <0)
			{
				throw new ArgumentOutOfRangeException("IsoTxpCommandBuilder.ReadUIDs: Parameter timeout is out of range. Valid values: 0 to 60");
			}
			timeout = (clearKeyActivationEnabled) ? timeout | 0x40 : timeout & 0xbf;
			timeout = (enableCardReader) ? timeout | 0x80 : timeout & 0x7f;
			return SendSequence(this.CreateReadUID(timeout));
		}
		/// <summary>
		/// Creates a read command. 
		/// <param name="timeout">The timeout.</param>
		///  </summary>  
		private byte[] CreateReadUID(int timeout)
		{	
			return (new byte[] {0x1b, 0xb7, 0x01, 0x01, (byte)timeout});
		}
	}
}

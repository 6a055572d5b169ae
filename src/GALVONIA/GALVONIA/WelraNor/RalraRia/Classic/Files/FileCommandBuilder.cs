using System;
using System.Text;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.RalraRia;

namespace GALVONIA.WelraNor.RalraRia.Classic.Files
{
	/// <summary>
	/// Builds the file and sequence block commands.
	/// </summary>
	internal class FileCommandBuilder : IFileCommands 
	{
		CommandBuilder _baseCmdBuilder;

		internal FileCommandBuilder(CommandBuilder baseCmdBuilder)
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
		/// <p> Opens the file for further use. </p>
		/// <p>(Reader is set automatically if the file is a reader file).</p>
		/// </summary>
		/// <param name="name">This determines the (sub)directory in which the file is searched. 0000 is the root directory, 0001 the directory in which generic application sequences reside.
		/// You can create a directory by setting this parameter to the directory name. In this case, set the ext parameter to 0x08. Also when search for all sequences of a specific customer, the file type must be set to 0x08.</param> 
		/// <param name="ext">Specifies the filetype by extension: 0x02 --> Reader File, 0x08 --> Directory</param>
		/// <param name="create">If file does not already exist in the specified directory, set this to true and the file is created. Set to false if creation is not possible and result is 0XE2.</param>
		/// <returns>ICommand</returns>
		public ICommand Open(string name, byte ext, bool create)
		{
			byte[] rawDataPath = new byte[9];
			rawDataPath[0] = 0x1b;
			rawDataPath[1] = 0x9a;
			rawDataPath[2] = 0x04;
			Buffer.BlockCopy(Encoding.ASCII.GetBytes(name), 0, rawDataPath, 3, 4);
			rawDataPath[7] = ext;
			rawDataPath[8] = (byte)((create)? 0x01:0x00);

			return SendSequence(rawDataPath);
		}

		/// <summary>
		/// <p>Opens the file for further use. </p>
		/// <p>(Reader is set automatically if the file is a reader file).</p>
		/// </summary>
		/// <param name="name">This determines the (sub)directory in which the file is searched. 0000 is the root directory, 0001 the directory in which generic application sequences reside.
		/// You can create a directory by setting this parameter to the directory name. In this case, set the ext parameter to 0x08. Also when search for all sequences of a specific customer, the file type must be set to 0x08.</param> 
		/// <param name="ext">Specifies the filetype by extension.</param>
		/// <param name="create">If file does not already exist in the specified directory, set this to true and the file is created. Set to false if creation is not possible and result is 0XE2.</param>
		/// <returns>ICommand</returns>
		public ICommand Open(string name, FileExtension ext, bool create)
		{
			return this.Open( name, (byte)ext, create );
		}

		/// <summary>
		/// <p> Opens the file for further use. </p>
		/// <p>(Reader is set automatically if the file is a reader file).</p>
		/// </summary>
		/// <param name="name">This determines the (sub)directory in which the file is searched. 
		/// 0000 is the root directory, 0001 the directory in which generic application sequences reside.
		/// You can create a directory by setting this parameter to the directory name. In this case, set the ext parameter to 0x08. Also when search for all sequences of a specific customer, the file type must be set to 0x08.</param> 
		/// <param name="ext">Specifies the filetype by extension: 0x02 --> Reader File, 0x08 --> Directory</param>
		/// <param name="create">If file does not already exist in the specified directory, set this to true and the file is created. Set to false if creation is not possible and result is 0XE2.</param>
		/// <returns>ICommand</returns>
		public ICommand Open(string name, byte ext, bool create, ushort fixedFileSize, byte[] initHeaderData)
		{
			byte[] rawDataPath = new byte[12 + ( (initHeaderData!=null) ? initHeaderData.Length : 0)];
			rawDataPath[0] = 0x1b;
			rawDataPath[1] = 0x9a;
			rawDataPath[2] = 0x04;
			Buffer.BlockCopy(Encoding.ASCII.GetBytes(name), 0, rawDataPath, 3, 4);
			rawDataPath[7] = ext;
			rawDataPath[8] = (byte)((create)? 0x03:0x02);
			rawDataPath[9] = (byte)(fixedFileSize & 0xff);
			rawDataPath[10] = (byte)(( fixedFileSize & 0xff00) >> 8);
			rawDataPath[11] = (byte)( (initHeaderData!=null) ? initHeaderData.Length : 0);
			if (initHeaderData!=null)
				Buffer.BlockCopy(initHeaderData, 0, rawDataPath, 12, initHeaderData.Length);
			return SendSequence(rawDataPath);
		}

		/// <summary>
		/// <p> Opens the file for further use. </p>
		/// <p>(Reader is set automatically if the file is a reader file).</p>
		/// </summary>
		/// <param name="name">This determines the (sub)directory in which the file is searched. 
		/// 0000 is the root directory, 0001 the directory in which generic application sequences reside.
		/// You can create a directory by setting this parameter to the directory name. In this case, set the ext parameter to 0x08. 
		/// Also when search for all sequences of a specific customer, the file type must be set to 0x08.</param> 
		/// <param name="ext">Specifies the filetype by extension.</param>
		/// <param name="create">If file does not already exist in the specified directory, set this to true and the file is created. Set to false if creation is not possible and result is 0XE2.</param>
		/// <returns>ICommand</returns>
		public ICommand Open(string name, FileExtension ext, bool create, ushort fixedFileSize, byte[] initHeaderData)
		{
			return this.Open( name, (byte)ext, create, fixedFileSize, initHeaderData );
		}



		/// <summary>
		/// Reads the number of data bytes specified by the parameter dataLength from the reader file from the current file position and increases the current file position.
		/// </summary>
		/// <param name="dataLength">Can be specified as [0x01...0x80] because only this length is allowed.</param>
		/// <returns>ICommand</returns>
		public ICommand Read(byte dataLength)
		{
			if(dataLength>0x80 | dataLength<1)
			{
				throw new ArgumentOutOfRangeException("The datalength for reading from a file must be between 1 and 128.");
			}       
			byte[] rawDataPath = new byte[4];
			rawDataPath[0] = 0x1b;
			rawDataPath[1] = 0x9a;
			rawDataPath[2] = 0x06;
			rawDataPath[3] = dataLength;


			return SendSequence(rawDataPath);
		}

		/// <summary>
		/// Reads the number of data bytes specified by the parameter dataLength from the reader file at the given address.
		/// </summary>
		/// <param name="dataLength">Can be specified as [0x01...0x80] because only this length is allowed.</param>
		/// <returns>ICommand</returns>
		public ICommand ReadAbsolute(long address, byte dataLength)
		{
			if(dataLength>0x80 | dataLength<1)
			{
				throw new ArgumentOutOfRangeException("The datalength for reading from a file must be between 1 and 128.");
			}       
			byte[] rawDataPath = new byte[8];
			rawDataPath[0] = 0x1b;
			rawDataPath[1] = 0x9a;
			rawDataPath[2] = 0x08;
			rawDataPath[3] = (byte)( address & 0xff);
			rawDataPath[4] = (byte)((address & 0xff00) >> 8);
			rawDataPath[5] = (byte)((address & 0xff0000) >> 16);
			rawDataPath[6] = (byte)((address & 0xff000000) >> 24);
			rawDataPath[7] = dataLength;


			return SendSequence(rawDataPath);
		}


		/// <summary>
		/// Returns 5 bytes of data (16-bit data length, 16-bit remaining length, 8-bit file type [z.B. 0x02 for saved sequence]) that provide information about the reader file stream defined in the last Open command (updated by invoking this command).
		/// </summary>
		/// <returns>ICommand</returns>
		public ICommand Status()
		{
			byte[] rawDataPath = new byte[3];
			rawDataPath[0] = 0x1b;
			rawDataPath[1] = 0x9a;
			rawDataPath[2] = 0x09;
			
			return SendSequence(rawDataPath);
		}
		

		/// <summary>
		/// Writes the number of bytes specified by the parameter dataLength from the parameter rawData into the file from the current file position and increments the current file position.
		/// </summary>
		/// <param name="data">rawData byte[] (dataLength-Bytes)</param>
		/// <param name="index">Start of the data in the array</param>
		/// <param name="count">Number of data bytes that should be written. At maximum 128 bytes can be written.</param>
		/// <returns>ICommand</returns>
		public ICommand Write(byte[] data, int index, int count)
		{
			if(data.Length < index)
			{
				throw new ArgumentOutOfRangeException("The the index must be below data.Length.");
			}
			else if(data.Length < ( index + count))
			{
				count = data.Length - index;
			}
			
			if(count>0x80 | count<1)
			{
				throw new ArgumentOutOfRangeException("The data length for writing to a file must be between 1 and 128.");
			}    

			byte[] rawDataPath = new byte[4 + count];
			rawDataPath[0] = 0x1b;
			rawDataPath[1] = 0x9a;
			rawDataPath[2] = 0x05;
			rawDataPath[3] = (byte)count;

			Buffer.BlockCopy(data, index, rawDataPath, 4, count);

			return SendSequence(rawDataPath);
		}

		public ICommand WriteAbsolute(long address, byte[] data, int index, int count)
		{
			if(data.Length < index)
			{
				throw new ArgumentOutOfRangeException("The the index must be below data.Length.");
			}
			else if(data.Length < ( index + count))
			{
				count = data.Length - index;
			}
			
			if(count>0x80 | count<1)
			{
				throw new ArgumentOutOfRangeException("The data length for writing to a file must be between 1 and 128.");
			}
			
			
			byte[] rawDataPath = new byte[8 + count];
			rawDataPath[0] = 0x1b;
			rawDataPath[1] = 0x9a;
			rawDataPath[2] = 0x07;
			rawDataPath[3] = (byte)( address & 0xff);
			rawDataPath[4] = (byte)((address & 0xff00) >> 8);
			rawDataPath[5] = (byte)((address & 0xff0000) >> 16);
			rawDataPath[6] = (byte)((address & 0xff000000) >> 24);
			rawDataPath[7] = (byte)count;
			Buffer.BlockCopy(data, index, rawDataPath, 8, count); 
			return SendSequence(rawDataPath);
		}
		public ICommand ExecuteSequenceBlock(ushort[] seqAddresses)
		{
			if(seqAddresses.Length > 32)
			{
				throw new ArgumentOutOfRangeException("The maximum address count for ExecuteSequenceBlock is 32."); 
			}
			byte[] rawDataPath = new byte[3 + seqAddresses.Length * 2];
			rawDataPath[0] = 0x1b;
			rawDataPath[1] = 0xb9;
			rawDataPath[2] = (byte)(0x20 + seqAddresses.Length);
			for(int i = 0; i < seqAddresses.Length; i++)
			{
				rawDataPath[3 + i * 2] = (byte)(seqAddresses[i] & 0xff);
				rawDataPath[4 + i * 2] = (byte)((seqAddresses[i] & 0xff00) >> 8);
			}

			return SendSequence(rawDataPath);
		}

		public ICommand ExecuteSequenceBlock(byte[] seqAddresses)
		{
			if(seqAddresses.Length > 32)
			{
				throw new ArgumentOutOfRangeException("The maximum address count for ExecuteSequenceBlock is 32."); 
			}
			byte[] rawDataPath = new byte[3 + seqAddresses.Length];
			rawDataPath[0] = 0x1b;
			rawDataPath[1] = 0xb9;
			rawDataPath[2] = (byte)(seqAddresses.Length);
			for(int i = 0; i < seqAddresses.Length; i++)
			{
				rawDataPath[3 + i] = seqAddresses[i];
			}

			return SendSequence(rawDataPath);
		}
		public ICommand ExecuteSequenceBlock(string fileName, byte ext, ushort[] seqAddresses)
		{
			if(seqAddresses.Length > 32)
			{
				throw new ArgumentOutOfRangeException("The maximum address count for ExecuteSequenceBlock is 32."); 
			}
			if(fileName.Length != 4)
			{
				throw new ArgumentOutOfRangeException("Filenames MUST always be 4 digits long!");
			}
			byte[] rawDataPath = new byte[8 + seqAddresses.Length * 2];
			rawDataPath[0] = 0x1b;
			rawDataPath[1] = 0xb9;
			rawDataPath[2] = (byte)(0xA0 + seqAddresses.Length);
			Buffer.BlockCopy(Encoding.ASCII.GetBytes(fileName), 0, rawDataPath, 3, 4);
			rawDataPath[7] = ext;
			for(int i = 0; i < seqAddresses.Length; i++)
			{
				rawDataPath[8 + i * 2] = (byte)(seqAddresses[i] & 0xff);
				rawDataPath[9 + i * 2] = (byte)((seqAddresses[i] & 0xff00) >> 8);
			}

			return SendSequence(rawDataPath);
		}

		public ICommand ExecuteSequenceBlock(string fileName, byte ext, byte[] seqAddresses)
		{
			if(seqAddresses.Length > 32)
			{
				throw new ArgumentOutOfRangeException("The maximum address count for ExecuteSequenceBlock is 32."); 
			}
			if(fileName.Length != 4)
			{
				throw new ArgumentOutOfRangeException("Filenames MUST always be 4 digits long!");
			}
			byte[] rawDataPath = new byte[8 + seqAddresses.Length];
			rawDataPath[0] = 0x1b;
			rawDataPath[1] = 0xb9;
			rawDataPath[2] = (byte)(0x80 + seqAddresses.Length);
			Buffer.BlockCopy(Encoding.ASCII.GetBytes(fileName), 0, rawDataPath, 3, 4);
			rawDataPath[7] = ext;
			for(int i = 0; i < seqAddresses.Length; i++)
			{
				rawDataPath[8 + i] = seqAddresses[i];
			}

			return SendSequence(rawDataPath);
		}
		public ISaveSequenceBlockCommand SaveSequenceBlock(byte syncNumber, bool executeAfterSave, ISequenceBlock[] blockData)
		{
			ISaveSequenceBlockCommand cmd= new SaveSquenceBlock(blockData);
			cmd.SyncNumber=syncNumber;
			cmd.ExecuteAfterSave=executeAfterSave;
			CommandCreated(cmd);
			return cmd;
		}

		/// <summary>
		/// Deletes all IntelliSAM files of the specified type in the current directory.
		/// Example command: Delete (0x01) --> Deletes all SAM files in the current directory, which has been opened with prior open command.
		/// </summary>
		/// <param name="ext"> Specifies the filetype to be deleted. If ext == 0x00 then all SAM Log files are deleted.</param>
		/// <returns>ICommand</returns>
		public ICommand Delete(byte ext)
		{
			byte[] rawDataPath = new byte[4];
			rawDataPath[0] = 0x1b;
			rawDataPath[1] = 0x9a;
			rawDataPath[2] = 0x01;
			rawDataPath[3] = ext;
			
			return SendSequence(rawDataPath);
		}

		/// <summary>
		/// Deletes all IntelliSAM files of the specified type in the current directory.
		/// Example command: Delete (0x01) --> Deletes all SAM files in the current directory, which has been opened with prior open command.
		/// </summary>
		/// <param name="ext"> Specifies the filetype by extension to be deleted. If ext == 0x00 then all SAM Log files are deleted.</param>
		/// <returns>ICommand</returns>
		public ICommand Delete(FileExtension ext)
		{
			return this.Delete( (byte)ext );
		}

		/// <summary>
		/// Delete a single file.
		/// <p>If ext == 0x08 then the whole directory is deleted. The directory has to be empty to be deleted.</p>
		/// </summary>
		/// <param name="name">Folder name of the directory to be opened (4 ASCII values)</param>
		/// <param name="ext">File type:
		/// 0x00 --> Do not delete, only indicate whetherthe file exists
		/// 0x02 --> Reader file
		/// 0x08 --> Directory</param>
		/// <returns>ICommand</returns>
		public ICommand Delete(string name, byte ext)
		{
			if(name.Length != 4)
			{
				throw new ArgumentOutOfRangeException("Filenames MUST always be 4 digits long!");
			}
			byte[] rawDataPath = new byte[8] {0x1b, 0x9a, 0x02, 0x00, 0x00, 0x00, 0x00, ext};
			Buffer.BlockCopy(Encoding.ASCII.GetBytes(name), 0, rawDataPath, 3, 4);
			
			return SendSequence(rawDataPath);
		}

		/// <summary>
		/// Delete a single file.
		/// <p>If ext == 0x08 then the whole directory is deleted. The directory has to be empty to be deleted.</p>
		/// </summary>
		/// <param name="name">Folder name of the directory to be opened (4 ASCII values)</param>
		/// <param name="ext">File type:
		/// <p>0x00 --> Do not delete, only indicate whether the file exists<br />
		/// 0x02 --> Reader file<br />
		///  0x08 --> Directory</p></param>
		/// <returns>ICommand</returns>
		public ICommand Delete(string name, FileExtension ext)
		{
			return this.Delete(name, (byte)ext);
		}


		/// <summary>
		/// Displays the number of files in the current directory and some information about each file.
		/// <p>List with each 10 bytes:</p>
		/// <p>- Number of files within the current directory</p>
		/// <p>- Folder name of the file
		/// - Extension of the file</p>
		/// <p>- Length of the file</p>
		/// <p>- access rights (0x00 → file is read only, 0xFF → file can be read and written)</p>
		/// </summary>
		/// <returns>ICommand</returns>
		public ICommand Dir()
		{
			byte[] rawDataPath = new byte[3] {0x1b, 0x9a, 0x03};
			
			return SendSequence(rawDataPath);
		}
	}
}

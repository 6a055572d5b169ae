/*
 * Represents one open file on the device's FileIO service. Its ID is the block ID of every command
 * it sends and is checked on each reply. Replies arrive through FileIOFile_ReceivedCommandBlock,
 * which dispatches on requestedAction to the read, directory-listing, status or firmware-error
 * handler; those handlers request more data with ReadFile commands of at most 229 bytes. Writes go
 * out in chunks of at most 231 bytes, and WriteAsync paces itself through diagnostic ping echoes
 * to report progress. Close sends the close command at once, or waits for an outstanding read
 * reply first.
 */
using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.Exceptions;
using GALVONIA.WelraNor.ProtocolLayer;
using NLog;
using GALVONIA.WelraNor.Devices.Hermes;
using GALVONIA.WelraNor.Hermes.Diagnostics;

namespace GALVONIA.WelraNor.Hermes.FileIO
{
	internal class File : IFile, IDisposable, IComparable
	{
		private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.Hermes.FileIO");
		/// <summary>
		/// Maximum data bytes in one WriteFile command; with the command code and length byte each
		/// chunk is 233 bytes, and 231 still fits the single length byte. Example: 500 bytes go out
		/// as 231, 231 and 38.
		/// </summary>
		private static int writeFileLength = 231;
		/// <summary>
		/// Maximum byte count requested by one ReadFile command. Example: reading 500 bytes sends
		/// three requests for 229, 229 and 42 bytes.
		/// </summary>
		private const int readFileLength = 229;

		/// <summary>
		/// Between 1 and FileIOService.MAX_OPEN_FILES, as checked in Init. It is also the key for
		/// ordering and hashing.
		/// </summary>
		private int _fileId;
		private FileIOService _fileIO;
		private string _filePath = string.Empty;
		/// <summary>
		/// True from Init until Dispose sends the close command; the finalizer only logs a warning
		/// while it is still set.
		/// </summary>
		private bool _opened = false;
		/// <summary>
		/// Set by Abort. ProgressWrite checks it on entry, so an asynchronous write stops at its
		/// next echo reply.
		/// </summary>
		private bool _abort = false;

		/// <summary>
		/// Selects which Received handler processes incoming FileEvent payloads, and gates Seek,
		/// Write and WriteAsync.
		/// </summary>
		internal FileIOAction requestedAction;

		//Vars for reading a file
		private int nrBytesToRead;
		private List<byte> bytesRead;
		/// <summary>
		/// Stored as a byte; for directory listings it is reinterpreted as LsDirMode flags.
		/// </summary>
		private byte _openMode = (byte)OpenFileMode.Read;
		/// <summary>
		/// Together with _nrReadEventsReceived, it detects a pending read: while fewer replies than
		/// requests have arrived, Read refuses a new request.
		/// </summary>
		private int _nrReadCommandsSent;
		private int _nrReadEventsReceived;
		private ReadFileCallback readFileCallback;
		private object readFileCallbackArg;

		//Vars for getting a directory entry
		private List<DirectoryEntry> _directoryEntries;
		private List<StatusEntry> _statusEntries;
		private int _expectedNrOfEntries;
		private List<byte> _restData;
		/// <summary>
		/// Static, so every File shares it; ParseDirEntriesTelegram recomputes it from the
		/// LsDirMode flags at the start of each listing.
		/// </summary>
		private static int _lengthOfFixPartOfAnEntry = 0;
		/// <summary>
		/// True after read requests are added, and cleared by the next reply for this file ID.
		/// Close checks it to decide whether to dispose now.
		/// </summary>
		private bool _waitingForReadEvent = false;
		/// <summary>
		/// Set by Close while a reply is outstanding; the next reply for this file then disposes
		/// the file instead of being processed.
		/// </summary>
		private bool _disposeAfterReadEvent = false;

		//Vars for writing a file
		private IList<byte> progressWriteData;
		private int progressWriteFreqPercent;
		/// <summary>
		/// Chunk counter compared against progressWriteFreqPercent to decide when a progress ping
		/// is due.
		/// </summary>
		private int progressWriteCntOnePercent;
		/// <summary>
		/// Index of the next byte of progressWriteData to send; it carries over between
		/// ProgressWrite calls.
		/// </summary>
		private int progressWriteInd;

		//Variables
		private ProgressCallback progressCallback;
		private object progressCallbackArg;
		/// <summary>
		/// These callbacks and their arguments are called once the corresponding listing, status or
		/// error-message data is complete.
		/// </summary>
		internal LsDirCallback LsDirCallback;
		internal object LsDirCallbackArg;
		internal GetStatusCallback GetStatusCallback;
		internal object GetStatusCallbackArg;
		internal MessageCallback GetFWUpdateErrorMessageCallback;
		internal object GetFWUpdateErrorMessageCallbackArg;


		/// <summary>
		/// Only logs when the file is still open; it sends nothing to the device.
		/// </summary>
		~File()
		{
			if (_opened)
			{
				_logger.Warn("~File - File with id {0:X4} and path \"{1}\" has not been closed", _fileId, _filePath);
			}
		}

		internal File(IFileIO target, int fileId, string filePath, OpenFileMode openMode)
		{
			Init(target, fileId, filePath, openMode);
		}

		/// <summary>
		/// Every command carries the FileIO command group and uses this file's ID as the block ID.
		/// </summary>
		private void AddCommand(IList<byte> data)
		{
			_fileIO.Device.Commands.AddCMDBlock((byte)CommandGroup.FileIO, _fileId, false, ProtocolFactory.CreateCommand(data));
		}

		/// <summary>
		/// Splits nrBytesToRead into ReadFile requests of up to 229 bytes, each with a two-byte
		/// length, and resets the sent counter. With zero or less, no request is added, yet a reply
		/// is still marked as awaited.
		/// </summary>
		private void CreateReadCommand()
		{
			_nrReadCommandsSent = 0;
			int nrBytesLeft = nrBytesToRead;
			while (nrBytesLeft > 0)
			{
				int nrBytesToReadNow = nrBytesLeft;
				if (nrBytesToReadNow > readFileLength)
					nrBytesToReadNow = readFileLength;

				List<byte> data = new List<byte>();
				data.Add((byte)FileIOCommandCode.ReadFile);
				CommandBlock.AddShort((ushort)nrBytesToReadNow, data);
				AddCommand(data);
				_nrReadCommandsSent++;
				nrBytesLeft -= nrBytesToReadNow;
			}
			_waitingForReadEvent = true;
		}

		/// <summary>
		/// Sends Close only while the file is open, then removes it from the service and marks it
		/// closed; later calls only suppress finalization. Unlike Close, it does not wait for an
		/// outstanding read reply.
		/// </summary>
		private void Dispose()
		{
			if (_opened == true)
			{
				_logger.Debug("Dispose file " + _fileId);
				List<byte> data = new List<byte>();
				data.Add((byte)FileIOCommandCode.Close);
				AddCommand(data);
				_fileIO.RemoveFile(_fileId);
				_opened = false;
			}
			GC.SuppressFinalize(this);
		}

		/// <summary>
		/// The cast requires the FileIOService implementation; any other IFileIO throws
		/// InvalidCastException.
		/// </summary>
		private void Init(IFileIO fileIO, int fileId, string filePath, OpenFileMode openMode)
		{
			_logger.Debug("FILE-ID=" + fileId);
			if (fileId < 1 || fileId > FileIOService.MAX_OPEN_FILES)
				throw new ArgumentOutOfRangeException("fileId", "Must be between 1 and " + FileIOService.MAX_OPEN_FILES);
			this._fileIO = (FileIOService)fileIO;
			this._fileId = fileId;
			this._filePath = filePath;
			this._openMode = (byte)openMode;
			_opened = true;
		}

		internal int FileId
		{
			get { return _fileId; }
		}

		/// <summary>
		/// Adds ReadFileAt with a 32-bit offset followed by the offset type; allowed only for a
		/// ReadFile action and a non-negative offset.
		/// </summary>
		public void Seek(SeekOffsetType offsetType, int offset)
		{
			((IHermesTreadVerification)_fileIO.Device).VerifyThread();
			if (requestedAction != FileIOAction.ReadFile)
				throw new InvalidOperationException("Seek is allowed only when reading a file!");
			if (offset < 0)
				throw new ArgumentOutOfRangeException("Seek: offset must be a positive integer!");
			List<byte> data = new List<byte>();
			data.Add((byte)FileIOCommandCode.ReadFileAt);
			CommandBlock.AddInt32(offset, data);
			data.Add((byte)offsetType);
			AddCommand(data);
		}

		public void Read(int length, ReadFileCallback callback, object callbackArg)
		{
			((IHermesTreadVerification)_fileIO.Device).VerifyThread();
			if (requestedAction == FileIOAction.ReadFile && ((_openMode & (byte)OpenFileMode.Read) == 0))
				throw new NotSupportedException("This file has only been opened for read access.");
			// Only one read may be outstanding: a new Read is refused until every request of the
			// previous one has been answered.
			if (_nrReadEventsReceived < _nrReadCommandsSent)
				throw new InvalidOperationException("A read-command for file <" + _filePath + "> is already pending. You must not issue a new read-command for a file before the callback for the previous read-command!");
			this.readFileCallback = callback;
			this.readFileCallbackArg = callbackArg;
			nrBytesToRead = length;
			// A fresh buffer and counters for each Read, so the callback gets only the bytes for
			// this call.
			bytesRead = new List<byte>();
			_nrReadEventsReceived = 0;
			CreateReadCommand();
		}

		public void Write(IList<byte> writeData)
		{
			int ticks = System.Environment.TickCount;
			_logger.Trace("HFile.Write start - dataCount=" + writeData.Count);

			try
			{
				((IHermesTreadVerification)_fileIO.Device).VerifyThread();
			}
			catch (Exception ex)
			{
				throw new Exception("Trying to verify thread.", ex);
			}

			if (requestedAction != FileIOAction.ReadFile)
				throw new InvalidOperationException("Seek is allowed only in a file!");
			if (_openMode == (byte)OpenFileMode.Read)
				throw new NotSupportedException("This file has not been opened for write access.");
			int ind = 0;
			int nrBytes; 
			//improve write performance and do not copy each time the complete exported data to a single block. Just copy the relevant block
			byte[] dataToWrite = null;
			// A byte[] is used as is; any other list is copied once into an array so each chunk
			// can be taken with Buffer.BlockCopy.
			if (writeData is byte[])
			{
				dataToWrite = writeData as byte[];
			}
			else
			{
				dataToWrite = new byte[writeData.Count];
				writeData.CopyTo(dataToWrite, 0);
			}
			
			// Each pass adds one WriteFile command made of the code, a length byte and up to 231
			// data bytes. An empty list adds nothing.
			while (ind < writeData.Count)
			{
				nrBytes = dataToWrite.Length - ind;
				if (nrBytes > writeFileLength)
					nrBytes = writeFileLength;
				byte[] data = new byte[nrBytes + 2];
				data[0] = (byte)FileIOCommandCode.WriteFile;
				data[1] = (byte)nrBytes;

				//this is a more performant method instead of data.AddRange();
				Buffer.BlockCopy(dataToWrite, ind, data, 2, nrBytes);

				AddCommand(data);
				ind += nrBytes;
			}
			if (_logger.IsTraceEnabled)
			{
				int ticksDiff = System.Environment.TickCount - ticks;
				_logger.Trace("HFile.Write end - duration=" + ticksDiff + "ms");
			}
		}

		/// <summary>
		/// Appends one reply's payload. It calls back once the requested count is reached or every
		/// request has been answered, so a short reply still completes the read; the callback gets
		/// all bytes gathered so far.
		/// </summary>
		private void ReceivedReadSucceeded(byte[] data, int indStart, int length)
		{
			_nrReadEventsReceived++;
			for (int i = indStart; i < indStart + length; i++)
				bytesRead.Add(data[i]);

			//check if all data has been received
			if (bytesRead.Count >= nrBytesToRead || _nrReadEventsReceived >= _nrReadCommandsSent)
			{
				_logger.Debug("last chunk - callback");
				if (readFileCallback != null)
					readFileCallback(this, bytesRead.ToArray(), readFileCallbackArg);
			}
		}

		/// <summary>
		/// Parses one listing chunk and keeps partial entries for the next one. When the expected
		/// count is reached, it calls LsDirCallback and closes the file; otherwise it requests
		/// another 229 bytes.
		/// </summary>
		private void ReceivedDirectoryEntries(byte[] data, int indStart, int length)
		{
			ParseDirEntriesTelegram(data, indStart, length, (LsDirMode)_openMode, ref _directoryEntries, ref _restData, ref _expectedNrOfEntries);

			//check if all entries have been received
			if (_directoryEntries.Count >= _expectedNrOfEntries)
			{
				if (LsDirCallback != null)
					LsDirCallback(_directoryEntries.ToArray(), LsDirCallbackArg);
				Close();
			}
			else
			{
				//get the next chunk
				nrBytesToRead = readFileLength;
				CreateReadCommand();
			}
		}

		/// <summary>
		/// The first reply starts with the expected number of entries; later replies are prefixed
		/// with the bytes left over from the previous one. Each entry is two texts, the name then
		/// the value.
		/// </summary>
		private void ReceivedStatusEntries(byte[] data, int indStart, int length)
		{
			List<byte> allData = new List<byte>();
			if (_statusEntries == null)
			{
				_statusEntries = new List<StatusEntry>();
				_restData = new List<byte>();
				_expectedNrOfEntries = data[indStart++];
				length--;
			}
			else
			{
				allData.AddRange(_restData);
				_restData.Clear();
			}
			for (int i = indStart; i < indStart + length; i++)
				allData.Add(data[i]);

			int ind = 0;
			while (true)
			{

				// Treats the byte at ind as the name length and the byte after the name as the
				// value length. Unless both texts lie within the buffer, the rest is kept for the
				// next reply. Example: a name length of 3 and a value length of 2 need 1+3+1+2 = 7
				// bytes from ind.
				if (ind >= allData.Count || ind + allData[ind] >= allData.Count || (ind + allData[ind] + 1 >= allData.Count || ind + allData[ind] + 1 + allData[ind + allData[ind] + 1] >= allData.Count))
				{
					//not all raw-data has been received
					for (int i = ind; i < allData.Count; i++)
						_restData.Add(allData[i]);
					break; //not all received
				}
				else
				{
					string name = CommandBlock.GetText(allData, ind, out ind);
					string value = CommandBlock.GetText(allData, ind, out ind);

					StatusEntry se = new StatusEntry(name, value);
					_statusEntries.Add(se);
				}
			}

			//check if all entries have been received
			if (_statusEntries.Count >= _expectedNrOfEntries)
			{
				// Once enough entries have arrived, the callback runs and the file is closed.
				if (GetStatusCallback != null)
					GetStatusCallback(_statusEntries.ToArray(), GetStatusCallbackArg);
				Close();
			}
		}

		/// <summary>
		/// Appends the payload to bytesRead. A chunk shorter than 229 bytes counts as the last one,
		/// and the whole buffer is then decoded as UTF-8 for the callback; a full chunk requests
		/// another read of nrBytesToRead bytes. Example: chunks of 229, 229 and 100 bytes give a
		/// 558-byte message.
		/// </summary>
		private void ReceivedFWUpdateErrorMessage(byte[] data, int indStart, int length)
		{
			_logger.Debug("received " + length + " bytes of fw-update-failed error-message");
			for (int i = indStart; i < indStart + length; i++)
				bytesRead.Add(data[i]);

			//check if all data has been received
			if (length < readFileLength)
			{
				_logger.Debug("last chunk - callback");
				if (GetFWUpdateErrorMessageCallback != null)
				{
					System.Text.UTF8Encoding enc = new System.Text.UTF8Encoding();
					string message = enc.GetString(bytesRead.ToArray(), 0, bytesRead.Count);
					GetFWUpdateErrorMessageCallback(message, GetFWUpdateErrorMessageCallbackArg);
				}
			}
			else
			{
				_logger.Debug("read next chunk");
				//get the next chunk
				CreateReadCommand();
			}
		}

		/// <summary>
		/// A null dirEntries marks the first telegram, whose first byte is the expected entry
		/// count. Each entry is a text name and a type byte, followed, depending on the mode flags,
		/// by a 4-byte size, a 4-byte checksum and a rights byte.
		/// </summary>
		internal static void ParseDirEntriesTelegram(byte[] data, int indStart, int length, LsDirMode lsDirMode, ref List<DirectoryEntry> dirEntries, ref List<byte> restData, ref int expectedNrOfEntries)
		{
			List<byte> allData = new List<byte>();
			if (dirEntries == null)
			{
				dirEntries = new List<DirectoryEntry>();
				restData = new List<byte>();
				// Fixed part after the name: 1 type byte, plus 4 for size, 4 for checksum and 1
				// for rights. Example: ListSize with ListOwnerRights gives 6.
				_lengthOfFixPartOfAnEntry = 1;
				if ((lsDirMode & LsDirMode.ListSize) != 0)
					_lengthOfFixPartOfAnEntry += 4;
				if ((lsDirMode & LsDirMode.ListCheckSum) != 0)
					_lengthOfFixPartOfAnEntry += 4;
				if ((lsDirMode & LsDirMode.ListOwnerRights) != 0)
					_lengthOfFixPartOfAnEntry++;
				expectedNrOfEntries = data[indStart++];
				length--;
			}
			else
			{
				allData.AddRange(restData);
				restData.Clear();
			}
			for (int i = indStart; i < indStart + length; i++)
				allData.Add(data[i]);

			int ind = 0;
			while (true)
			{
				// Treats the byte at ind as the name length, and parses an entry only when its
				// last byte lies in the buffer. Example: with only ListSize (fixed part 5), a name
				// length of 3 needs 1+3+5 = 9 bytes; otherwise the tail waits in restData for the
				// next telegram.
				if (ind >= allData.Count || ind + allData[ind] + _lengthOfFixPartOfAnEntry >= allData.Count)
				{
					for (int i = ind; i < allData.Count; i++)
						restData.Add(allData[i]);
					break; //not all received
				}
				else
				{
					string name = CommandBlock.GetText(allData, ind, out ind);
					DirEntryType de = (DirEntryType)allData[ind++];

					DirectoryEntry dir = new DirectoryEntry(name, de);
					if ((lsDirMode & LsDirMode.ListSize) != 0)
						dir.Size = CommandBlock.GetInt32(allData, ref ind);
					if ((lsDirMode & LsDirMode.ListCheckSum) != 0)
						dir.CheckSum = (int)CommandBlock.GetUInt(allData, ref ind);
					if ((lsDirMode & LsDirMode.ListOwnerRights) != 0)
						dir.OwnerRights = (DirEntryAccessRights)allData[ind++];
					dirEntries.Add(dir);
				}
			}
		}

		/// <summary>
		/// Throws on a second Close. If a read reply is still outstanding, disposal is postponed
		/// until that reply arrives and is then done by FileIOFile_ReceivedCommandBlock.
		/// </summary>
		public void Close()
		{
			((IHermesTreadVerification)_fileIO.Device).VerifyThread();
			_logger.Debug("CLOSE FILE " + this.FileId + " _opened=" + _opened);
			if (_opened == false)
				throw new InvalidOperationException("Trying to close closed file");
			if (_waitingForReadEvent == false)
			{
				_logger.Debug("no read event pending -> dispose file " + _fileId);
				Dispose();
			}
			else
			{
				_logger.Debug("read event pending -> wait for it before disposing the file " + _fileId);
				_disposeAfterReadEvent = true;
			}
		}

		/// <summary>
		/// Only sets the flag; chunks WriteAsync has already added are not withdrawn.
		/// </summary>
		internal void Abort()
		{
			_abort = true;
		}

		internal void FileIOFile_ReceivedCommandBlock(ICommandBlock block)
		{
			if (block.ID == FileId)
			{
				// Any reply for this ID counts as the awaited one, whatever its content.
				_waitingForReadEvent = false;
				if (_disposeAfterReadEvent)
				{
					_logger.Debug("ReadEvent arrived -> dispose File " + _fileId);
					Dispose();
				}
				else
				{
					// Layout: byte 0 is the command code, byte 2 the payload length, and the
					// payload starts at index 3. A length beyond the received bytes is logged and
					// the telegram dropped.
					byte[] data = block.Commands.RawData;
					//cCmdID
					if (data == null || data.Length < 3 || data[2] > data.Length - 3)
					{
						_logger.Error("Malformed telegram received for file " + _fileId + " in the FileIO Service");
					}
					else if (data[0] == (byte)FileIOCommandCode.FileEvent)
					{
						// Byte 2 is passed on to each handler as the payload length.
						byte eventId = data[2];
						switch (requestedAction)
						{
							case FileIOAction.ReadFile:
								ReceivedReadSucceeded(data, 3, eventId);
								break;
							case FileIOAction.ListDirectory:
								ReceivedDirectoryEntries(data, 3, eventId);
								break;
							case FileIOAction.GetStatus:
								ReceivedStatusEntries(data, 3, eventId);
								break;
							case FileIOAction.GetFWUpdateErrorMessage:
								ReceivedFWUpdateErrorMessage(data, 3, eventId);
								break;
							// Other actions ignore the payload.
							default:
								break;
						}
					}
					else
					{
						_logger.Error("Unhandled command " + data[0].ToString("X") + " received in the FileIO Service");
					}
				}
			}
			else
			{
				// Replies addressed to another ID are only logged.
				_logger.Error("File " + _fileId.ToString() + " received telegram for id " + block.ID);
			}
		}

		/// <summary>
		/// Only one asynchronous write may run at a time: progressCallback stays set until the 100%
		/// echo arrives. With a null callback, all chunks are added in one pass without pings.
		/// </summary>
		internal void WriteAsync(IList<byte> writeData, ProgressCallback progressCallback, object callbackArg)
		{
			((IHermesTreadVerification)_fileIO.Device).VerifyThread();
			if (this.progressCallback != null)
				throw new InvalidOperationException("Only 1 asynchroneous write-operation is possible at the same time. Please start the next one only after the previous one has finished!");
			if (requestedAction != FileIOAction.ReadFile)
				throw new InvalidOperationException("Seek is allowed only in a file!");
			if (_openMode == (byte)OpenFileMode.Read)
				throw new NotSupportedException("This file has not been opened for write access.");

			this.progressCallback = progressCallback;
			this.progressCallbackArg = callbackArg;
			this.progressWriteData = writeData;
			if (progressCallback != null)
			{
				((HermesDevice)_fileIO.Device).Diagnostics.EchoReplyReceived += new EventHandler<EchoReplyReceivedEventArgs>(Diagnostics_EchoReplyReceived);

				// Initial value, at least 1; ProgressWrite then reuses it as its chunk counter.
				progressWriteCntOnePercent = writeData.Count / 100;
				if (progressWriteCntOnePercent < 1)
					progressWriteCntOnePercent = 1;
				// Threshold in chunks between pings, about one hundredth of the chunk count.
				// Example: 231000 bytes make 1000 chunks and a threshold of 10, so after each ping
				// the counter has to reach 11 before the next ping is due.
				progressWriteFreqPercent = (int)((double)writeData.Count / (double)writeFileLength / (double)100);
				_logger.Debug("writeData.Count=" + writeData.Count + "progressWriteCntOnePercent=" + progressWriteCntOnePercent + " progressWriteFreqPercent=" + progressWriteFreqPercent);
			}

			progressWriteInd = 0;
			ProgressWrite();
		}

		/// <summary>
		/// Adds chunks from progressWriteInd onward. When a ping is due below 100%, it pings with
		/// the percentage, transmits and returns, so writing resumes only from
		/// Diagnostics_EchoReplyReceived. After the last chunk it sends a 100% ping.
		/// </summary>
		private void ProgressWrite()
		{
			_logger.Debug("ProgressWrite progressWriteInd=" + progressWriteInd + " progressWriteData.Count=" + progressWriteData.Count + " _abort=" + _abort);
			if (_abort)
				return;
			int nrBytes = 0;
			while (progressWriteInd < progressWriteData.Count)
			{
				nrBytes = progressWriteData.Count - progressWriteInd;
				if (nrBytes > writeFileLength)
					nrBytes = writeFileLength;
				byte[] data = new byte[nrBytes + 2];
				data[0] = (byte)FileIOCommandCode.WriteFile;
				data[1] = (byte)nrBytes;

				List<byte> progressWriteList = new List<byte>(progressWriteData);
				progressWriteList.CopyTo(progressWriteInd, data, 2, nrBytes);

				AddCommand(data);
				progressWriteInd += nrBytes;

				if (progressCallback != null)
				{
					progressWriteCntOnePercent++;
					if (progressWriteCntOnePercent > progressWriteFreqPercent)
					{
						progressWriteCntOnePercent = 0;
						// Percentage of bytes added so far, truncated. Example: 46200 of 231000
						// bytes gives 20.
						byte percent = (byte)(100 * progressWriteInd / progressWriteData.Count);
						_logger.Debug("progressWriteInd=" + progressWriteInd + " percent=" + percent);
						// A computed 100 skips the ping here; the 100% ping after the loop ends
						// the exchange instead.
						if (percent < 100)
						{
							((HermesDevice)_fileIO.Device).Diagnostics.Ping(new byte[] { percent });
							//Wait until the Diagnostics-EchoReply arrives
							try
							{
								((HermesDevice)_fileIO.Device).Transmit();
							}
							catch { }

							// Writing pauses here until the echo of this ping triggers the next
							// ProgressWrite call.
							return;
						}
					}
				}
			}
			if (progressCallback != null)
			{
				_logger.Debug("Send 100% ping");
				((HermesDevice)_fileIO.Device).Diagnostics.Ping(new byte[] { 100 });
			}
		}

		/// <summary>
		/// Reports the echoed percentage to the caller. Below 100 it continues writing; at 100 it
		/// unsubscribes and clears progressCallback, which allows the next WriteAsync. A new
		/// delegate for the same method and instance compares equal, so the removal works.
		/// </summary>
		private void Diagnostics_EchoReplyReceived(object sender, EchoReplyReceivedEventArgs e)
		{
			System.Text.StringBuilder sbPing = new System.Text.StringBuilder();
			for (int i = 0; i < e.Data.Count; i++)
			{
				sbPing.Append(" " + e.Data[i].ToString("x"));
			}
			_logger.Debug("Received EchoReply: " + sbPing);
			// Byte 0 of the echo is the percentage sent by ProgressWrite.
			progressCallback(progressCallbackArg, e.Data[0]);

			//cancel event-subscription
			if (e.Data[0] < 100)
				ProgressWrite();
			else
			{
				((HermesDevice)_fileIO.Device).Diagnostics.EchoReplyReceived -= new EventHandler<EchoReplyReceivedEventArgs>(Diagnostics_EchoReplyReceived);
				progressCallback = null;
			}
		}

		/// <summary>
		/// Orders by file ID against another File or a boxed Int16; any other type, including null,
		/// throws.
		/// </summary>
		public int CompareTo(object obj)
		{
			int id = 0;
			File other = obj as File;
			if (other != null)
				id = other._fileId;
			else if (obj is Int16)
				id = (Int16)obj;
			else
				throw new ArgumentException("Can compare FileIOFile only to FileIOFile or Int16!");
			return _fileId.CompareTo(id);
		}

		public override bool Equals(object obj)
		{
			File other = obj as File;
			// Files are equal when ID, open mode and path all match, with the path compared
			// ignoring case under the current culture.
			return ((other != null)
					&& (other._fileId == _fileId)
					&& (System.String.Compare(other._filePath, _filePath, StringComparison.CurrentCultureIgnoreCase) == 0)
					&& (other._openMode == _openMode));
		}

		public override int GetHashCode()
		{
			// Hashes only the ID, which any two equal files share.
			return _fileId.GetHashCode();
		}

		public override string ToString()
		{
			return _fileId.ToString() + " " + _filePath;
		}


		/// <summary>
		/// Explicit interface implementation that forwards to the private Dispose, so it skips
		/// Close's thread check and the wait for an outstanding reply.
		/// </summary>
		void IDisposable.Dispose()
		{
			Dispose();
		}
	}

}

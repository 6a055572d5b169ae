/*
 * Gives the host access to a device's file system over command blocks. It hands out file ids and
 * sends open, list, delete, checksum and uncompress commands. Incoming blocks are routed either to
 * this service (block id 0) or to the File object that owns that id. Downloads run as a chain of
 * 229-byte reads: ReadCallback writes each chunk to a local FileStream and asks for the next chunk
 * until a short one ends the transfer; log and screenshot downloads also carry a four-byte length
 * that drives progress. Uploads read the whole local file into memory and write it to a file
 * opened with WriteErase, and only one download, one async upload, one listing and one uncompress
 * at a time are allowed, each guarded by its own fields.
 */
using System;
using System.Collections.Generic;
using Ionic.Zip;
using NLog;
using GALVONIA.WelraNor.Hermes.Commands;
using System.Drawing;
using GALVONIA.WelraNor.Devices.Hermes;
using GALVONIA.WelraNor.OmDevice;
using HermesManager = GALVONIA.WelraNor.HermesManager;
using System.IO;
using CommandBlock = GALVONIA.WelraNor.Hermes.Commands.CommandBlock;

namespace GALVONIA.WelraNor.Hermes.FileIO
{
    /// <summary>
    /// File system service. Provides low-level access to the Hermes file system.
    /// Used for accessing the Hermes database, configuration files etc.
    /// </summary>
    /// <remarks>Be aware of the fact that all methods except the constructor should be thread-safe.
    /// So the must always be called in the <see cref="IService"/>'s service thread (exceptionally the constructor may be called
    /// when building the service).</remarks>
    internal class FileIOService : ServiceBase, IFileIO
    {
        #region Public Events
        /// <summary>
        /// Occurs when a checksum is received from the Device
        /// </summary>
        public event EventHandler<CheckSumReceivedEventArgs> CheckSumReceived;
        #endregion Public Events

        #region Private Copy File Members
        /// <summary>
        /// Remote file of the one running device-to-PC download. While it is non-null,
        /// CopyFileFromDevice, DownloadLogs and GetScreenshots refuse to start another download;
        /// ReadCallback, AbortCopyFileFromDevice and CheckOpenFileOnHost clear it.
        /// </summary>
        private IFile copyFile;
        private CopyFileCallback copyFileCallback;
        private object copyFileCallbackArg;
        private ProgressCallback progressCallback;
        private object progressCallbackArg;
        private List<byte> copiedFileData;
        /// <summary>
        /// File opened by GetStatus. AbortGetStatus uses it without a null check, so it may only be
        /// called after GetStatus and before this field is cleared.
        /// </summary>
        private File getStatusFile;
        /// <summary>
        /// Set by DownloadLogs and GetScreenshots. It tells ReadCallback that the first chunk
        /// starts with a four-byte total length and not with file content; ReadCallback clears it
        /// after stripping that length.
        /// </summary>
        private bool firstTelegramOfALogFilesDownload;
        /// <summary>
        /// Running count of content bytes received, used as the numerator of the download
        /// percentage.
        /// </summary>
        private UInt32 receivedProgress;
        /// <summary>
        /// Total length taken from the log-download prefix. It is reset to 1 rather than 0 so the
        /// percentage division never divides by zero.
        /// </summary>
        private UInt32 maxProgress = 1;
        private FileStream localFileStream;
        /// <summary>
        /// Last percentage passed to the progress callback, so the callback fires only when the
        /// integer value changes. The starting -1 makes the first report always fire;
        /// AbortCopyFileFromDevice resets it to -1.
        /// </summary>
        private int oldProgress = -1;
        private File getFWUpdateErrorMessageFile;
        /// <summary>
        /// Remote file of the one running async upload. While it is non-null, CopyFileToDeviceAsync
        /// refuses a second upload; InternalCopyProgressCallback closes it and clears it when the
        /// copy finishes or is aborted.
        /// </summary>
        private IFile asyncCopyFile;
        private CopyFileCallback asyncCopyCallback;
        private object asyncCopyCallbackArg;
        private ProgressCallback asyncProgressCallback;
        private object asyncProgressCallbackArg;
        /// <summary>
        /// Set by AbortAsyncCopy so that the next internal progress callback ends the upload
        /// without passing a progress value on.
        /// </summary>
        private bool asyncCopyAbort;
        #endregion Private Copy File Members

        #region Copy local file to device

        /// <summary>
        /// Subfolder under the user's Personal folder, used by the GetScreenshots overload that
        /// takes no target directory.
        /// </summary>
        private const string defaultScreenshotTargetSubDirectory = "Galvonia\\Screenshots";
        /// <summary>
        /// Name of the temporary archive written into the target directory.
        /// FinishScreenshotsDownload extracts it and then deletes it.
        /// </summary>
        private const string tempScreenshotsZipFile = "ss.zip";
        /// <summary>
        /// True while the running download is a screenshot archive, so ReadCallback unpacks it
        /// before calling the finish callback.
        /// </summary>
        private bool screenshotsDownload;
        private string screenshotsTargetDir = String.Empty;
        private string screenshotsTargetZipFile = String.Empty;
        /// <summary>
        /// Optional name prefix. When it is non-empty, FinishScreenshotsDownload renames every
        /// extracted file using it.
        /// </summary>
        private string screenshotTargetFileBase = String.Empty;
        /// <summary>
        /// Local target of the running download. ReadCallback creates the FileStream on the first
        /// chunk, and CheckOpenFileOnHost deletes this file if a stream is still open.
        /// </summary>
        private string copyLocalFile = String.Empty;

        #endregion Copy local file to device

        #region List Dir Variables, Constructors and Destructors

        /// <summary>
        /// Info flags sent by ListFileObject. The reply handler reuses them, cast to LsDirMode, to
        /// parse the returned entries.
        /// </summary>
        private ListFileObjectInfo _listFileObjectInfo;
        /// <summary>
        /// Entries collected across several list-reply telegrams. It is passed by ref to
        /// File.ParseDirEntriesTelegram and set back to null once the callback has the result.
        /// </summary>
        private List<DirectoryEntry> _directoryEntries;

        /// <summary>
        /// Leftover bytes and the expected entry count, carried between list-reply telegrams by ref
        /// so an entry split across telegrams can be finished.
        /// </summary>
        private List<byte> _restData;
        private int _expectedNrOfEntries;
        /// <summary>
        /// Non-null while a ListFileObject request is waiting for its reply, which blocks a second
        /// request.
        /// </summary>
        private ListFileObjectCallback _listFileObjectCallback;
        private object _listFileObjectCallbackArg;
        /// <summary>
        /// Checksum callbacks of the running SendAndUncompressFile. Each is cleared when its
        /// checksum arrives, and while either is set a new uncompress is refused.
        /// </summary>
        private UncompressFileCheckSumCallback _uncompressFileResCheckSumCallback;
        private UncompressFileCheckSumCallback _uncompressFileDataCheckSumCallback;

        #endregion List Dir Variables, Constructors and Destructors

        #region Constants

        /// <summary>
        /// Usable file ids are 1 to 7; id 0 is never given out because block id 0 carries this
        /// service's own replies.
        /// </summary>
        internal const int MAX_OPEN_FILES = 7;
        internal const string RES_CHKSUM_PATH = "res";  
        internal const string DATA_CHKSUM_PATH = "data";     
        /// <summary>
        /// Device path that GetStatus opens for reading to fetch the status key-value entries.
        /// </summary>
        internal const string SPECIAL_PATH_FOR_STATUS = "/config/status";

        #endregion Constants

        #region Private Variables

        /// <summary>
        /// Queue of pending checksum replies, answered in arrival order. A string entry comes from
        /// GetCheckSum and raises CheckSumReceived; a delegate entry comes from
        /// SendAndUncompressFile and is called with the checksum.
        /// </summary>
        private List<object> _expectingChecksumActions = new List<object>();
        /// <summary>
        /// Open files indexed by file id, so it has MAX_OPEN_FILES + 1 slots. Slot 0 stays empty
        /// because OpenFile starts its search at 1.
        /// </summary>
        private File[] _files = new File[MAX_OPEN_FILES + 1];
        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.Hermes.FileIO.FileIO");

        #endregion Private Variables

        /// <summary>
        /// Creates a file IO sub-system.
        /// </summary>
        /// <param name="target">Target connection.</param>
        public FileIOService(IHermesDevice target)
            : base(target, HermesService.FILE_IO)
        {
            // Without this subscription no reply from the device reaches the service or its File
            // objects.
            this.ReceivedCommandBlock += new EventHandler<ReceivedCommandBlockEventArgs>(FileIO_ReceivedCommandBlock);
        }

        /// <summary>
        /// Finalizer: if a download's local stream is still open when the object is collected, the
        /// partly written local file is closed and deleted.
        /// </summary>
        ~FileIOService()
        {
            CheckOpenFileOnHost("destruction");
        }

        #region Asynchroneous Copy Callback

        /// <summary>
        /// Progress-Callback used internally by asynchroneous copy functions. It closes the temporary file
        /// and nulls the temporary member-variables when the copy is finished.
        /// </summary>
        /// <param name="arg">Ignored.</param>
        /// <param name="percent">Transferred bytes as percentage of total bytes.</param>
        private void InternalCopyProgressCallback(object arg, int percent)
        {
            // A progress report that arrives after the upload has already been cleared is ignored.
            if (asyncCopyFile != null)
            {
                // The delegates are copied into locals because the fields are cleared below,
                // before the callbacks run. This also lets a finish callback start the next async
                // upload, since asyncCopyFile is already null by then.
                CopyFileCallback finishedCallback = asyncCopyCallback;
                object finishedCallbackArg = asyncCopyCallbackArg;
                ProgressCallback progressCallback = asyncProgressCallback;
                object progressCallbackArg = asyncProgressCallbackArg;

                // The upload ends either at 100% or on the first report after AbortAsyncCopy set
                // the flag.
                bool copyFinishedOrAbortedByUser = percent == 100 || asyncCopyAbort;

                if (copyFinishedOrAbortedByUser)
                {
                    // If all bytes are here: close file and null temporary variables
                    _logger.Debug("Close file ");
                    asyncCopyFile.Close();
                    asyncCopyFile = null;
                    asyncCopyCallback = null;
                    asyncCopyCallbackArg = null;
                    asyncProgressCallback = null;
                    asyncProgressCallbackArg = null;
                }
                // Notify about progress
                if (!asyncCopyAbort)    // Abort doesn't need the 100% indication
                {
                    if (progressCallback != null)
                    {
                        progressCallback(progressCallbackArg, percent);
                    }
                }
                if (copyFinishedOrAbortedByUser)
                {
                    if (finishedCallback != null)
                    {
                        // and most important the finished-callback
                        finishedCallback(finishedCallbackArg);
                    }
                }
            }
        }

        #endregion Asynchroneous Copy Callback

        #region Copy from Device to PC Methods

        /// <summary>
        /// Extracts the downloaded archive into the target directory, renames the files if a name
        /// prefix is set, and then deletes the archive. Any exception is logged and not rethrown,
        /// so ReadCallback still calls the finish callback.
        /// </summary>
        private void FinishScreenshotsDownload()
        {
            try
            {
                List<string> files = new List<string>();

                using (ZipFile zip = ZipFile.Read(screenshotsTargetZipFile))
                {
                    foreach (ZipEntry e in zip)
                    {
                        // An entry whose path resolves outside the target directory is neither
                        // extracted nor renamed.
                        if (!IsInsideDirectory(screenshotsTargetDir, e.FileName))
                        {
                            _logger.Error("Skipping zip entry <" + e.FileName + "> outside of " + screenshotsTargetDir);
                            continue;
                        }
                        files.Add(e.FileName);
                        e.Extract(screenshotsTargetDir, ExtractExistingFileAction.OverwriteSilently);
                    }
                }

                if (!String.IsNullOrEmpty(screenshotTargetFileBase))
                {
                    foreach (string file in files)
                    {
                        string fileWithoutExt = System.IO.Path.GetFileNameWithoutExtension(file);
                        string ext = System.IO.Path.GetExtension(file);

                        // The suffix from the last underscore is kept. Example: entry
                        // "scr_003.png" with prefix "Line1" becomes "Line1_003.png". A name with
                        // no underscore makes Substring(-1) throw; the catch logs it, and later
                        // files and the archive are left as they are.
                        int underscoreIndex = fileWithoutExt.LastIndexOf('_');

                        string targetFilename = screenshotTargetFileBase + fileWithoutExt.Substring(underscoreIndex) + ext;
                        System.IO.File.Move(System.IO.Path.Combine(screenshotsTargetDir, file),
                            System.IO.Path.Combine(screenshotsTargetDir, targetFilename));
                    }
                }

                // The archive is deleted only after extraction and renaming have succeeded.
                System.IO.File.Delete(screenshotsTargetZipFile);

            }
            catch (Exception ex)
            {
                _logger.Error(ex.ToString());
            }
        }

        /// <summary>
        /// Returns whether entryName, combined with baseDir, resolves to a path inside baseDir.
        /// Both paths are made absolute, and a trailing separator is added so that "C:\shots" does
        /// not match "C:\shotsX\a". Example: base "C:\shots" with entry "..\a.png" resolves to
        /// "C:\a.png" and returns false. A null baseDir is treated as the current directory.
        /// </summary>
        private static bool IsInsideDirectory(string baseDir, string entryName)
        {
            // Combining with "." and calling GetFullPath turns a relative or non-normalised
            // directory into its absolute form.
            string basePath = Path.GetFullPath(Path.Combine(baseDir ?? String.Empty, "."));
            if (!basePath.EndsWith(Path.DirectorySeparatorChar.ToString()))
            {
                basePath += Path.DirectorySeparatorChar;
            }
            string fullPath = Path.GetFullPath(Path.Combine(basePath, entryName));
            // The comparison ignores case, as Windows paths do.
            return fullPath.StartsWith(basePath, StringComparison.OrdinalIgnoreCase);
        }

        /// <summary>
        /// Callback used when <see cref="copyFile"/> returns data from the Host.
        /// </summary>
        /// <param name="file">File-object.</param>
        /// <param name="data">Received data.</param>
        /// <param name="callbackArg">Argument of the ReadFileCallback.</param>
        private void ReadCallback(IFile file, byte[] data, object callbackArg)
        {
            // If data-length is exactly 229 bytes the data transfer is not yet finished (229 bytes are the standard)
            int readByteCount = data.Length;

            // Remove first four bytes if downloading a Log File, but NOT real binary files (devices do apply this only for 'Log-files')
            if (firstTelegramOfALogFilesDownload && data.Length >= 4)
            { 
                // Create PC directory if not existing
                string pcDir = Path.GetDirectoryName(copyLocalFile);
                // The local folder is created before the FileStream below is opened, so a new
                // target directory does not make the download fail.
                if (!Directory.Exists(pcDir))
                {
                    Directory.CreateDirectory(pcDir);
                }

                // Remove first four bytes (= 32-Bit file length) and send only the clean file-content
                maxProgress = CommandBlock.GetUInt(data, 0);
                receivedProgress = 0;
                byte[] fileData = new byte[data.Length - 4];
                for (int i = 4; i < data.Length; i++)
                {
                    fileData[i - 4] = data[i];
                }
                data = fileData;

                // The prefix is stripped only from the first chunk of the download.
                firstTelegramOfALogFilesDownload = false;
            }

            // Notify about progress of the copy
            if (progressCallback != null)
            {
                // Update Progress Information
                receivedProgress += (uint)data.Length;
                // Example: a prefix of 1000 and a first chunk of 229 bytes give 225 content bytes,
                // so (225*100)/1000 = 22%. The multiplication is done on unsigned 32-bit values.
                int progress = (int)((receivedProgress * 100) / maxProgress);
                if (progress != oldProgress)
                {
                    progressCallback(progressCallbackArg, progress);
                }
                oldProgress = progress;
            }
                                 
            // Write data to local file
            if (localFileStream == null)
            {
                // FileMode.Create overwrites any existing file with the same name.
                localFileStream = new FileStream(copyLocalFile, FileMode.Create, FileAccess.Write);
            }
            localFileStream.Write(data, 0, data.Length);
            // Flushing after each chunk keeps what has arrived so far on disk.
            localFileStream.Flush();

            // readByteCount was taken before the prefix was stripped, so this end test uses the
            // raw telegram length. A telegram shorter than 229 bytes is the last one.
            if (readByteCount < 229)
            {
                // File is complete -> close it
                localFileStream.Close();
                localFileStream = null;

                // Clearing copyFile and the progress state allows the next download to pass the
                // one-at-a-time check.
                copyFile.Close();
                copyFile = null;
                copiedFileData = null;

                // Nullify temporary progress-callback
                progressCallback = null;
                receivedProgress = 0;
                maxProgress = 1;   // To eliminate DIV/0!
                copyLocalFile = null;

                // If all data is in local variables -> call callback (if any)
                if (copyFileCallback != null)
                {
                    // Screenshot extraction runs only when a finish callback was given, and before
                    // that callback, so the callback finds the extracted files in place.
                    if (screenshotsDownload)
                    {
                        FinishScreenshotsDownload();
                        screenshotsDownload = false;
                    }

                    // The callback field is cleared before the call so the callback can start a
                    // new download without being overwritten.
                    CopyFileCallback temp = copyFileCallback;
                    copyFileCallback = null;
                    temp(copyFileCallbackArg);
                }
            }
            else
            {
                // Larger amounts are not possible! We need to send a GetNextPacket-Command!
                copyFile.Read(229, ReadCallback, null);
            }
        }

        /// <summary>
        /// Clean-up run when a download is cut off. It acts only if a local stream is still open:
        /// it deletes the partial local file, removes every open file id from the table (not only
        /// the download's id), and drops the download, status and async-upload references. No
        /// command is sent to the device here.
        /// </summary>
        internal void CheckOpenFileOnHost(string closeReason)
        {
            _logger.Debug("=== CheckOpenFileOnHost(" + closeReason + ") localFileStream=" + (localFileStream == null ? "null" : "alive"));
            // Check if a file is open on the local HOST.
            if (localFileStream != null)
            {
                _logger.Error("Local file <" + copyLocalFile + "> is open at " + closeReason + ". Close and destroy it");
                // Yes -> Close it
                localFileStream.Close();
                localFileStream = null;

                // Delete file
                try
                {
                    if (System.IO.File.Exists(copyLocalFile))
                    {
                        System.IO.File.Delete(copyLocalFile);
                    }
                }
                catch (Exception ex)
                {
                    _logger.Debug("Could not delete file " + copyLocalFile + ": " + ex.ToString());
                }

                // ...and in the Hermes' File-Manager list
                for (int f = 0; f < _files.Length; f++)
                {
                    // RemoveFile throws for an empty slot, so only occupied slots are passed to
                    // it.
                    if (_files[f] != null)
                    {
                        RemoveFile(f);
                    }
                }

                // And make ready for next try
                copyFile = null;
                copyFileCallback = null;
                progressCallback = null;
                getStatusFile = null;
                asyncCopyFile = null;
                asyncCopyCallback = null;
            }
        }

        /// <summary>
        /// Cancels a device-to-PC download. The progress and log/screenshot state is always reset.
        /// The remote file is aborted and closed and the local stream closed only when a download
        /// is running; the partly written local file stays on disk.
        /// </summary>
        internal void AbortCopyFileFromDevice()
        {
            oldProgress = -1;
            progressCallback = null;
            progressCallbackArg = null;
            receivedProgress = 0;
            maxProgress = 1;   // To eliminate DIV/0!
            firstTelegramOfALogFilesDownload = false;
            screenshotsDownload = false;
            // Abort belongs to the concrete File type, hence the cast.
            if (copyFile != null)
            {
                ((File)copyFile).Abort();
                copyFile.Close();
                copyFile = null;
                copyFileCallback = null;
                copyFileCallbackArg = null;
                copiedFileData = null;
                copyLocalFile = String.Empty;
                if (localFileStream != null)
                {
                    localFileStream.Close();
                }
                localFileStream = null;
            }
        }

        /// <summary>
        /// Aborts and closes the status read started by GetStatus and then clears the field.
        /// </summary>
        internal void AbortGetStatus()
        {
            getStatusFile.Abort();
            getStatusFile.Close();
            getStatusFile = null;
        }

        #endregion Copy from Device to PC Methods

        #region Checksum Commands

        /// <summary>
        /// Separators are turned into '/'. The path is queued before the command is sent so the
        /// 0x81 reply can be matched to this request and raised as CheckSumReceived.
        /// </summary>
        internal void GetCheckSum(string path)
        {
            path = path.Replace('\\', '/');
            _expectingChecksumActions.Add(path);

            List<byte> command = new List<byte>();
            command.Add(0x81);
            CommandBlock.AddPath(command, path);
            AddCommand(command);
        }

        #endregion Checksum Commands

        #region Special File Actions

        /// <summary>
        /// Opens the special update-log path for reading. The File object receives the message
        /// callback and the requested action, so it knows how to read its replies and whom to
        /// notify. The Read call itself takes no callback.
        /// </summary>
        internal void GetFWUpdateErrorMessage(MessageCallback messageCallback, object callbackArg)
        {
            ((HermesDevice)Device).VerifyThread();
            getFWUpdateErrorMessageFile = (File)OpenFile("<<getupdatelog>>", OpenFileMode.Read);
            getFWUpdateErrorMessageFile.GetFWUpdateErrorMessageCallback = messageCallback;
            getFWUpdateErrorMessageFile.GetFWUpdateErrorMessageCallbackArg = callbackArg;
            getFWUpdateErrorMessageFile.requestedAction = FileIOAction.GetFWUpdateErrorMessage;
            getFWUpdateErrorMessageFile.Read(229, null, null);
        }

        /// <summary>
        /// Downloads screenshots into the default subfolder of the user's Personal folder, without
        /// renaming.
        /// </summary>
        internal void GetScreenshots(CopyFileCallback callback, object callbackArg, ProgressCallback progressCallback, object progressCallbackArg)
        {
            GetScreenshots(
                Path.Combine(System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal), defaultScreenshotTargetSubDirectory),
                callback, callbackArg, progressCallback, progressCallbackArg);
        }

        /// <summary>
        /// Downloads screenshots into targetDir and keeps the file names as they are in the
        /// archive.
        /// </summary>
        internal void GetScreenshots(string targetDir, CopyFileCallback callback, object callbackArg, ProgressCallback progressCallback, object progressCallbackArg)
        {
            GetScreenshots(targetDir, String.Empty, callback, callbackArg, progressCallback, progressCallbackArg);
        }

        /// <summary>
        /// The screenshot state is set up before the download starts. Like log downloads, this
        /// needs an IP connection and no other download running, and the archive starts with a
        /// four-byte length used for progress.
        /// </summary>
        internal void GetScreenshots(string targetDir, string targetFileBase, CopyFileCallback callback, object callbackArg, ProgressCallback progressCallback, object progressCallbackArg)
        {
            (Device as IHermesTreadVerification).VerifyThread();

            if (copyFile != null)
            {
                throw new InvalidOperationException("Can copy only 1 file at a time. Please wait for the callback before copying the next file!");
            }

            if ((Device as SolDevice).ConnectionType != HermesManager.ConnectionType.IP)
            {
                throw new InvalidOperationException("Can download logs only when in cradle (over IP)!");
            }

            this.screenshotsDownload = true;
            this.firstTelegramOfALogFilesDownload = true;
            this.screenshotsTargetDir = targetDir;
            this.screenshotTargetFileBase = targetFileBase;
            this.progressCallback = progressCallback;
            this.progressCallbackArg = progressCallbackArg;
            // The archive is downloaded into the target directory itself, and
            // FinishScreenshotsDownload extracts it there.
            screenshotsTargetZipFile = Path.Combine(targetDir, tempScreenshotsZipFile);

            CopyFileFromDevice("<<screenshots>>", screenshotsTargetZipFile, callback, callbackArg);
        }

        /// <summary>
        /// Works like GetFWUpdateErrorMessage but on the status path: the File object parses the
        /// reply and calls the status callback. getStatusFile is kept so AbortGetStatus can cancel
        /// the read.
        /// </summary>
        internal void GetStatus(GetStatusCallback callback, object callbackArg)
        {
            getStatusFile = (File)OpenFile(SPECIAL_PATH_FOR_STATUS, OpenFileMode.Read);
            getStatusFile.GetStatusCallback = callback;
            getStatusFile.GetStatusCallbackArg = callbackArg;
            getStatusFile.requestedAction = FileIOAction.GetStatus;
            getStatusFile.Read(229, null, null);
        }
        
        #endregion Special File Actions

        #region List Files

        /// <summary>
        /// List the content of a directory. The directory-content is delivered in form of a collection of <see cref="DirectoryEntry"/>s.
        /// </summary>
        /// <param name="path">Path of the directory to be listed.</param>
        /// <param name="options">Options which control the listed entries</param>
        /// <param name="callback">Callback which will be called when the listing is done.</param>
        /// <param name="callbackArg">Arbitrary argument for the callback.</param>
        internal void LsDir(string path, LsDirMode options, LsDirCallback callback, object callbackArg)
        {                        
            // The list options are sent as the open mode of the directory. The File object then
            // parses the reply and calls LsDirCallback.
            File f = (File)OpenFile(path, (OpenFileMode)options);
            f.LsDirCallback = callback;
            f.LsDirCallbackArg = callbackArg;
            f.requestedAction = FileIOAction.ListDirectory;
            f.Read(229, null, null);
        }

        #endregion List Files

        /// <summary>
        /// Try to remove an alreay open file from the Hermes' File-I/O system.
        /// </summary>
        /// <param name="fileId">Id of the file.</param>
        /// <exception cref="ArgumentException">The file id does not exist.</exception>
        internal void RemoveFile(int fileId)
        {
            // Only frees the slot in the local table so OpenFile can reuse the id; nothing is sent
            // to the device. An id outside 0 to 7 raises an index exception before the null check.
            _logger.Debug("Remove file " + fileId);
            if (_files[fileId] == null)
            {
                throw new ArgumentException("Trying to remove file with id " + fileId + " which is not open!");
            }

            _files[fileId] = null;
        }

        #region Copy Files Asynchroneous (PC to Device)

        /// <summary>
        /// The flag is set before Abort so that the next internal progress callback treats the
        /// upload as ended. This needs a running async upload, because asyncCopyFile is used
        /// without a null check.
        /// </summary>
        internal void AbortAsyncCopy()
        {
            asyncCopyAbort = true;
            ((File)asyncCopyFile).Abort();
        }

        /// <summary>
        /// Overload without a finish callback: completion is only visible through the progress
        /// callback.
        /// </summary>
        internal void CopyFileToDeviceAsync(string localFile, string remoteFile, ProgressCallback progressCallback, object progressCallbackArg)
        {
            CopyFileToDeviceAsync(localFile, remoteFile, null, null, progressCallback, progressCallbackArg);
        }

        /// <summary>
        /// Reads the whole local file into memory and starts a background write. Progress and
        /// completion come back through InternalCopyProgressCallback, which passes them on to the
        /// stored callbacks.
        /// </summary>
        internal void CopyFileToDeviceAsync(string localFile, string remoteFile, CopyFileCallback callback, object callbackArg,
            ProgressCallback progressCallback, object progressCallbackArg)
        {
            (Device as IHermesTreadVerification).VerifyThread();

            if (asyncCopyFile != null)
            {
                throw new InvalidOperationException("Only 1 asynchroneous file-copy to device is poassible at the same time. Please start the next only after the previous has finished!");
            }

            asyncCopyAbort = false;
            byte[] data = null;
            try
            {
                FileStream stream = new FileStream(localFile, FileMode.Open, FileAccess.Read, FileShare.Read);
                data = new byte[stream.Length];
                // The file is read with a single Read call over its full length cast to int.
                stream.Read(data, 0, (int)stream.Length);
                stream.Close();
            }
            catch (Exception ex)
            {
                // A read failure is re-thrown as a plain Exception that keeps only the message of
                // the original error.
                throw new Exception("Could not read local file: " + ex.Message);
            }

            // The callbacks are stored before the file is opened and the write starts, so even an
            // early progress report finds them.
            asyncCopyCallback = callback;
            asyncCopyCallbackArg = callbackArg;
            asyncProgressCallback = progressCallback;
            asyncProgressCallbackArg = progressCallbackArg;

            asyncCopyFile = OpenFile(remoteFile, OpenFileMode.WriteErase);
            ((File)asyncCopyFile).WriteAsync(data, new ProgressCallback(InternalCopyProgressCallback), null);
        }

        #endregion Copy Files Asynchroneous (PC to Device)

        #region IFileIO Members

        /// <summary>
        /// Open a file on the Hermes.
        /// </summary>
        /// <param name="filePath">Path of the file (on unix and linux-like systems you can separate entries with '/' or '\').</param>
        /// <param name="openFileMode">How the file should be opened. This has impact
        /// on what access methods you'll be later able to call (as described in the documentation of the <see cref="IFile"/>).</param>
        /// <returns>IFile instance.</returns>
        public IFile OpenFile(string filePath, OpenFileMode openFileMode)
        {
            (Device as IHermesTreadVerification).VerifyThread();

            // Find free file-id
            int freeFileId = -1;
            // First-fit search over ids 1 to MAX_OPEN_FILES. The lowest free id is reused, so ids
            // freed by RemoveFile come back.
            for (int i = 1; i < _files.Length; i++)
            {
                if (_files[i] == null)
                {
                    freeFileId = i;
                    break;
                }
            }

            if (freeFileId == -1)
            {
                throw new Exception("You can only open a maximum of " + _files.Length + " files at a time.");
            }

            // Open File
            filePath = filePath.Replace('\\', '/');
            // Open command layout: byte 0x01, the file id as a 16-bit value, the path, then the
            // open mode as one byte.
            List<byte> openFileCommand = new List<byte>();
            openFileCommand.Add(0x01);
            CommandBlock.AddShort((UInt16)freeFileId, openFileCommand);
            CommandBlock.AddPath(openFileCommand, filePath);
            openFileCommand.Add((byte)openFileMode);
            AddCommand(openFileCommand);
            _logger.Debug("File " + freeFileId + " is " + filePath);
            // Remember file
            this._files[freeFileId] = new File(this, freeFileId, filePath, openFileMode);
            return this._files[freeFileId];
        }

        /// <summary>
        /// Copy a file from the PC to the Hermes device.
        /// This method will block until the copy has finished.
        /// </summary>
        /// <param name="localFile">Local file-path on the PC.</param>
        /// <param name="remoteFile">Remote file-path on the device.</param>
        public void CopyFileToDevice(string localFile, string remoteFile)
        {
            (Device as IHermesTreadVerification).VerifyThread();

            // Uploads in one call: reads the local file, opens the remote file with WriteErase
            // (which clears it first), writes the data and closes it. A read failure becomes an
            // ArgumentException.
            byte[] data = null;
            try
            {
                FileStream stream = new FileStream(localFile, FileMode.Open, FileAccess.Read, FileShare.Read);
                data = new byte[stream.Length];
                stream.Read(data, 0, (int)stream.Length);
                stream.Close();
            }
            catch (Exception ex)
            {
                throw new ArgumentException("Could not read local file: " + ex.Message);
            }

            IFile targetIFile = OpenFile(remoteFile, OpenFileMode.WriteErase);
            targetIFile.Write(data);
            targetIFile.Close();
        }

        /// <summary>
        /// Copy a file from the PC to the Hermes device.
        /// The method will return immediately and the callback (with the callbackArg) will be called after the copy-process has finished.
        /// </summary>
        /// <param name="localFile">Local file-path on the PC.</param>
        /// <param name="remoteFile">Remote file-path on the device.</param>
        /// <param name="callback">Will be called when the copy-process has finished.</param>
        /// <param name="callbackArg">Will be the callback-argument of the called callback (duh...).</param>
        /// <param name="progressCallback">Called on each progress of the copy process.</param>
        /// <param name="progressCallbackArg">Callback argument for the called progressCallback.</param>
        public void CopyFileToDevice(string localFile, string remoteFile, CopyFileCallback callback, object callbackArg,
            ProgressCallback progressCallback, object progressCallbackArg)
        {
            // This overload simply hands off to CopyFileToDeviceAsync, so it shares that method's
            // one-upload-at-a-time limit.
            CopyFileToDeviceAsync(localFile, remoteFile, callback, callbackArg, progressCallback, progressCallbackArg);
        }

        /// <summary>
        /// Only image numbers 1 and 2 are accepted. The image is checked for format and size before
        /// upload; number 1 maps to index 0 (PrinterImageA) and 2 to index 1 (PrinterImageB).
        /// </summary>
        public void CopyFileToDeviceAsBeltprinterImage(string localFile, int imageNo, CopyFileCallback callback, object callbackArg, ProgressCallback progressCallback, object progressCallbackArg)
        {
            if (imageNo < 1 || imageNo > 2)
            {
                throw new ArgumentException("Image-numbers may be only 1 or 2!", "imageNo");
            }

            // The image is disposed before the upload, which releases the file that Image.FromFile
            // keeps open.
            using (Image img = Image.FromFile(localFile))
            {
                CheckBeltprinterImage(img);
            }

            string remoteFile = GetRemoteFileForBeltprinterImageIndex(imageNo - 1);

            CopyFileToDevice(localFile, remoteFile, callback, callbackArg, progressCallback, progressCallbackArg);
        }

        /// <summary>
        /// Size limits in pixels for a belt printer image.
        /// </summary>
        private const int MaxWidthBeltprinterImage = 384;

        private const int MaxHeightBeltprinterImage = 255;

        /// <summary>
        /// Index 0 and 1 map to the two fixed image paths; any other index throws
        /// ArgumentOutOfRangeException.
        /// </summary>
        internal static string GetRemoteFileForBeltprinterImageIndex(int imageIndex)
        {
            switch (imageIndex)
            {
                case 0: return "system/beltprinter/PrinterImageA";
                case 1: return "system/beltprinter/PrinterImageB";
            }

            throw new ArgumentOutOfRangeException("imageIndex", "invalid index for the beltprinter image");
        }

        /// <summary>
        /// The checks run in order: pixel format (1 bit per pixel, indexed), then width, then
        /// height. The first one that fails throws FormatException.
        /// </summary>
        private static void CheckBeltprinterImage(Image img)
        {
            if (img.PixelFormat != System.Drawing.Imaging.PixelFormat.Format1bppIndexed)
            {
                throw new FormatException("Pixel-format is not 1 bit per pixel.");
            }
            if (img.Width > MaxWidthBeltprinterImage)
            {
                throw new FormatException(string.Format("Width is greater than {0}.", MaxWidthBeltprinterImage));
            }
            if (img.Height > MaxHeightBeltprinterImage)
            {
                throw new FormatException(string.Format("Height is greater than {0}.", MaxHeightBeltprinterImage));
            }
        }

        /// <summary>
        /// Copy a file from the Hermes device to the PC.
        /// The method will return immediately and the callback (with the callbackArg) will be called after the copy-process has finished.
        /// WARNING: Do not use this method with the progress-parameters if you are actually copying a normal file!
        /// The progress-indications are sent fitting to Logfiles and will aim at a totally wrong progress when used with normal files.
        /// </summary>
        /// <param name="remoteFile">Remote file-path on the device.</param>
        /// <param name="localFile">Local file-path on the PC.</param>
        /// <param name="callback">Will be called when the copy-process has finished.</param>
        /// <param name="callbackArg">Will be the callback-argument of the called callback (duh...).</param>
        public void CopyFileFromDevice(string remoteFile, string localFile, CopyFileCallback callback, object callbackArg)
        {
            (Device as IHermesTreadVerification).VerifyThread();

            // Only one download can run, because the chunk chain shares the copy fields.
            if (copyFile != null)
            {
                throw new InvalidOperationException("Can copy only 1 file at a time. Please wait for the callback before copying the next file!");
            }

            // The finish callback is stored before the first read, since the reply that triggers
            // ReadCallback may come back later at any time.
            this.copyFileCallback = callback;
            this.copyFileCallbackArg = callbackArg;

            copyFile = OpenFile(remoteFile, OpenFileMode.Read);
            copiedFileData = new List<byte>();

            copyLocalFile = localFile;
            // Only the first read is issued here; each following one is issued from ReadCallback
            // until a short chunk ends the chain.
            copyFile.Read(229, new ReadFileCallback(ReadCallback), null);
        }

        /// <summary>
        /// Reads the special log path "&lt;&lt;getlog&gt;&gt;". It needs an IP connection and no
        /// other download running. The first chunk's length prefix is used for progress and is not
        /// written to the file.
        /// </summary>
        public void DownloadLogs(string localFile, CopyFileCallback callback, object callbackArg, ProgressCallback progressCallback, object progressCallbackArg)
        {
            (Device as IHermesTreadVerification).VerifyThread();

            if (copyFile != null)
            {
                throw new InvalidOperationException("Can copy only 1 file at a time. Please wait for the callback before copying the next file!");
            }

            if ((Device as SolDevice).ConnectionType != HermesManager.ConnectionType.IP)
            {
                throw new InvalidOperationException("Can download logs only when in cradle (over IP)!");
            }

            firstTelegramOfALogFilesDownload = true;
            this.progressCallback = progressCallback;
            this.progressCallbackArg = progressCallbackArg;
            CopyFileFromDevice("<<getlog>>", localFile, callback, callbackArg);
        }

        /// <summary>
        /// Same as AbortCopyFileFromDevice; it also resets the log-prefix and progress state.
        /// </summary>
        public void AbortDownloadLogs()
        {
            AbortCopyFileFromDevice();
        }

        public void ListFileObject(string path, ListFileObjectInfo requestedInfo, ListFileObjectCallback callback, object callbackArg)
        {
            (Device as IHermesTreadVerification).VerifyThread();

            // Only one listing can wait for a reply, because the entries build up in shared
            // fields.
            if (_listFileObjectCallback != null)
            {
                throw new InvalidOperationException("Can list only 1 file object at a time. Please wait for the callback before listing the next file object!");
            }

            path = path.Replace('\\', '/');

            _listFileObjectInfo = requestedInfo;
            // Clearing the entry list makes the parser start a fresh list for this request.
            _directoryEntries = null;
            _listFileObjectCallback = callback;
            _listFileObjectCallbackArg = callbackArg;

            List<byte> command = new List<byte>();
            // Command 0x03, the path, then the info flags as one byte. The reply comes back on
            // block 0 with the same code.
            command.Add(0x03);
            CommandBlock.AddPath(command, path);
            command.Add((byte)requestedInfo);

            AddCommand(command);
        }

        /// <summary>
        /// Sends command 0x04 with the path. The device's answer is not awaited, and no reply for
        /// this code is handled.
        /// </summary>
        public void DeleteFileObject(string path)
        {
            (Device as IHermesTreadVerification).VerifyThread();

            path = path.Replace('\\', '/');

            List<byte> command = new List<byte>();
            command.Add(0x04);
            CommandBlock.AddPath(command, path);

            AddCommand(command);
        }

        /// <summary>
        /// Uploads the file under its bare name (the local folder is dropped) and then asks the
        /// device to uncompress it. Mode bit 0 means overwrite and bit 1 asks for checksums.
        /// Example: overwrite with a res callback gives mode 1 | 2 = 3.
        /// </summary>
        public void SendAndUncompressFile(string localPath, bool remoteOverwrite, UncompressFileCheckSumCallback resCallback, UncompressFileCheckSumCallback dataCallback)
        {
            (Device as IHermesTreadVerification).VerifyThread();

            if (_uncompressFileResCheckSumCallback != null || _uncompressFileDataCheckSumCallback != null)
            {
                throw new InvalidOperationException("A uncompress file action is already active and expects a checksums from the device." + Environment.NewLine + "Please wait until the checksum has arrived before uncompressing another file!");
            }

            string fileName = Path.GetFileName(localPath);
            // The two-argument overload is used, so the file is opened, written and closed before
            // the uncompress command is queued.
            CopyFileToDevice(localPath, fileName);

            List<byte> command = new List<byte>();
            command.Add(0x05);
            CommandBlock.AddPath(command, fileName);
            byte mode = 0;
            if (remoteOverwrite)
            {
                mode = 1;
            }
            if (resCallback != null || dataCallback != null)
            {
                mode |= 2;  // Request checksum
            }

            command.Add(mode);

            AddCommand(command);

            // The callbacks are queued res first, then data, and the checksum replies are matched
            // to them in that order.
            _uncompressFileResCheckSumCallback = resCallback;
            _uncompressFileDataCheckSumCallback = dataCallback;
            if (resCallback != null)
            {
                _expectingChecksumActions.Add(_uncompressFileResCheckSumCallback);
            }
            if (dataCallback != null)
            {
                _expectingChecksumActions.Add(_uncompressFileDataCheckSumCallback);
            }
           
        }

        #endregion IFileIO Members  

        #region Received Command Block

        private void FileIO_ReceivedCommandBlock(object sender, ReceivedCommandBlockEventArgs e)
        {
            // Block id 0 carries this service's own replies, and the first raw byte is the reply
            // code.
            if (e.Block.ID == 0)
            {
                byte[] commands = e.Block.Commands.RawData;
                switch (commands[0])
                {
                    case 0x03:  // List Dir Entries
                        // Entry data starts at offset 2, and byte 1 is passed to the parser. One
                        // reply may be split over several telegrams; results build up in the ref
                        // fields until the expected count is reached.
                        File.ParseDirEntriesTelegram(commands, 2, commands[1], (LsDirMode)_listFileObjectInfo, ref _directoryEntries, ref _restData, ref _expectedNrOfEntries);
                        if (_directoryEntries.Count >= _expectedNrOfEntries && _listFileObjectCallback != null)
                        {
                            // The callback and entry list are cleared before the call, so the
                            // callback can start the next listing.
                            ListFileObjectCallback listFileObjectCallback = _listFileObjectCallback;
                            _listFileObjectCallback = null;
                            var listFileObjects = new ListOfFileObjects(_listFileObjectInfo, _directoryEntries);
                            _directoryEntries = null;
                            listFileObjectCallback.Invoke(_listFileObjectCallbackArg, listFileObjects);
                        }
                        break;
                    case 0x81:  // Return Checksum
                        // A checksum that arrives while nothing is waiting is dropped without any
                        // log entry.
                        if (_expectingChecksumActions.Count > 0)    // Should always be true
                        {
                            int indexInBlock;
                            // The path is read from offset 1, and indexInBlock moves past it to
                            // the 32-bit checksum, which is cast to a signed value.
                            string path = CommandBlock.GetText(commands, 1, out indexInBlock);
                            Int32 checkSum = (Int32)CommandBlock.GetUInt(commands, ref indexInBlock);
                            if (_expectingChecksumActions[0] is string)
                            {
                                if (CheckSumReceived != null)
                                {
                                    using (EventLogger.EventScope("FileIO", "CheckSumReceived"))
                                    {
                                        CheckSumReceived(this, new CheckSumReceivedEventArgs(path, checkSum));
                                    }
                                }
                            }
                            else
                            {
                                UncompressFileCheckSumCallback checkSumCallback = null;
                                // The delegate at the head of the queue is compared with the res
                                // callback; anything else is treated as the data callback. If the
                                // same delegate was given for both, the first reply goes to res.
                                if ((UncompressFileCheckSumCallback)_expectingChecksumActions[0] == _uncompressFileResCheckSumCallback)
                                {
                                    checkSumCallback = _uncompressFileResCheckSumCallback;
                                    _uncompressFileResCheckSumCallback = null;
                                }
                                else
                                {
                                    checkSumCallback = _uncompressFileDataCheckSumCallback;
                                    _uncompressFileDataCheckSumCallback = null;
                                }
                                checkSumCallback(checkSum);
                            }

                            // The head is removed only after it has been handled.
                            _expectingChecksumActions.RemoveAt(0);
                        }
                        break;
                    default:
                        _logger.Error("Unhandled command " + commands[0].ToString("X") + " received in the FileIO Service");
                        break;
                }
            }
            // File Commands
            else if (e.Block.ID < 0 || e.Block.ID >= _files.Length || _files[e.Block.ID] == null)
            {
                _logger.Error("A telegram for the nonexistent FileIO subsystem with ID " + e.Block.ID + " have been received.");
            }
            else
            {
                // All other blocks belong to an open file and are passed on to its File object.
                _files[e.Block.ID].FileIOFile_ReceivedCommandBlock(e.Block);
            }
        }


        #endregion Received Command Block
    }
}

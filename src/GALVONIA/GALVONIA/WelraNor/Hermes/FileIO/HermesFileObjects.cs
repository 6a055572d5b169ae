using System;
using System.Collections.Generic;

namespace GALVONIA.WelraNor.Hermes.FileIO
{
    /// <summary>
    /// Represents a file object.
    /// </summary>
    public struct HermesFileObject
    {
        /// <summary>
        /// Name of the file object.
        /// </summary>
        public string Name;

        /// <summary>
        /// Type of the file object (<see cref="HermesFileObjectType"/>)
        /// </summary>
        public HermesFileObjectType Type;

        /// <summary>
        /// Size of the file object in bytes.
        /// </summary>
        public int Size;

        /// <summary>
        /// Checksum of the file object.
        /// </summary>
        public int CheckSum;

        /// <summary>
        /// Owner rights of the file object.
        /// </summary>
        public HermesFileObjectOwnerRights OwnerRights;

        internal HermesFileObject(DirectoryEntry dirEntry)
        {
            Name = dirEntry.Name;
            Type = (HermesFileObjectType)dirEntry.Type;
            Size = dirEntry.Size;
            CheckSum = dirEntry.CheckSum;
            OwnerRights = (HermesFileObjectOwnerRights)dirEntry.OwnerRights;
        }
    }

    /// <summary>
    /// Represents a list-file-object-info structure.
    /// </summary>
    public class ListOfFileObjects
    {
        private ListFileObjectInfo _listedFileObjectInfo;
        private HermesFileObject[] _fileObjects;

        internal ListOfFileObjects(ListFileObjectInfo listFileObjectInfo, List<DirectoryEntry> dirEntries)
        {
            _listedFileObjectInfo = listFileObjectInfo;

            _fileObjects = new HermesFileObject[dirEntries.Count];
            for (int i = 0; i < dirEntries.Count; i++)
            {
                _fileObjects[i] = new HermesFileObject(dirEntries[i]);
            }
        }

        /// <summary>
        /// Gets the list-file-object-info structure.
        /// </summary>
        public ListFileObjectInfo ListedFileObjectInfo 
        {
            get { return _listedFileObjectInfo; }
        }

        /// <summary>
        /// Gets the list of file objects corresponding to the list file object info structure.
        /// </summary>
        public HermesFileObject[] FileObjects
        {
            get { return _fileObjects; }
        }
    }

    internal class ClientChecksum : IDisposable
    {
        private FileIOService _fileIO;
        private string _path;
        private ChecksumCallback _callback;

        public ClientChecksum(IHermesDevice device, string path)
        {
            _path = path;
            _fileIO = ((GALVONIA.WelraNor.Devices.Hermes.HermesDevice)device).FileIO;
            _fileIO.CheckSumReceived += new EventHandler<CheckSumReceivedEventArgs>(_fileIO_CheckSumReceived);
        }

        void _fileIO_CheckSumReceived(object sender, CheckSumReceivedEventArgs e)
        {
            if (_callback != null && e.Path.StartsWith(_path))
            {
                var callback = _callback;
                _callback = null;
                callback(e.CheckSum);
            }
        }

        public void GetChecksum(ChecksumCallback callback)
        {
            if (_callback != null)
                throw new InvalidOperationException(@"Only one GetChecksum can be pending for the path " + _path);

            _callback = callback;
            _fileIO.GetCheckSum(_path);
        }

        public void Dispose()
        {
            _fileIO.CheckSumReceived -= _fileIO_CheckSumReceived;
        }
    }

    internal class CheckSumReceivedEventArgs : EventArgs
    {
        private string path;
        private int checkSum;

        internal CheckSumReceivedEventArgs(string path, int checkSum)
        {
            this.path = path;
            this.checkSum = checkSum;
        }


        /// <summary>
        /// The path for which the checksum is meant.
        /// </summary>
        public string Path
        {
            get { return path; }
        }

        /// <summary>
        /// The received checksum.
        /// </summary>
        public int CheckSum
        {
            get { return checkSum; }
        }
    }
}

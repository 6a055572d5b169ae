/*
 * Declares device file transfer: copying in both directions with completion and progress callbacks
 * that carry caller arguments, log download and abort, listing, opening and deleting remote
 * objects, and sending a file for remote decompression.
 */
using System;

namespace GALVONIA.WelraNor.Hermes.FileIO
{
    public interface IFileIO
    {
        void CopyFileToDevice(String localFile, String remoteFile);
        void CopyFileToDevice(String localFile, String remoteFile, CopyFileCallback callback, Object callbackArg
            , ProgressCallback progressCallback, object progressCallbackArg);
        /// <summary>
        /// imageNo has the name and type used by IBeltPrinterCommands.PrintStoredImage and
        /// DownloadBitmapImage.
        /// </summary>
        void CopyFileToDeviceAsBeltprinterImage(String localFile, int imageNo, CopyFileCallback callback, Object callbackArg
            , ProgressCallback progressCallback, object progressCallbackArg);
        void CopyFileFromDevice(String remoteFile, String localFile, CopyFileCallback callback, Object callbackArg);
        void DownloadLogs(String localFile, CopyFileCallback callback, Object callbackArg
            , ProgressCallback progressCallback, object progressCallbackArg);
        void AbortDownloadLogs();
        void ListFileObject(string path, ListFileObjectInfo requestedInfo, ListFileObjectCallback callback, object callbackArg);
        IFile OpenFile(string path, OpenFileMode openMode);
        void DeleteFileObject(string path);

        /// <summary>
        /// resCallback and dataCallback share one delegate type, and each receives an int checksum.
        /// </summary>
        void SendAndUncompressFile(String localPath, Boolean remoteOverwrite, UncompressFileCheckSumCallback resCallback,
            UncompressFileCheckSumCallback dataCallback);
    }
}

/*
 * File service callbacks; all but ChecksumCallback pass back the caller's callbackArg, so one
 * handler can serve several requests.
 */
using System;

namespace GALVONIA.WelraNor.Hermes.FileIO
{
    internal delegate void LsDirCallback(DirectoryEntry[] entries, object callbackArg);
    public delegate void CopyFileCallback(object callbackArg);

    internal delegate void MessageCallback(string message, object callbackArg);

    public delegate void ChecksumCallback(int checksum);

    /// <summary>
    /// ProgressCallback and ListFileObjectCallback take callbackArg first, while the others take it
    /// last.
    /// </summary>
    public delegate void ProgressCallback(object callbackArg, int progress);

    public delegate void ListFileObjectCallback(object callbackArg, ListOfFileObjects fileObjects);
    public delegate void ReadFileCallback(IFile file, Byte[] data, object callbackArg);
}

using System;

namespace GALVONIA.WelraNor.Hermes.FileIO
{
    internal delegate void LsDirCallback(DirectoryEntry[] entries, object callbackArg);
    internal delegate void CopyFileCallback(object callbackArg);

    internal delegate void MessageCallback(string message, object callbackArg);

    internal delegate void ChecksumCallback(int checksum);

    internal delegate void ProgressCallback(object callbackArg, int progress);

    internal delegate void ListFileObjectCallback(object callbackArg, ListOfFileObjects fileObjects);
    internal delegate void ReadFileCallback(IFile file, Byte[] data, object callbackArg);
}

/*
 * Handle to an opened device file: seek, read through ReadFileCallback, write bytes, then Close;
 * it is also disposable.
 */
using System;
using System.Collections.Generic;

namespace GALVONIA.WelraNor.Hermes.FileIO
{
    public interface IFile: IDisposable
    {
        void Seek(SeekOffsetType offsetType, int offset);
        void Read(int length, ReadFileCallback callback, object callbackArg);
        void Write(IList<Byte> data);

        void Close();
    }
}

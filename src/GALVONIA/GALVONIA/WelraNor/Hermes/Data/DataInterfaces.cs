/*
 * Declares data exchange with the device: IData downloads an IDataObject, which pairs a source
 * Stream with a device path, sets a RecordSet string table and returns a checksum through
 * ChecksumCallback.
 */
using System;
using System.Collections.Generic;
using System.IO;

using GALVONIA.WelraNor.Hermes.FileIO;

namespace GALVONIA.WelraNor.Hermes.Data
{
    public interface IData: IDisposable
    {
        void Download(IDataObject obj);
        void SetStringTable(RecordSet recSet);
        void GetChecksum(ChecksumCallback callback);
    }

    public interface IDataObject
    {
        Stream SourceStream { get; }
        String DeviceDataPath { get; }
    }

    public interface IRecord
    {
        object Tag { get; set; }
        string TemplateName { get; set; }
        IList<RecordCell> Cells { get; }
    }
}

using System;
using System.Collections.Generic;
using System.IO;

using GALVONIA.WelraNor.Hermes.FileIO;

namespace GALVONIA.WelraNor.Hermes.Data
{
    internal interface IData: IDisposable
    {
        void Download(IDataObject obj);
        void SetStringTable(RecordSet recSet);
        void GetChecksum(ChecksumCallback callback);
    }

    internal interface IDataObject
    {
        Stream SourceStream { get; }
        String DeviceDataPath { get; }
    }

    internal interface IRecord
    {
        object Tag { get; set; }
        string TemplateName { get; set; }
        IList<RecordCell> Cells { get; }
    }
}

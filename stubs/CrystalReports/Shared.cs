// Stand-in for CrystalDecisions.Shared (Crystal Reports XI, not served). Only the export options the
// callers use: format, disk destination and a page range.
namespace CrystalDecisions.Shared
{
    public enum ExportFormatType
    {
        NoFormat = 0,
        CrystalReport = 1,
        RichText = 2,
        WordForWindows = 3,
        Excel = 4,
        PortableDocFormat = 5,
        HTML32 = 6,
        HTML40 = 7,
        ExcelRecord = 8,
        Text = 9,
        CharacterSeparatedValues = 10,
        TabSeperatedText = 11,
        EditableRTF = 12,
    }

    /// <summary>
    /// Crystal Reports also has mail, Exchange folder and application destinations, which this stub
    /// leaves out.
    /// </summary>
    public enum ExportDestinationType { NoDestination = 0, DiskFile = 1 }

    public interface IExportFormatOptions { }
    public interface IExportDestinationOptions { }

    public class PdfRtfWordFormatOptions : IExportFormatOptions
    {
        public int FirstPageNumber { get; set; }
        public int LastPageNumber { get; set; }
        public bool UsePageRange { get; set; }
    }

    public class DiskFileDestinationOptions : IExportDestinationOptions
    {
        public string DiskFileName { get; set; }
    }

    public class ExportOptions
    {
        public ExportFormatType ExportFormatType { get; set; }
        public ExportDestinationType ExportDestinationType { get; set; }
        public IExportFormatOptions ExportFormatOptions { get; set; }
        public IExportDestinationOptions ExportDestinationOptions { get; set; }
    }
}

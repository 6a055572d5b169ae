/*
 * File service byte codes: commands, events and, in a second namespace, FileIOAction kinds; events
 * 0x03 and 0x81 equal the ListFileObject and GetCheckSum command codes.
 */
namespace GALVONIA.WelraNor.Hermes.Forms
{
    internal enum HermesFileIOCommand: byte
    {
        OpenFile            = 0x01,
        CloseFile           = 0x02,
        ListFileObject      = 0x03,
        DeleteFileObject    = 0x04,
        UncompressFile      = 0x05,

        /// <summary>
        /// The 0x10 block bears the names of IFile's Seek, Read and Write.
        /// </summary>
        Seek                = 0x10,
        Read                = 0x11,
        Write               = 0x12,

        GetCheckSum         = 0x81
    }

    internal enum HermesFileIOEvent: byte
    {
        ListOfFileObject   = 0x03,
        ReadSucceeded       = 0x21,
        CheckSum            = 0x81
    }
}

namespace GALVONIA.WelraNor.Hermes.FileIO
{
    internal enum FileIOAction: byte
    {
        ReadFile                = 0x00,
        ListDirectory           = 0x01,
        GetStatus               = 0x02,
        GetFWUpdateErrorMessage = 0x03
    }
}

/*
 * File service enums: byte open modes and seek origins, flag sets for listed details and access
 * rights, and entry kinds; each internal enum has a public twin with identical values.
 */
using System;
using GALVONIA.WelraNor.FileParsing;
using GALVONIA.WelraNor.Utils.DataTypes;

namespace GALVONIA.WelraNor.Hermes.FileIO
{
    /// <summary>
    /// ReadWrite 0x03 is Read 0x01 plus bit 0x02 and ReadWriteErase 0x07 is Read | WriteErase 0x06,
    /// so WriteErase alone lacks the Read bit.
    /// </summary>
    [Flags]
    public enum OpenFileMode: byte
    {
        Read            = 0x01,
        ReadWrite       = 0x03,
        WriteErase      = 0x06,
        ReadWriteErase  = 0x07
    }

    /// <summary>
    /// Starts at 0x01, so default(SeekOffsetType), value 0, names no member.
    /// </summary>
    public enum SeekOffsetType: byte
    {
        BeginningOfFile = 0x01,
        CurrentPositionToLeft = 0x02,
        CurrentPositionToRight = 0x03,
        EndOfFile = 0x04
    }

    [Flags]
    internal enum LsDirMode
    {
        ListMinimum      = 0x00,
        ListSize         = 0x01,
        ListCheckSum     = 0x02,
        ListOwnerRights  = 0x04
    }

    [Flags]
    internal enum DirEntryAccessRights
    {
        None        = 0x00,
        Execute     = 0x01,
        Write       = 0x02,
        Read        = 0x04
    }

    [Flags]
    public enum HermesFileObjectOwnerRights 
    {
        None = 0x00,
        Execute = 0x01,
        Write = 0x02,
        Read = 0x04
    }

    [Flags]
    public enum ListFileObjectInfo
    {
        Minimum         = 0x00,
        Size            = 0x01,
        Checksum        = 0x02,
        OwnerRights     = 0x04
    }


    internal enum DirEntryType
    {
        File        = 0x01,
        Directory   = 0x02
    }

    public enum HermesFileObjectType
    {
        File = 0x01,
        Directory = 0x02
    }

}

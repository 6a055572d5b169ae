// Command codes and helpers of the Hermes protocol that no file of the part holds, written from their callers
// (the Hermes services, List, File, SolDevice, the belt printer and the classic command builder). Where the
// callers show the value (CommandGroup) it is used; the other codes only need to differ from one another
// within their group: no handheld is here to tell the real ones.
using System;
using System.Collections.Generic;
using System.Text;

namespace GALVONIA.Hermes.Basic
{
    /// <summary>Values to and from the bytes of a Hermes command (little endian; text length-prefixed UTF-8, as CommandBlock.AddText).</summary>
    internal static class FromToBytes
    {
        internal static byte[] Int16ToBytes(short value)
        {
            return new byte[] { (byte)(value & 0xFF), (byte)((value >> 8) & 0xFF) };
        }

        internal static short BytesToInt16(IList<byte> data, ref int pos)
        {
            short value = (short)(data[pos] | (data[pos + 1] << 8));
            pos += 2;
            return value;
        }

        internal static byte[] StringToBytes(string text)
        {
            byte[] bytes = Encoding.UTF8.GetBytes(text ?? "");
            if (bytes.Length > 255)
                throw new ArgumentOutOfRangeException("text", "Text is too long for a command.");
            byte[] result = new byte[bytes.Length + 1];
            result[0] = (byte)bytes.Length;
            Buffer.BlockCopy(bytes, 0, result, 1, bytes.Length);
            return result;
        }

        internal static string BytesToString(IList<byte> data, ref int pos)
        {
            int length = data[pos++];
            byte[] bytes = new byte[length];
            for (int i = 0; i < length; i++)
                bytes[i] = data[pos + i];
            pos += length;
            return Encoding.UTF8.GetString(bytes);
        }
    }
}

namespace GALVONIA.WelraNor.RalraRia.Classic
{
    /// <summary>Control characters of the classic handhelds' command sequences.</summary>
    internal static class ConstDescription
    {
        internal const byte ESC = 0x1B;
    }
}

namespace GALVONIA.WelraNor.Hermes
{
    /// <summary>Commands of the maintenance service's service subsystem (first command byte).</summary>
    internal static class MaintenanceServiceCommand
    {
        internal const byte BEGIN_UPDATE_DOWNLOAD = 0x01;
        internal const byte UPDATE_DOWNLOAD_FINISHED = 0x02;
        internal const byte ABORT_UPDATE_DOWNLOAD = 0x03;
        internal const byte UPDATE_DOWNLOAD_PROGRESS = 0x04;
        internal const byte RESTART_SOL = 0x05;
        internal const byte ERASE_USER_DATA = 0x06;
    }

    /// <summary>Commands of the maintenance service's IOC subsystem.</summary>
    internal static class IocServiceCommand
    {
        internal const byte SET_UID = 0x01;
        internal const byte GET_UID = 0x02;
        internal const byte SET_DISPLAY_PARAM = 0x03;
        internal const byte EPROM = 0x04;
        internal const byte GET_EPROM = 0x05;
        internal const byte GET_BRIGHTNESS = 0x06;
        internal const byte BRIGHTNESS_CALIBRATION = 0x07;
    }

    /// <summary>Commands of the maintenance service's setup subsystem.</summary>
    internal static class SetupServiceCommand
    {
        internal const byte ENTER_SETUP = 0x01;
        internal const byte EXIT_SETUP = 0x02;
        internal const byte EXITED = 0x03;
    }

    /// <summary>Commands of the maintenance service's messaging subsystem.</summary>
    internal static class MessagingServiceCommand
    {
        internal const byte ENABLE = 0x01;
        internal const byte MESSAGE = 0x02;
        internal const byte MESSAGE_WITH_CALLBACK = 0x03;
    }

    /// <summary>Commands of the logging service.</summary>
    internal static class LoggingServiceCommand
    {
        internal const byte TEXT_OUT = 0x01;
    }

    /// <summary>Command groups: the service a command block goes to, or the frontend command a raw command starts with.</summary>
    internal enum CommandGroup : byte
    {
        FileIO = (byte)Commands.HermesService.FILE_IO,
        StringTable = (byte)Forms.HermesFrontendCommand.SET_STRING_TABLE,
    }
}

namespace GALVONIA.WelraNor.Hermes.FileIO
{
    /// <summary>First byte of a file command and of the file's answers.</summary>
    internal enum FileIOCommandCode : byte
    {
        ReadFile = 0x01,
        ReadFileAt = 0x02,
        WriteFile = 0x03,
        Close = 0x04,
        FileEvent = 0x05,
    }
}

namespace GALVONIA.WelraNor.Hermes.Forms
{
    /// <summary>Kind of event a list reports (the event type byte of its event package).</summary>
    internal enum ListEvent : byte
    {
        BUTTON = 0x01,
        CELL_REGION = 0x02,
        GESTURE = 0x03,
        CELL_REGION_GESTURE = 0x04,
    }

    /// <summary>Flags of a record in the list data the handheld sends.</summary>
    [Flags]
    internal enum ListDataFlags : byte
    {
        IS_CHILD = 0x01,
    }
}

namespace GALVONIA.WelraNor.Devices.Hermes
{
    /// <summary>Device service commands of the Sol.</summary>
    internal enum DeviceCommandType : byte
    {
        CMDsolSetConfig = 0x01,
    }
}

namespace GALVONIA.WelraNor.Hermes.Forms
{
    public partial class List
    {
        /// <summary>Most data bytes one list command may carry: the data a command block holds.</summary>
        private const int MAX_CMD_DATA_LENGTH = Commands.CommandBlock.MAX_DATA_LENGTH;
    }
}

namespace GALVONIA.WelraNor.Hermes.Logging
{
    internal partial class LoggingService
    {
        /// <summary>The logging service's own subsystem (command block ID 0, as the maintenance service's).</summary>
        private const int ServiceID = 0;
    }
}

namespace GALVONIA.WelraNor.Hermes.Data
{
    internal partial class CellDefinition
    {
        /// <summary>The two regions of a cell a gesture action is set for (the GestureAction index).</summary>
        internal static class RegionType
        {
            internal const int Left = 0;
            internal const int Right = 1;
        }
    }
}

/*
 * Decodes the data bytes of a classic device's power-on telegram into public fields that
 * CMCService writes out as XML. Parse first calls Reset to clear the file, disk and counter
 * fields. It then fills only the groups the telegram length covers, so shorter telegrams leave
 * them null or zero.
 */
using System;
using GALVONIA.WelraNor.Devices;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.Devices.Classic.Commands
{
    internal class PowerOnInstruction
        {
            internal class FileInfo
            {
                public ushort checksum;
                public int count;
            }

            /// <summary>
            /// General device properties that are based on hardware specifications
            /// </summary>
            public IDeviceOptions DeviceOptions;

            /// <summary>
            /// Device type (LEO, DON, etc.)
            /// </summary>
            public GALVONIADeviceType DeviceType;

            /// <summary>
            /// The software version that is used on the device
            /// </summary>
            public Version Version;

            public FileInfo StaticSelectionFiles, StaticMacroFiles, OtherFiles;

            internal bool IsEmulation;

            public UInt32 DiskFree, DiskSize;

            public UInt32? HardwareOptionChangeCount;
            public UInt32? BluetoothLinkListChangeCount;

            public PowerOnInstruction()
            {
            }

            public PowerOnInstruction(ITelegramType0 tel)
            {
                Parse(tel);
            }

            public void Parse(ITelegramType0 tel)
            {
                Int32 tellen = tel.TelegramData.Length;
                Byte[] data = tel.TelegramData;

                Reset();

                // Bytes 0 and 1 are the major and minor version; they are read before the
                // unsupported-data check, so Version is set even when Parse throws.
                Version = new System.Version(data[0], data[1]);
                DeviceOptions = new DeviceOptionsImpl(tel);

                if (data.Length >= 22) // be defensive
                    IsEmulation = ByteUtils.GetFlag(data[20], 32);

                // Rejects a minor version of 0xFF, or byte 2 with all three type bits set (data[2]
                // & 0xE0 == 0xE0).
                if (data[1] == 0xFF || (data[2] & 0xE0) == 0xE0)
                    throw new Exception("Unsupported PowerOn data passed to PowerOnInstruction.Parse");

                // The device type is the top three bits of byte 2, kept in place: 0x45 & 0xE0 =
                // 0x40, which is then cast to GALVONIADeviceType.
                DeviceType = (GALVONIADeviceType) (data[2] & 0xE0);

                // V1 and later versions
                if (tellen >= 9)
                {
                    StaticSelectionFiles = new FileInfo();
                    // Each FileInfo is a two-byte checksum, read in BitConverter's machine byte
                    // order, then a one-byte count: bytes 3–5 and 6–8 here, 9–11 below.
                    StaticSelectionFiles.checksum = BitConverter.ToUInt16(data, 3);
                    StaticSelectionFiles.count = data[5];
                    StaticMacroFiles = new FileInfo();
                    StaticMacroFiles.checksum = BitConverter.ToUInt16(data, 6);
                    StaticMacroFiles.count = data[8];
                }

                if (tellen >= 20)
                {
                    OtherFiles = new FileInfo();
                    OtherFiles.checksum = BitConverter.ToUInt16(data, 9);
                    OtherFiles.count = data[11];

                    // DiskFree spans bytes 12–15 and DiskSize bytes 16–19.
                    DiskFree = BitConverter.ToUInt32(data, 12);
                    DiskSize = BitConverter.ToUInt32(data, 16);
                }

                if (tellen >= 24)
                {
                    // Only the low six bits of bytes 22 and 23 count, so 0xC5 gives 5.
                    HardwareOptionChangeCount = (UInt32) (data[22] & 0x3F);
                    BluetoothLinkListChangeCount = (UInt32) (data[23] & 0x3F);
                }
            }

            public void Reset()
            {
                Version = null;
                DeviceOptions = null;
                // DeviceType is an enum and cannot be null, so Reset sets it to LEO.
                DeviceType = GALVONIADeviceType.LEO;
                StaticSelectionFiles = null;
                StaticMacroFiles = null;
                OtherFiles = null;

                DiskFree = DiskSize = 0;
                HardwareOptionChangeCount = BluetoothLinkListChangeCount = null;
            }
        }
}

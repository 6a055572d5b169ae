/*
 * Builds the byte sequences for single belt printer commands. Each method returns a new list that
 * starts with a one-byte opcode, followed by the command's parameters in a fixed order. 16-bit
 * values go through FromToBytes.Int16ToBytes and strings through FromToBytes.StringToBytes, so
 * their byte layout is whatever those helpers produce. The results have the List<byte> form that
 * BeltPrinter.AddPrinterCommand accepts.
 */
using System;
using System.Collections.Generic;

using GALVONIA.Hermes.Basic;

namespace GALVONIA.WelraNor.Hermes.Bluetooth
{
    static class BeltprinterCommandBuilder
    {
        private const int MAX_NUMBER_TABS = 10;

        internal static List<byte> ClearBuffer()
        {
            return new List<byte> { 0x01 };
        }

        /// <summary>
        /// Two bytes: opcode 0x16 and the feed distance.
        /// </summary>
        internal static List<byte> MarkerFeed(byte distance)
        {
            return new List<byte>{0x16, distance};
        }

        /// <summary>
        /// Opcode 0x1b followed by the distance as encoded by Int16ToBytes.
        /// </summary>
        internal static List<byte> PaperFeed(Int16 distance)
        {
            List<byte> data = new List<byte> { 0x1b };
            data.AddRange(FromToBytes.Int16ToBytes(distance));
            return data;
        }

        /// <summary>
        /// Three bytes: opcode, the PrintMode enum value narrowed to one byte, and the distance.
        /// </summary>
        internal static List<byte> PrintModeSetup(PrintMode mode, byte distance)
        {
            return new List<byte> { 0x09, (byte)mode, distance };
        }

        internal static List<byte> PrintOutJob()
        {
            return new List<byte> { 0x02 };
        }

        internal static List<byte> PrintStoredImage(Int16 xPos, Int16 yPos, Int32 imageNo)
        {
            List<byte> data = new List<byte>{0x19};
            data.AddRange(FromToBytes.Int16ToBytes(xPos));
            data.AddRange(FromToBytes.Int16ToBytes(yPos));
            // In an unchecked context this cast keeps the low 8 bits, so the image number takes
            // one byte; for example, 300 becomes 44.
            data.Add((byte)imageNo);
            return data;
        }

        internal static List<byte> PrintText(String text)
        {
            List<byte> data = new List<byte> { 0x03 };
            data.AddRange(FromToBytes.StringToBytes(text));
            return data;
        }

        internal static List<byte> PrintTextFile(string path)
        {
            List<byte> data = new List<byte>{0x1c};
            data.AddRange(FromToBytes.StringToBytes(path));
            return data;
        }

        /// <summary>
        /// Layout: 0x05, x, y, then one byte each for width, height, font type, rotation and
        /// spacing. Each enum is narrowed to a byte.
        /// </summary>
        internal static List<byte> SelectFont(Int16 xPos, Int16 yPos, BeltPrinterFontSize width, BeltPrinterFontSize height,
                            BeltPrinterFontType fontType, BeltPrinterFontRotation rotation, byte spacing)
        {
            List<byte> data = new List<byte>{0x05};
            data.AddRange(FromToBytes.Int16ToBytes(xPos));
            data.AddRange(FromToBytes.Int16ToBytes(yPos));
            data.Add((byte)width);
            data.Add((byte)height);
            data.Add((byte)fontType);
            data.Add((byte)rotation);
            data.Add(spacing);
            return data;
        }

        /// <summary>
        /// Encodes the switch as 1 for on and 0 for off after opcode 0x87.
        /// </summary>
        internal static List<byte> SetBTLinkReleaseTimeout(bool on)
        {
            return new List<byte> { 0x87, (byte)(on ? 0x1 : 0x0) };
        }

        /// <summary>
        /// Throws ArgumentException for more than 10 tabs before anything is built. The count byte
        /// lets the printer know how many positions follow.
        /// </summary>
        internal static List<byte> SetTabs(byte[] tabs)
        {
            if (tabs.Length > MAX_NUMBER_TABS)
            {
                throw new ArgumentException("Cannot send more than " + MAX_NUMBER_TABS + " tabs to printer!");
            }

            // For example, tabs {8, 16, 24} produce 83 03 08 10 18.
            List<byte> data = new List<byte> { 0x83, (byte)tabs.Length };
            data.AddRange(tabs); //sizeof(byte) = 1
            return data;
        }

        internal static List<byte> SetCodepage(BeltPrinterCodepage codepage)
        {
            return new List<byte> { 0x86, (byte)codepage };
        }

        /// <summary>
        /// Opcode 0x85, the image slot (low byte of imageIndex), then the remote file path bytes.
        /// </summary>
        internal static List<byte> DownloadBitmapImage(string remoteFile, int imageIndex)
        {
            List<byte> formatedPath = new List<byte>();
            formatedPath.Add(0x85);
            formatedPath.Add((byte)imageIndex);
            formatedPath.AddRange(FromToBytes.StringToBytes(remoteFile));

            return formatedPath;
        }

        /// <summary>
        /// Layout: 0x88, x, y, kind, two settings bytes, height, rotation, hri and a trailing
        /// reserved byte that defaults to 0.
        /// </summary>
        internal static List<byte> SelectBarcode1D(Int16 xPos, Int16 yPos, byte kind, byte barcodeSettings1, byte barcodeSettings2,
                                 Int16 barcodeHeight, byte rotation, byte hri, byte reserved = 0x0)
        {
            List<byte> data = new List<byte> { 0x88 };
            data.AddRange(FromToBytes.Int16ToBytes(xPos));
            data.AddRange(FromToBytes.Int16ToBytes(yPos));
            data.Add(kind);
            data.Add(barcodeSettings1);
            data.Add(barcodeSettings2);
            data.AddRange(FromToBytes.Int16ToBytes(barcodeHeight));
            data.Add(rotation);
            data.Add(hri);
            data.Add(reserved);
            return data;
        }

        /// <summary>
        /// Layout: 0x89, x, y, barcode kind, error correction, three settings bytes, rotation and a
        /// reserved byte that defaults to 0.
        /// </summary>
        internal static List<byte> SelectBarcode2D(Int16 xPos, Int16 yPos, byte kindOf2DBarcode, byte errorCorrection,
                                 byte barcodeSettings1, byte barcodeSettings2, byte barcodeSettings3, byte rotation, byte reserved = 0x0)
        {
            List<byte> data = new List<byte> { 0x89 };
            data.AddRange(FromToBytes.Int16ToBytes(xPos));
            data.AddRange(FromToBytes.Int16ToBytes(yPos));
            data.Add(kindOf2DBarcode);
            data.Add(errorCorrection);
            data.Add(barcodeSettings1);
            data.Add(barcodeSettings2);
            data.Add(barcodeSettings3);
            data.Add(rotation);
            data.Add(reserved);
            return data;
        }

        /// <summary>
        /// Text form: opcode 0x8a, the type, then the string bytes.
        /// </summary>
        internal static List<byte> PrintBarcode(byte barCodeType, string barcodeData)
        {
            List<byte> data = new List<byte> { 0x8a, barCodeType };
            data.AddRange(FromToBytes.StringToBytes(barcodeData));
            return data;
        }

        /// <summary>
        /// Binary form: opcode 0x8b, the type, the flags, then the data bytes copied unchanged.
        /// </summary>
        internal static List<byte> PrintBarcode(byte barCodeType, byte flags, byte[] barcodeData)
        {
            List<byte> data = new List<byte> { 0x8b, barCodeType, flags };
            data.AddRange(barcodeData);
            return data;
        }
    }
}

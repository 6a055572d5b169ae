/*
 * Declares the print operations of a belt printer job, which IBeltPrinterJob.Commands exposes:
 * paper and marker feeds, print mode, fonts, text and text files, stored and downloaded bitmap
 * images, tabs, code page, macros, the Bluetooth link timeout and QR codes.
 */
using GALVONIA.WelraNor.Hermes.Commands;

namespace GALVONIA.WelraNor.Hermes.Bluetooth
{
    /// <summary>
    /// This interface covers all commands related to the Hermes BluetoothService.
    /// This versions refers to the Version 6.45 of the API.
    /// </summary>
    public interface IBeltPrinterCommands
    {
        void MarkerFeed(byte distance);
        /// <summary>
        /// distance is a short here but a byte in MarkerFeed and PrintModeSetup, so paper feeds
        /// accept larger values.
        /// </summary>
        void PaperFeed(short distance);
        void PrintModeSetup(PrintMode mode, byte distance);
        void PrintOutJob();
        void PrintStoredImage(short xPos, short yPos, int imageNo);
        void PrintText(string text);
        void PrintTextFile(string path);
        [System.Obsolete("Parameter <fontType> is ignored!")]
        void SelectFont(short xPos, short yPos, BeltPrinterFontSize width, BeltPrinterFontSize height, BeltPrinterFontType fontType, BeltPrinterFontRotation rotation, byte spacing);
        /// <summary>
        /// Takes the obsolete overload's parameters without fontType, so existing calls migrate by
        /// dropping that argument.
        /// </summary>
        void SelectFont(short xPos, short yPos, BeltPrinterFontSize width, BeltPrinterFontSize height, BeltPrinterFontRotation rotation, byte spacing);
        void SetTabs(byte[] tabs);
        void SetCodepage(BeltPrinterCodepage codepage);
        void RunMacro(int id);
        void SetBTLinkReleaseTimeout(bool on);
        void DownloadBitmapImage(int imageNo);
        void PrintBarcodeQRCode(string barcodeData, short xPos, short yPos,
            BeltPrinterBarQRCodeErrorCorrection errorCorrection,
            BeltPrinterBarQRCodeType type, BeltPrinterBarQRCodeModuleSize moduleSize);
    }
}

/*
 * Collects belt-printer operations as raw printer command bytes and turns them into command blocks
 * for the device. Each public call asks BeltprinterCommandBuilder for the bytes of one printer
 * command and hands them to the nested OmBtCommands. OmBtCommands packs consecutive printer
 * commands into frames of at most MAX_PRINTER_COMMANDS_LENGTH payload bytes, each prefixed with
 * 0x01 and a length byte. Reading CommandBlocks, or calling RunMacro, flushes the pending frame
 * and wraps every frame in its own CommandBlock addressed to the Bluetooth service and the
 * printer's subsystem ID, appending it to a list that keeps the calls in order. The barcode
 * methods validate their arguments first, then add a select command followed by one or more
 * print-barcode commands.
 */
using System;
using System.Collections.Generic;
using System.Text;
using GALVONIA.Hermes.Basic;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.Hermes.Bluetooth
{
    /// <summary>
    /// Provides Bluetooth - Belt Printer Communications Commands
    /// </summary>
    internal class BeltPrinterCommands : ICommandBlockSource, IBeltPrinterCommands
    {
        /// <summary>
        /// Also sets the threshold in PrintBarcode2D: barcode data longer than 227 bytes (231 - 4)
        /// switches to chunked sending in pieces of at most 226 bytes (231 - 5).
        /// </summary>
        private const int MAX_PRINTER_COMMANDS_LENGTH = 231;    // maximum paket size - 4 (for headers)
        private const int MAX_NUMBER_TABS = 10;

        /// <summary>
        /// Defines special commands of the Om-Bluetooth-Protocol
        /// </summary>
        private class OmBtCommands
        {
            /// <summary>
            /// Set by Close; once true, AddPrinterCommand throws instead of accepting more bytes.
            /// </summary>
            private bool _closed;
            /// <summary>
            /// Finished frames, each created from one framed _currentCommand.
            /// </summary>
            private ICommandList _commandList = ProtocolFactory.CreateCommandList();
            /// <summary>
            /// Bytes of printer commands waiting to be framed; after each frame it is replaced with
            /// a new list rather than cleared, because the previous list was passed to
            /// CreateCommand.
            /// </summary>
            private List<byte> _currentCommand = new List<byte>();

            internal void FinalizeCurrentCommand()
            {
                // Does nothing when no bytes are pending, so calling it repeatedly never produces
                // empty frames.
                if (_currentCommand.Count > 0)
                {
                    // Add start sequence and length
                    _currentCommand.Insert(0, (byte)_currentCommand.Count);
                    // Both inserts go to index 0, so the length byte is inserted first and the
                    // 0x01 start byte ends up in front of it: 50 pending bytes become [0x01, 50,
                    // ...50 bytes], 52 bytes in total, and the length counts only the payload.
                    _currentCommand.Insert(0, (byte)0x01);
                    // Add the completed command
                    _commandList.Add(ProtocolFactory.CreateCommand(_currentCommand));
                    _currentCommand = new List<byte>();
                }
            }

            /// <summary>
            /// True only when there is neither a finished frame nor any pending byte.
            /// </summary>
            internal bool Empty
            {
                get
                {
                    return _commandList.Count == 0 && _currentCommand.Count == 0;
                }
            }

            /// <summary>
            /// Adds the given Printer-Command and finalizes the current command if it becomes too large.
            /// </summary>
            /// <param name="printerCommand"></param>
            internal void AddPrinterCommand(List<byte> printerCommand)
            {
                // After Close, every method that routes through here throws, and nothing more is
                // queued.
                if (_closed)
                {
                    throw new InvalidOperationException("Job already closed");
                }

                // Starts a new frame when the incoming command would push the pending bytes past
                // the limit, so a printer command is never split across two frames. Example: 200
                // pending bytes plus a 40-byte command exceed 231, so the 200 bytes become one
                // frame and the 40 bytes start the next. A command larger than the limit on its
                // own still goes into a frame unsplit.
                if (_currentCommand.Count + printerCommand.Count > MAX_PRINTER_COMMANDS_LENGTH)
                {
                    FinalizeCurrentCommand();
                }

                _currentCommand.AddRange(printerCommand);
            }

            internal void Clear()
            {
                // Removes finished frames only; bytes still pending in _currentCommand are kept.
                _commandList.Clear();
            }

            internal ICommandList CommandList
            {
                get
                {
                    // Frames the pending bytes first, so the returned list holds every command
                    // added so far.
                    if (_currentCommand.Count > 0)
                    {
                        FinalizeCurrentCommand();
                    }
                    return _commandList;
                }
            }

            internal void Close()
            {
                _closed = true;
            }
        }

        /// <summary>
        /// Frame builder for the printer commands not yet converted to command blocks.
        /// </summary>
        private readonly OmBtCommands _ombtCommands = new OmBtCommands();
        /// <summary>
        /// Command blocks in sending order: printer frames and macro calls are appended here as
        /// they are flushed, and the list itself is handed out by CommandBlocks.
        /// </summary>
        private readonly List<ICommandBlock> _commandBlocks = new List<ICommandBlock>();
        /// <summary>
        /// Gives the device's emulation state and firmware version, which decide MaxiCode Mode2
        /// support and chunked barcode sending.
        /// </summary>
        private readonly ISol _device;
        /// <summary>
        /// Supplies the subsystem ID that addresses each Bluetooth block, and the capability data
        /// for the QR-code check.
        /// </summary>
        private readonly BeltPrinter _printer;

        internal BeltPrinterCommands(BeltPrinter printer, ISol device)
            : base()
        {
            _printer = printer;
            _device = device;
        }

        #region IBeltPrinterCommands Members

        /// <summary>
        /// Clears the printbuffer.
        /// </summary>
        internal void ClearBuffer()
        {
            _ombtCommands.AddPrinterCommand(BeltprinterCommandBuilder.ClearBuffer());
        }

        /// <summary>
        /// Triggers a marker feed of the belt printer.
        /// </summary>
        /// <param name="distance"></param>
        public void MarkerFeed(byte distance)
        {
            _ombtCommands.AddPrinterCommand(BeltprinterCommandBuilder.MarkerFeed(distance));
        }

        /// <summary>
        /// Triggers the belt printer to advance the belt.
        /// </summary>
        /// <param name="distance"></param>
        public void PaperFeed(short distance)
        {
            _ombtCommands.AddPrinterCommand(BeltprinterCommandBuilder.PaperFeed(distance));
        }

        /// <summary>
        /// Wählt den Druckmodus und bestimmt den Abstand zwischen den einseln Labeln.
        /// </summary>
        /// <param name="mode"></param>
        /// <param name="distance"></param>
        public void PrintModeSetup(PrintMode mode, byte distance)
        {
            _ombtCommands.AddPrinterCommand(BeltprinterCommandBuilder.PrintModeSetup(mode, distance));
        }

        /// <summary>
        /// Starts the printing process
        /// </summary>
        public void PrintOutJob()
        {
            _ombtCommands.AddPrinterCommand(BeltprinterCommandBuilder.PrintOutJob());
        }

        /// <summary>
        /// Prints the *.bmp-file with the given idnex (1 or 2)
        /// </summary>
        /// <param name="xPos"></param>
        /// <param name="yPos"></param>
        /// <param name="imageNo"></param>
        public void PrintStoredImage(short xPos, short yPos, int imageNo)
        {
            // Only images 1 and 2 are accepted; any other number throws before anything is queued.
            if (imageNo < 1 || imageNo > 2)
            {
                throw new ArgumentException("Image-numbers may be only 1 or 2!", "imageNo");
            }
            _ombtCommands.AddPrinterCommand(BeltprinterCommandBuilder.PrintStoredImage(xPos, yPos, imageNo));
        }

        /// <summary>
        /// Prints the given text.
        /// </summary>
        /// <param name="text">The text to be printed</param>
        public void PrintText(string text)
        {
            _ombtCommands.AddPrinterCommand(BeltprinterCommandBuilder.PrintText(text));
        }

        /// <summary>
        /// Prints the text contained in the given file.
        /// </summary>
        /// <param name="path">The path to the file.</param>
        public void PrintTextFile(string path)
        {
            _ombtCommands.AddPrinterCommand(BeltprinterCommandBuilder.PrintTextFile(path));
        }
        /// <summary>
        /// Selects the font for all successive print-orders.
        /// </summary>
        /// <param name="xPos"></param>
        /// <param name="yPos"></param>
        /// <param name="width"></param>
        /// <param name="height"></param>
        /// <param name="fontType"></param>
        /// <param name="rotation"></param>
        /// <param name="spacing"></param>
        [Obsolete("Parameter <fontType> is ignored!")]
        public void SelectFont(short xPos, short yPos, BeltPrinterFontSize width,
            BeltPrinterFontSize height, BeltPrinterFontType fontType,
            BeltPrinterFontRotation rotation, byte spacing)
        {
            // The fontType argument is replaced by NormalSizeExternalCharacters, so this overload
            // sends the same bytes as the overload without a font type.
            _ombtCommands.AddPrinterCommand(BeltprinterCommandBuilder.SelectFont(xPos, yPos, width, height, BeltPrinterFontType.NormalSizeExternalCharacters,
                                                                 rotation, spacing));
        }

        public void SelectFont(short xPos, short yPos, BeltPrinterFontSize width, BeltPrinterFontSize height, BeltPrinterFontRotation rotation, byte spacing)
        {
            _ombtCommands.AddPrinterCommand(BeltprinterCommandBuilder.SelectFont(xPos, yPos, width, height, BeltPrinterFontType.NormalSizeExternalCharacters, rotation, spacing));
        }

        public void SetBTLinkReleaseTimeout(bool on)
        {
            _ombtCommands.AddPrinterCommand(BeltprinterCommandBuilder.SetBTLinkReleaseTimeout(on));
        }

        public void SetTabs(byte[] tabs)
        {
            _ombtCommands.AddPrinterCommand(BeltprinterCommandBuilder.SetTabs(tabs));
        }

        public void SetCodepage(BeltPrinterCodepage codepage)
        {
            _ombtCommands.AddPrinterCommand(BeltprinterCommandBuilder.SetCodepage(codepage));
        }

        public void DownloadBitmapImage(int imageNo)
        {
            if (imageNo < 1 || imageNo > 2)
            {
                throw new ArgumentException("Image-numbers may be only 1 or 2!", "imageNo");
            }
            // The remote file name is looked up with a zero-based index, so image 1 maps to index
            // 0 and image 2 to index 1, while the command itself carries the one-based number.
            string imageFileName = WelraNor.Hermes.FileIO.FileIOService.GetRemoteFileForBeltprinterImageIndex(imageNo - 1);
            _ombtCommands.AddPrinterCommand(BeltprinterCommandBuilder.DownloadBitmapImage(imageFileName, imageNo));
        }

        public void RunMacro(int id)
        {
            // Flushes pending printer commands into command blocks first, so the macro call lands
            // after every printer command queued before it.
            _ombtCommands.FinalizeCurrentCommand();
            CreatePrinterCommandBlocks();
            List<byte> macro = new List<byte>();
            // Macro call command: 0x06 followed by the ID written by CommandBlock.AddShort; the
            // ushort cast keeps only the low 16 bits of the ID.
            macro.Add(0x06);
            CommandBlock.AddShort((ushort)id, macro);

            ICommandList macroList = ProtocolFactory.CreateCommandList();
            macroList.Add(ProtocolFactory.CreateCommand(macro));
            // Goes to the MACROS service with block ID 0, not to the printer's Bluetooth
            // subsystem, and is added directly without passing through the frame builder.
            _commandBlocks.Add(new CommandBlock(HermesService.MACROS, 0, macroList));
        }

        public void PrintBarcode1D(string barcodeData, Barcode1DKind kind, short xPos, short yPos, byte barcodeSetting1, byte barcodeSetting2, short barcodeHeight, bool hriEnabled)
        {
            if (barcodeSetting1 < 1 || barcodeSetting1 > 3)
            {
                throw new ArgumentOutOfRangeException("barcodeSetting1", barcodeSetting1, "barcodeSetting1 value must be in range 1 and 3");
            }
            // Kinds whose numeric value is 3 or lower require barcodeSetting2 in 1..9; for all
            // other kinds the given value is ignored and 0 is sent.
            if ((byte)kind <= 3)
            {
                if (barcodeSetting2 < 1 || barcodeSetting2 > 9)
                {
                    throw new ArgumentOutOfRangeException("barcodeSetting2", barcodeSetting2, "barcodeSetting2 value must be in range 1 and 9");
                }
            }
            else
            {
                barcodeSetting2 = 0;
            }
            // The select command carries the kind, both settings, the height and the HRI flag as 1
            // or 0; the data follows as a separate print command right after it.
            _ombtCommands.AddPrinterCommand(
                BeltprinterCommandBuilder.SelectBarcode1D(xPos, yPos, (byte)kind, barcodeSetting1, barcodeSetting2, barcodeHeight, 0, (byte)(hriEnabled ? 1 : 0), 0));
            PrintBarcode1D(barcodeData);
        }

        public void PrintBarcodeMaxiCode(string barcodeData, short xPos, short yPos, BeltPrinterBarMaxiCodeErrorCorrection errorCorrection, BeltPrinterBarMaxiCodeSymbolType symbolType)
        {
            // MaxiCode Mode2 is refused only on a real device; an emulated device accepts it.
            if (!_device.IsEmulation && symbolType == BeltPrinterBarMaxiCodeSymbolType.Mode2)
            {
                throw new NotSupportedException();
            }

            // Symbology code 1 selects MaxiCode in SelectBarcode2D; PDF417 below uses 2 and QR
            // code uses 3.
            _ombtCommands.AddPrinterCommand(
                BeltprinterCommandBuilder.SelectBarcode2D(xPos, yPos, 1, (byte)errorCorrection, (byte)symbolType, 0, 0, 0, 0));
            PrintBarcode2D(barcodeData);
        }

        public void PrintBarcodeQRCode(string barcodeData, short xPos, short yPos, BeltPrinterBarQRCodeErrorCorrection errorCorrection, BeltPrinterBarQRCodeType type, BeltPrinterBarQRCodeModuleSize moduleSize)
        {
            // The check applies only when the printer reported extended information; a printer
            // listed without it is let through.
            if (_printer.HasExtendedInformation && !_printer.SupportsQRCodes)
            {
                throw new InvalidOperationException("The target printer doesn't support QR codes");
            }
            _ombtCommands.AddPrinterCommand(
                BeltprinterCommandBuilder.SelectBarcode2D(xPos, yPos, 3, (byte)errorCorrection, (byte)type, (byte)moduleSize, 0, 0, 0));
            PrintBarcode2D(barcodeData);
        }

        public void PrintBarcodePDF417(string barcodeData, short xPos, short yPos, BeltPrinterBarPDF417ErrorCorrection errorCorrection, byte numberOfColumns, BeltPrinterBarPDF417ModuleWidth width, BeltPrinterBarPDF417ModuleHeight height)
        {
            // PDF417 column count must be 1 to 30; anything else throws before a command is
            // queued.
            if (numberOfColumns < 1 || numberOfColumns > 30)
            {
                throw new ArgumentOutOfRangeException("numberOfColumns", numberOfColumns, "The valid value is between 1 and 30.");
            }
            _ombtCommands.AddPrinterCommand(
                BeltprinterCommandBuilder.SelectBarcode2D(xPos, yPos, 2, (byte)errorCorrection, numberOfColumns, (byte)width, (byte)height, 0, 0));
            PrintBarcode2D(barcodeData);
        }

        private void PrintBarcode1D(string barcodeData)
        {
            _ombtCommands.AddPrinterCommand(BeltprinterCommandBuilder.PrintBarcode(0x01, barcodeData));
        }

        private void PrintBarcode2D(string barcodeData)
        {
            // The length limit is measured in UTF-8 bytes, not characters, so non-ASCII data
            // reaches it sooner.
            byte[] chars = Encoding.UTF8.GetBytes(barcodeData);
            if (chars.Length > MAX_PRINTER_COMMANDS_LENGTH - 4)
            {
                bool useExtendedPrintBarcodeCommand = false;
                if (_device.Version.CompareTo(new Version(1, 28, 1, 1)) >= 0)
                {
                    useExtendedPrintBarcodeCommand = true;
                }

                if (!useExtendedPrintBarcodeCommand)
                {
                    throw new ArgumentException("Barcode data is too long for the target device");
                }

                // now the barcode-data definitely exceeds the maximum print-barcode-command length, so we use the extended 'print barcode' command

                const int PRINT_BARCODE_EXTENDED_COMMAND__MAX_PRINTER_COMMANDS_LENGTH = MAX_PRINTER_COMMANDS_LENGTH - 5;

                int pos = 0;
                while (pos < chars.Length)
                {
                    byte[] bytesToPrint;
                    byte barcodeDataFlags;
                    // Each chunk holds at most 226 bytes. Example: 500 bytes are sent as chunks of
                    // 226, 226 and 48 bytes.
                    int count = Math.Min(PRINT_BARCODE_EXTENDED_COMMAND__MAX_PRINTER_COMMANDS_LENGTH, chars.Length - pos);
                    
                    barcodeDataFlags = 0x00;
                    // Each chunk is prefixed with its own length byte; 226 still fits in a byte.
                    bytesToPrint = new byte[count + 1];     // reserve one byte more for the length
                    bytesToPrint[0] = (byte)count;          // the data-block's length

                    Buffer.BlockCopy(chars, pos, bytesToPrint, 1, count);
                    // The first chunk is flagged 0x01, the last 0x02 and middle chunks 0x00; for
                    // the 500-byte example the flags are 0x01, 0x00, 0x02. Only data over 227
                    // bytes gets here, so there are always at least two chunks.
                    if (pos == 0)
                    {
                        // this was the first block
                        barcodeDataFlags |= 0x01;
                    }
                    if (pos + count >= chars.Length)
                    {
                        // this was the last block
                        barcodeDataFlags |= 0x02;
                    }
                    // Each chunk is a separate printer command, so the frame builder may place
                    // each one in its own frame.
                    _ombtCommands.AddPrinterCommand(BeltprinterCommandBuilder.PrintBarcode(0x02, barcodeDataFlags, bytesToPrint));
                    pos += count;
                }
            }
            else
            {
                // Data of 227 bytes or less goes as one print-barcode command with mode 0x02.
                _ombtCommands.AddPrinterCommand(BeltprinterCommandBuilder.PrintBarcode(0x02, barcodeData));
            }
        }

        #endregion

        /// <summary>
        /// Transformes all accumulated SMP bluetooth-commands into CML command blocks.
        /// </summary>
        internal void CreatePrinterCommandBlocks()
        {
            // Reading CommandList frames any pending bytes; each frame then becomes its own
            // CommandBlock addressed to the Bluetooth service and this printer's ID.
            foreach (ICommand command in _ombtCommands.CommandList)
            {
                ICommandList commandList = new CommandListImpl();
                commandList.Add(command);
                _commandBlocks.Add(new CommandBlock(HermesService.BLUETOOTH, _printer.ID, commandList));
            }
            // Empties the framed list so a later flush does not convert the same frames again;
            // this second CommandList read only finalizes, which finds nothing pending.
            _ombtCommands.CommandList.Clear();
        }

        internal void Close()
        {
            // Marks the frame builder closed; blocks already queued are still returned by
            // CommandBlocks.
            _ombtCommands.Close();
        }

        public List<ICommandBlock> CommandBlocks
        {
            get
            {
                // Returns the live list, not a copy; BeltPrinterJob.Transmit clears it after
                // handing the blocks to the device, and anything left in it would be returned
                // again on the next read.
                _ombtCommands.FinalizeCurrentCommand();
                CreatePrinterCommandBlocks();
                return _commandBlocks;
            }
        }
    }
}

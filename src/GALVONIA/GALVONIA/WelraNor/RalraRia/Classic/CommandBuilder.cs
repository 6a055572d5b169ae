/*
 * Builds the byte command sequences for a terminal that takes escape-prefixed commands: text,
 * message boxes, touch areas, key links, cursor and keyboard control, scrolling, fonts and power
 * settings. Most methods log their arguments, fill a byte array that starts with the escape byte
 * followed by an opcode, and return whatever the inherited SendSequence makes of it. PrintText is
 * the exception: it builds a PrintText command object and reports it through the inherited
 * CommandCreated. File, list, ISO TXP, Legic, belt printer and drawing commands live in separate
 * objects that callers attach through properties. A few methods check their ranges, log the error
 * and throw ArgumentOutOfRangeException before building anything.
 */
using GALVONIA.WelraNor.Utils;
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Text;
using NLog;

using GALVONIA.WelraNor.RalraRia.Classic.IsoTXP;
using GALVONIA.WelraNor.RalraRia.Classic.Files;
using GALVONIA.WelraNor.RalraRia.Classic.List;
using GALVONIA.WelraNor.RalraRia.Classic.Legic;
using GALVONIA.WelraNor.RalraRia.Classic.BeltPrinter;
using GALVONIA.WelraNor.RalraRia.Classic.Drawing;
using GALVONIA.WelraNor.RalraRia;

namespace GALVONIA.WelraNor.RalraRia.Classic
{
    /// <summary>
    /// One class serves all the listed command interfaces, so a caller holding any one of them
    /// reaches the same builder and the same attached sub-command objects.
    /// </summary>
    internal class CommandBuilder : CommandBuilderBase, ILeoCommands, ICommands, IMaxCommands, IDonCommands, IOmtCommands, ILeo2Commands
    {
        /// <summary>
        /// Static, so every instance writes to the one named logger; most methods log at Debug, and
        /// add Info only when IsInfoEnabled is true, so the argument formatting is skipped
        /// otherwise.
        /// </summary>
        private static Logger _logger=LogManager.GetLogger("GALVONIA.WelraNor.RalraRia.CommandBuilder");
        /// <summary>
        /// The constructor does not set these sub-command fields, so each stays null until its
        /// property setter is called.
        /// </summary>
        private IFileCommands _fileCommands;
        private IListCommands _listCommands;
        private IIsoTxpCommands _isoTxpCommands;
        private ILegicCommands _legicCommands;
        private IBeltPrinterCommands _beltPrinterCommands;
        private IDrawingCommands _drawingCommands;

        protected internal CommandBuilder() : base()
        {
        }

        #region ICommands Members

        /// <summary>
        /// Unlike the sequence builders below, this wraps the text in a PrintText command object
        /// and does not call SendSequence.
        /// </summary>
        public virtual ICommand PrintText(string text)
        {
            _logger.Debug("CommandBuilder.PrintText");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("PrintText: {0}", text);
            }
            ICommand lret;
            PrintText obj = new PrintText(text);
            lret = obj;
            // The new command goes through CommandCreated from the base class before being
            // returned, so the base sees it the same way it sees commands made by SendSequence.
            CommandCreated(lret);
            return lret;
        }

        /// <summary>
        /// Same as the overload above, except the chosen encoding is handed to the PrintText
        /// command instead of its default.
        /// </summary>
        public virtual ICommand PrintText(string text, Encoding encoding)
        {
            _logger.Debug("CommandBuilder.PrintText start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("PrintText: {0}, {1}", text, encoding.ToString());
            }
            ICommand lret;
            PrintText obj = new PrintText(text, encoding);
            lret = obj;
            CommandCreated(lret);
            _logger.Debug("CommandBuilder.PrintText end");
            return lret;
        }

        /// <summary>
        /// Sends the macro number as a single raw byte with no escape prefix, unlike RunMacro,
        /// which wraps the number in ESC 0x6C.
        /// </summary>
        public virtual ICommand MacroNumber(byte number)
        {
            _logger.Debug("CommandBuilder.MacroNumber start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("MacroNumber: {0}", number);
            }
            _logger.Debug("CommandBuilder.MacroNumber calls SendSequence");
            return this.SendSequence(new byte[] { number });
        }

        /// <summary>
        /// 27 is the escape byte, the same value ConstDescription.ESC is documented as (1b); it is
        /// written here as a literal.
        /// </summary>
        public virtual ICommand ClearScreen()
        {
            _logger.Debug("CommandBuilder.ClearScreen calls SendSequence");
            return this.SendSequence(new byte[] { 27, 67 });
        }

        public virtual ICommand MessageBox(string caption, string text)
        {
            _logger.Debug("CommandBuilder.MessageBox start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("MessageBox: caption:{0} text:{1}", caption, text);
            }

            //[attribute] [busy_row] caption + CHR(0) + text + CHR(0)
            byte[] sequence = new byte[Encoding.Default.GetByteCount(caption) + Encoding.Default.GetByteCount(text) + 3 + 2]; //3 header, 1+1 zero terminator

            // Both strings are encoded with Encoding.Default, which is the system ANSI code page
            // on .NET Framework and UTF-8 on .NET Core, so the byte counts used for the buffer
            // size depend on the runtime. For caption "Hi" and text "OK" the buffer is 2 + 2 + 5 =
            // 9 bytes: ESC, 0x92, 0x04, 'H', 'i', 0, 'O', 'K', 0.
            byte[] captionBytes = Encoding.Default.GetBytes(caption);
            byte[] textBytes = Encoding.Default.GetBytes(text);

            sequence[0] = ConstDescription.ESC; // 1b Escape
            sequence[1] = 0x92;                     // 92 Message box
            // 0x04 sets only the duration field (bits 0-2) to 4, leaving the key-macro and
            // clear-screen bits off; those cannot be chosen by callers here.
            sequence[2] = 0x04;                     // 04 Attribut (bit 0-2: Duration, bit 3: Execute key macro, bit 4: Clear screen)

            Buffer.BlockCopy(captionBytes, 0, sequence, 3, captionBytes.Length);
            int index = 3 + captionBytes.Length;

            // This terminator ends the caption; the index then points at the first text byte.
            sequence[index++] = 0; // zero terminator

            Buffer.BlockCopy(textBytes, 0, sequence, index, textBytes.Length);
            // The final terminator goes in the last slot of the buffer, because the size already
            // counted both zero bytes.
            sequence[index + textBytes.Length] = 0; // zero terminator

            _logger.Debug("CommandBuilder.MessageBox calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// Passes isEnterKey a second time as isTouchDisable, so from this overload the enter bit
        /// (0x08) and the touch-disable bit (0x40) are always both set or both clear.
        /// </summary>
        public virtual ICommand TouchButton(string text, byte keyCode, bool isEnterKey)
        {
            return TouchButton(text, keyCode, isEnterKey, isEnterKey);
        }

        /// <summary>
        /// Protected so derived builders can set the enter and touch-disable bits separately.
        /// Layout is ESC, 0x8E, 0x03, key code, attribute, text, zero terminator; for text "OK"
        /// with both flags on, the attribute byte is 0x48 and the sequence is 8 bytes long.
        /// </summary>
        protected virtual ICommand TouchButton(string text, byte keyCode, bool isEnterKey, bool isTouchDisable)
        {
            _logger.Debug("CommandBuilder.TouchButton start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("TouchButton: text:{0} keyCode:{1} isEnterKey:{2}", text, keyCode, isEnterKey);
            }

            //[60] + [keycode] + [attribut] + text + 0
            //position 4 bit 3 - Enter-key
            byte[] sequence = new byte[5 + Encoding.Default.GetByteCount(text) + 1];

            byte[] textBytes = Encoding.Default.GetBytes(text);

            sequence[0] = ConstDescription.ESC;
            sequence[1] = 0x8e;
            sequence[2] = 0x03;
            sequence[3] = keyCode;
            // The attribute byte starts from the enter bit and the next line ORs in the
            // touch-disable bit, so the two never overwrite each other.
            sequence[4] = ((isEnterKey) ? (byte)0x08 : (byte)0);
            sequence[4] |= (isTouchDisable) ? (byte)0x40 : (byte)0;

            Buffer.BlockCopy(textBytes, 0, sequence, 5, textBytes.Length);
            int index = 5 + textBytes.Length;

            // The buffer is sized with one slot more than the header and text, and that last slot
            // takes this terminator.
            sequence[index++] = 0; // zero terminator

            _logger.Debug("CommandBuilder.TouchButton calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// As with TouchButton, the public form ties touch-disable to isEnterKey; only the
        /// protected overload lets them differ.
        /// </summary>
        public virtual ICommand TouchRect(byte keyCode, bool isEnterKey, byte left, byte top, byte width, byte height, bool isMode_Ext)
        {
            return TouchRect(keyCode, isEnterKey, isEnterKey, left, top, width, height, isMode_Ext);
        }

        /// <summary>
        /// Builds a fixed 8-byte sequence: ESC, 0x81, key code, left, top, two computed edge bytes,
        /// and an attribute byte.
        /// </summary>
        protected virtual ICommand TouchRect(byte keyCode, bool isEnterKey, bool isTouchDisable, byte left, byte top, byte width, byte height, bool isMode_Ext)
        {
            _logger.Debug("CommandBuilder.TouchRect start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("TouchRect: keyCode:{0} isEnterKey:{1} isEnterKey:{1} x_coordinate:{2} y_coordinate:{3} width:{4} height:{5}  isMode_Ext:{6}",
                    keyCode, isEnterKey, left, top, width, height, isMode_Ext);
            }

            byte[] sequence = new byte[8];

            sequence[0] = ConstDescription.ESC;
            sequence[1] = 0x81;
            sequence[2] = keyCode;
            sequence[3] = left;
            sequence[4] = top;
            // The width and height arrive as sizes and are turned into edge coordinates: with left
            // 10, width 20, top 5, height 8 the bytes are 29 and 13. Each cast keeps only the low
            // 8 bits of the sum.
            sequence[5] = (byte)(left + width - 1);
            sequence[6] = (byte)(top + height);
            // Attribute bits are 0x08 for the enter key, 0x40 for touch disable and 0x20 for the
            // extended mode; all three flags on gives 0x68.
            sequence[7] = (byte)((isEnterKey) ? (byte)0x08 : (byte)0);
            sequence[7] |= (isTouchDisable) ? (byte)0x40 : (byte)0;
            sequence[7] |= (isMode_Ext) ? (byte)0x20 : (byte)0;

            _logger.Debug("CommandBuilder.TouchRect calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// A plain pass-through; nothing in this class calls into the file commands itself.
        /// </summary>
        public virtual GALVONIA.WelraNor.RalraRia.Classic.Files.IFileCommands File
        {
            get { return _fileCommands; }
            set { _fileCommands = value; }
        }

        /// <summary>
        /// Возвращает интерфейс IIsoTxpCommands
        /// </summary>
        public virtual GALVONIA.WelraNor.RalraRia.Classic.IsoTXP.IIsoTxpCommands IsoTxp
        {
            get { return _isoTxpCommands; }
            set { _isoTxpCommands = value; }
        }

        /// <summary>
        /// Возвращает интерфейс ILegicCommands
        /// </summary>
        public virtual GALVONIA.WelraNor.RalraRia.Classic.Legic.ILegicCommands Legic
        {
            get { return _legicCommands; }
            set { _legicCommands = value; }
        }

        public virtual GALVONIA.WelraNor.RalraRia.Classic.BeltPrinter.IBeltPrinterCommands BeltPrinter
        {
            get { return _beltPrinterCommands; }
            set { _beltPrinterCommands = value; }
        }

        public virtual GALVONIA.WelraNor.RalraRia.Classic.List.IListCommands List
        {
            get { return _listCommands; }
            set { _listCommands = value; }
        }
        /// <summary>
        /// The getter casts the shared drawing field with as, so it returns null when the attached
        /// object does not implement IDrawingCommands20. The setter takes only IDrawingCommands20
        /// objects, but the explicit Leo and Omt properties below can store plain IDrawingCommands
        /// objects in the same field.
        /// </summary>
        public virtual GALVONIA.WelraNor.RalraRia.Classic.Drawing.IDrawingCommands20 Drawing
        {
            get { return _drawingCommands as IDrawingCommands20; }
            set { _drawingCommands = value; }
        }

        #region ILeoCommands Members

        /// <summary>
        /// This explicit property and the IOmtCommands one below share _drawingCommands with the
        /// public Drawing property, so setting the drawing object through any of the three replaces
        /// it for all.
        /// </summary>
        GALVONIA.WelraNor.RalraRia.Classic.Drawing.IDrawingCommands ILeoCommands.Drawing
        {
            get
            {
                return _drawingCommands;
            }
            set
            {
                _drawingCommands = value;
            }
        }
        #endregion
        #region IOmtCommands Members

        GALVONIA.WelraNor.RalraRia.Classic.Drawing.IDrawingCommands IOmtCommands.Drawing
        {
            get
            {
                return _drawingCommands;
            }
            set
            {
                _drawingCommands = value;
            }
        }

        #endregion

        /// <summary>
        /// The four colour values run 0-3, so they fit the two-bit colour fields that FontProperty
        /// packs; FontProperty takes plain bytes, so callers cast these enums themselves.
        /// </summary>
        public enum ForeColor : byte
        {
            white,
            black,
            grey,
            lightgrey,
        }

        public enum BackColor : byte
        {
            white,
            black,
            grey,
            lightgrey,
        }

        /// <summary>
        /// Values 0-2 fill the two-bit overwrite field of FontProperty's first attribute byte.
        /// </summary>
        public enum OverwriteMode : byte
        {
            overwrite,
            xor,
            transparent
        }

        /// <summary>
        /// Like the multiplier enums below, these values run 0-3 so they fit FontProperty's two-bit
        /// font type, height and width fields.
        /// </summary>
        public enum FontType : byte
        {
            _6x8_dots,
            _8x14_dots,
            _8x14_dots_symbols,
            _6x8_dots_symbols,
        }

        public enum FontHeightMultiplier : byte
        {
            NoMultiplication,
            Multiplication_2,
            Multiplication_3,
            Multiplication_4,
        }

        public enum FontWidthMultiplier : byte
        {
            NoMultiplication,
            Multiplication_2,
            Multiplication_3,
            Multiplication_4,
        }

        #endregion

        #region ISystemControl Members

        /// <summary>
        /// Sends ESC 0x55 with x, y and the text width. Bit 7 of each coordinate marks it as
        /// text-oriented, so pixel-style positions are limited to 0-127 and any higher bits are cut
        /// off by the byte cast.
        /// </summary>
        public virtual ICommand GetString(int xPos, bool xTextOriented, int yPos, bool yTextOriented, int textWidth)
        {
            _logger.Debug("GetString start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("GetString: xPos:{0} xTextOriented:{1} yPos:{2} yTextOriented:{3} textWidth:{4}", xPos, xTextOriented, yPos, yTextOriented, textWidth);
            }
            // A text-oriented coordinate gets bit 7 set (for example 5 becomes 0x85); otherwise
            // bit 7 is cleared, so 200 becomes 72.
            xPos = xTextOriented ? xPos |= 0x80 : xPos & 0x7f;
            yPos = yTextOriented ? yPos |= 0x80 : yPos & 0x7f;

            _logger.Debug("GetString calls SendSequence");
            return this.SendSequence(new byte[] { ConstDescription.ESC, 0x55, (byte)xPos, (byte)yPos, (byte)textWidth });
        }

        /// <summary>
        /// Passes 255 with both text flags on; ORing 0x80 into 255 leaves it 255. The width is 0.
        /// </summary>
        public virtual ICommand GetString()
        {
            _logger.Debug("GetString calls GetString");
            return GetString(255, true, 255, true, 0);
        }

        /// <summary>
        /// Same 255 positions as the parameterless form, with only the width supplied by the
        /// caller.
        /// </summary>
        public virtual ICommand GetString(int textWidth)
        {
            _logger.Debug("GetString calls GetString");
            return GetString(255, true, 255, true, textWidth);
        }

        /// <summary>
        /// Like the next few commands, this is a fixed two-byte ESC sequence with no arguments.
        /// </summary>
        public virtual ICommand GetStringMode()
        {
            _logger.Debug("GetStringMode calls SendSequence");
            return this.SendSequence(new byte[] { ConstDescription.ESC, 0x53 });
        }

        public virtual ICommand TouchDisable()
        {
            _logger.Debug("TouchDisable calls SendSequence");
            return this.SendSequence(new byte[] { ConstDescription.ESC, 0xf9 });
        }

        public virtual ICommand TouchEnable()
        {
            _logger.Debug("TouchEnable calls SendSequence");
            return this.SendSequence(new byte[] { ConstDescription.ESC, 0x94 });
        }

        public virtual ICommand TouchReset()
        {
            _logger.Debug("TouchReset calls SendSequence");
            return this.SendSequence(new byte[] { ConstDescription.ESC, 0x80 });
        }

        public virtual ICommand TransparentKeyMode()
        {
            _logger.Debug("TransparentKeyMode calls SendSequence");
            return this.SendSequence(new byte[] { ConstDescription.ESC, 0x52 });
        }

        /// <summary>
        /// Macro execution as a three-byte ESC 0x6C command; compare MacroNumber, which sends the
        /// number without any prefix.
        /// </summary>
        public virtual ICommand RunMacro(byte number)
        {
            _logger.Debug("RunMacro start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("RunMacro: number:{0}", number);
            }
            byte[] sequence = new byte[] { ConstDescription.ESC, 0x6C, number };

            _logger.Debug("RunMacro calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// The fourth byte tells the device what the key is linked to: bit 1 (value 2) marks a
        /// macro link, and bit 0 suppresses the key's own code. Scan codes above 255 lose their
        /// high bits in the cast.
        /// </summary>
        public virtual ICommand KeyLink(int scanCode, bool supressKeyCode, byte macroNumber)
        {
            _logger.Debug("KeyLink start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("KeyLink: scanCode:{0} supressKeyCode:{1} macroNumber:{2}", scanCode, supressKeyCode, macroNumber);
            }
            byte[] sequence = new byte[5];

            sequence[0] = ConstDescription.ESC;
            sequence[1] = 0x8f;
            sequence[2] = (byte)scanCode;
            // With supressKeyCode true this byte is 3, otherwise 2.
            sequence[3] = (byte)(2 | ((supressKeyCode) ? (byte)1 : (byte)0));
            sequence[4] = macroNumber;

            _logger.Debug("KeyLink calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// Links a key to a list file instead of a macro. The sequence has a fixed 8-byte size: 4
        /// header bytes plus exactly 4 bytes of the list's file name.
        /// </summary>
        public virtual ICommand KeyLink(int scanCode, bool supressKeyCode, IOMList list)
        {
            _logger.Debug("KeyLink start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("KeyLink: scanCode:{0} supressKeyCode:{1} list:{2}", scanCode, supressKeyCode, list);
            }
            byte[] sequence = new byte[8];

            sequence[0] = ConstDescription.ESC;
            sequence[1] = 0x8f;
            sequence[2] = (byte)scanCode;
            // Bit 2 (value 4) marks a list link, so this byte is 5 or 4.
            sequence[3] = (byte)(4 | ((supressKeyCode) ? (byte)1 : (byte)0));

            // Copies exactly four ASCII bytes of the file name; a longer name is cut to its first
            // four characters, and a name shorter than four bytes makes Buffer.BlockCopy throw
            // ArgumentException.
            Buffer.BlockCopy(Encoding.ASCII.GetBytes(list.FileName), 0, sequence, 4, 4);

            _logger.Debug("KeyLink calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// A single opcode byte carries the choice: 0x46 turns the cursor on and 0x47 turns it off.
        /// </summary>
        public virtual ICommand CursorOn(bool enableCursor)
        {
            _logger.Debug("CursorOn start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("CursorOn: enableCursor:{0}", enableCursor);
            }
            byte[] sequence = new byte[2];

            sequence[0] = ConstDescription.ESC;
            sequence[1] = enableCursor ? (byte)0x46 : (byte)0x47;

            _logger.Debug("CursorOn calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// Uses Encoding.Default, so the bytes sent for non-ASCII text depend on the runtime's
        /// default encoding.
        /// </summary>
        public virtual ICommand EditString(int xPos, bool xTextOriented, int yPos, bool yTextOriented, EditStringMode mode, string text)
        {
            _logger.Debug("EditString calls EditString");
            return EditString(xPos, xTextOriented, yPos, yTextOriented, mode, text, Encoding.Default);
        }

        /// <summary>
        /// Layout is ESC 0x75, x, y, a combined length/mode byte, then the encoded text.
        /// Coordinates get bit 7 when text-oriented, as in GetString, but here the other bits are
        /// left as they are.
        /// </summary>
        public virtual ICommand EditString(int xPos, bool xTextOriented, int yPos, bool yTextOriented, EditStringMode mode, string text, Encoding encoding)
        {
            _logger.Debug("EditString start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("EditString: xPos:{0} xTextOriented:{1} yPos:{2} yTextOriented:{3} mode:{4} text:{5} encoding:{6}", xPos, xTextOriented, yPos, yTextOriented, mode, text, encoding);
            }
            byte[] d = encoding.GetBytes(text);
            byte[] sequence = new byte[5 + d.Length];

            sequence[0] = ConstDescription.ESC;
            sequence[1] = 0x75;
            sequence[2] = (byte)((xTextOriented) ? (byte)(xPos | 0x80) : (byte)xPos);
            sequence[3] = (byte)((yTextOriented) ? (byte)(yPos | 0x80) : (byte)yPos);
            // The text length and the mode value are ORed into one byte, so the mode must sit in
            // bits that the length leaves free; for example, a 5-byte text with a mode of 0 sends
            // 5.
            sequence[4] = (byte)(d.Length | (byte)mode);

            Buffer.BlockCopy(d, 0, sequence, 5, d.Length);

            _logger.Debug("EditString calls SendSequence");
            return this.SendSequence(sequence);
        }

        public virtual ICommand FlushKeyboardBuffer()
        {
            _logger.Debug("FlushKeyboardBuffer calls SendSequence");
            return this.SendSequence(new byte[] { ConstDescription.ESC, 0x54 });
        }

        public virtual ICommand GetKeybordBuffer()
        {
            _logger.Debug("GetKeybordBuffer calls SendSequence");
            return this.SendSequence(new byte[] { ConstDescription.ESC, 0x5a });
        }

        /// <summary>
        /// Defaults to Layer_1, which selects the 0x51 opcode below.
        /// </summary>
        public virtual ICommand InitKeyboard(byte[] keyCodes)
        {
            _logger.Debug("InitKeyboard calls InitKeyboard");
            return InitKeyboard(keyCodes, KeyboardLayer.Layer_1);
        }

        public virtual ICommand InitKeyboard(byte[] keyCodes, KeyboardLayer keyboardLayer)
        {
            _logger.Debug("InitKeyboard start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("InitKeyboard: keyCodes:{0} keyboardLayer:{1}", keyCodes, keyboardLayer);
            }
            byte[] sequence = new byte[keyCodes.Length + 3];

            sequence[0] = ConstDescription.ESC;
            // Layer_1 uses opcode 0x51; every other layer value uses 0x71.
            sequence[1] = (keyboardLayer == KeyboardLayer.Layer_1) ? (byte)0x51 : (byte)0x71;
            // The count byte keeps only the low 8 bits of the array length (300 codes would be
            // sent as 44), while all codes are still copied after it.
            sequence[2] = (byte)keyCodes.Length;

            Buffer.BlockCopy(keyCodes, 0, sequence, 3, keyCodes.Length);

            _logger.Debug("InitKeyboard calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// Toggles inverse display with 0x48 for on and 0x49 for off.
        /// </summary>
        public virtual ICommand Invers(bool set)
        {
            _logger.Debug("Invers start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("Invers: set:{0}", set);
            }
            byte[] sequence = new byte[2];
            sequence[0] = 27;
            sequence[1] = set ? (byte)0x48 : (byte)0x49;

            _logger.Debug("Invers calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// Graphic positions above 255 switch to a longer form with 16-bit coordinates; text
        /// positions are limited to 0-255. Any Orientation value other than Graphic or Text matches
        /// no case, so sequence is still null when it is passed to SendSequence.
        /// </summary>
        public virtual ICommand Locate(int xPos, int yPos, Orientation mode)
        {
            _logger.Debug("Locate start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("Locate: xPos, yPos, mode", xPos, yPos, mode);
            }
            byte[] sequence = null;

            switch (mode)
            {
                case Orientation.Graphic:
                    // The short ESC 0x42 form is used only when both coordinates fit in one byte;
                    // if either exceeds 255, both are sent as 16-bit values.
                    if (xPos > 255 || yPos > 255)
                    {
                        sequence = new byte[6];
                        sequence[0] = ConstDescription.ESC;
                        sequence[1] = 0x62;
                        sequence[2] = (byte)xPos;
                        // Each coordinate goes low byte first, then high byte: x = 300 becomes
                        // 0x2C, 0x01.
                        sequence[3] = (byte)((xPos & 0xff00) >> 8);
                        sequence[4] = (byte)yPos;
                        sequence[5] = (byte)((yPos & 0xff00) >> 8);
                    }
                    else
                    {
                        sequence = new byte[4];
                        sequence[0] = ConstDescription.ESC;
                        sequence[1] = 0x42;
                        sequence[2] = (byte)xPos;
                        sequence[3] = (byte)yPos;
                    }
                    break;
                case Orientation.Text:
                    sequence = new byte[4];
                    sequence[0] = ConstDescription.ESC;
                    sequence[1] = 0x41;

                    // The buffer is already allocated, but the range check throws before any
                    // coordinate is written; negative values pass this check and are cast to
                    // bytes.
                    if (xPos > 255 || yPos > 255)
                        throw new ArgumentOutOfRangeException("Locate: coordinates are out of range. Valid values 0-255");
                    sequence[2] = (byte)xPos;
                    sequence[3] = (byte)yPos;
                    break;
            }

            _logger.Debug("Locate calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// The third byte is 1 when the clear key may unlock and 0 otherwise.
        /// </summary>
        public virtual ICommand Lock(bool unlockWithClearKey)
        {
            _logger.Debug("Lock start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("Lock: unlockWithClearKey:{0}", unlockWithClearKey);
            }
            byte[] sequence = new byte[3];

            sequence[0] = ConstDescription.ESC;
            sequence[1] = 0x56;
            sequence[2] = (unlockWithClearKey) ? (byte)1 : (byte)0;

            _logger.Debug("Lock calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// Uses Encoding.Default for the text to repeat.
        /// </summary>
        public virtual ICommand RepeatSequence(string textToRepeat, int count)
        {
            _logger.Debug("RepeatSequence calls RepeatSequence");
            return RepeatSequence(textToRepeat, count, Encoding.Default);
        }

        public virtual ICommand RepeatSequence(string textToRepeat, int count, Encoding encoding)
        {
            _logger.Debug("RepeatSequence start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("RepeatSequence: textToRepeat:{0} count:{1} encoding:{2}", textToRepeat, count, encoding);
            }
            byte[] a = encoding.GetBytes(textToRepeat);
            byte[] sequence = new byte[4 + a.Length];

            sequence[0] = ConstDescription.ESC;
            sequence[1] = 0x57;
            // The repeat count and the encoded length are each cast to one byte, so values above
            // 255 keep only their low 8 bits.
            sequence[2] = (byte)count;
            sequence[3] = (byte)a.Length;

            Buffer.BlockCopy(a, 0, sequence, 4, a.Length);

            _logger.Debug("RepeatSequence calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// Text scrolling is one command with a line count. Graphic scrolling has no count byte, so
        /// the two-byte ESC command is written once for each line.
        /// </summary>
        public virtual ICommand Scroll(bool scrollUp, int lines, Orientation mode)
        {
            _logger.Debug("Scroll start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("Scroll: scrollUp:{0} lines:{1} mode:{2}", scrollUp, lines, mode);
            }
            byte[] sequence;

            if (mode == Orientation.Text)
            {
                byte textScroll = (scrollUp) ? (byte)0x4e : (byte)0x4f;

                sequence = new byte[3];
                sequence[0] = ConstDescription.ESC;
                sequence[1] = textScroll;
                sequence[2] = (byte)lines;
            }
            else
            {
                byte graphicScroll = (scrollUp) ? (byte)0x44 : (byte)0x45;

                // For 3 lines this builds six bytes, ESC op ESC op ESC op; 0 lines gives an empty
                // array, and a negative count makes the array allocation throw OverflowException.
                sequence = new byte[2 * lines];
                for (int i = 0; i < sequence.Length; )
                {
                    sequence[i++] = ConstDescription.ESC;
                    sequence[i++] = graphicScroll;
                }
            }

            _logger.Debug("Scroll calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// Only fonts 0 and 1 are accepted; anything else is logged as an error and thrown as
        /// ArgumentOutOfRangeException, and no sequence is built.
        /// </summary>
        public virtual ICommand SelectFont(int fontNumber)
        {
            _logger.Debug("SelectFont start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("SelectFont: fontNumber:{0}", fontNumber);
            }
            byte[] sequence;

            if ((fontNumber == 1) || (fontNumber == 0))
            {
                sequence = new byte[3];
                sequence[0] = ConstDescription.ESC;
                sequence[1] = 0x4a;
                sequence[2] = (byte)fontNumber;

                _logger.Debug("SelectFont calls SendSequence");
                return this.SendSequence(sequence);
            }
            else
            {
                var e = new ArgumentOutOfRangeException("SelectFont number is invalid: Valid values 0 or 1");
                _logger.ErrorException("SelectFont", e);
                throw e;
            }
        }
        #endregion

        /// <summary>
        /// Delegates with both borders 0, so the sequence still carries the two border bytes.
        /// </summary>
        public virtual ICommand SetTextProperties(bool enableAutoScroll, bool enableXWrapAlign, bool enableYWrapAlign)
        {
            _logger.Debug("SelectFont calls SetTextProperties");
            return SetTextProperties(enableAutoScroll, enableXWrapAlign, enableYWrapAlign, 0, 0);
        }

        /// <summary>
        /// This range check is repeated in the three-argument overload; it then asks for the reader
        /// to be enabled with clear-key activation off.
        /// </summary>
        public virtual ICommand EnableCardReader(int timeout)
        {
            if (timeout >= 0 && timeout <= 60)
            {
                _logger.Debug("EnableCardReader calls EnableCardReader");
                return EnableCardReader(timeout, false, true);
            }
            else
            {
                var e = new ArgumentOutOfRangeException("EnableCardReader timeout out of range. Valid  values 0 - 60");
                _logger.ErrorException("EnableCardReader", e);
                throw e;
            }
        }

        public virtual ICommand EnableCardReader(int timeout, bool clearKeyActivationEnabled, bool enableCardReader)
        {
            _logger.Debug("EnableCardReader start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("EnableCardReader: timeout:{0} clearKeyActivationEnabled:{1} enableCardReader:{2}", timeout, clearKeyActivationEnabled, enableCardReader);
            }
            byte[] sequence;

            // The limit of 60 keeps the timeout inside bits 0-5, so it cannot collide with the
            // flag bits ORed in below.
            if (timeout >= 0 && timeout <= 60)
            {
                sequence = new byte[3];

                sequence[0] = ConstDescription.ESC;
                sequence[1] = 0x21;

                // Bit 6 turns on clear-key activation and bit 7 enables the reader: timeout 30
                // with both flags gives 0x1E | 0xC0 = 0xDE.
                if (clearKeyActivationEnabled)
                    timeout |= 0x40;
                if (enableCardReader)
                    timeout |= 0x80;
                sequence[2] = (byte)timeout;

                _logger.Debug("EnableCardReader calls SendSequence");
                return this.SendSequence(sequence);
            }
            else
            {
                var e = new ArgumentOutOfRangeException("EnableCardReader timeout out of range. Valid  values 0 - 60");
                _logger.ErrorException("EnableCardReader", e);
                throw e;
            }
        }

        /// <summary>
        /// Fixed two-byte command ESC 0x28, with no arguments.
        /// </summary>
        public virtual ICommand EnablePowerOff()
        {
            byte[] sequence = new byte[2];

            sequence[0] = ConstDescription.ESC;
            sequence[1] = 0x28;

            _logger.Debug("EnablePowerOff calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// Fixed two-byte command ESC 0x20, with no arguments.
        /// </summary>
        public virtual ICommand EuroCurrencySymbol()
        {
            byte[] sequence = new byte[2];

            sequence[0] = ConstDescription.ESC;
            sequence[1] = 0x20;

            _logger.Debug("EuroCurrencySymbol calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// All three values are checked before anything is built: start and nLines must be 0-7, and
        /// move must be -7 to 7, with the sign giving the direction.
        /// </summary>
        public virtual ICommand PartScroll(int start, int nLines, int move)
        {
            _logger.Debug("PartScroll start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("PartScroll: start:{0} nLines:{1} move:{2}", start, nLines, move);
            }
            byte[] sequence;

            if (start > 7 || start < 0 ||
                nLines > 7 || nLines < 0 ||
                move > 7 || move < -7)
            {
                var e = new ArgumentOutOfRangeException("PartScroll parameters are out of range");
                _logger.ErrorException("PartScroll", e);
                throw e;
            }

            sequence = new byte[5];

            sequence[0] = ConstDescription.ESC;
            sequence[1] = 0x22;
            sequence[2] = (byte)start;
            sequence[3] = (byte)nLines;
            // A negative move is sent as its two's-complement byte: -3 becomes 0xFD, and 3 stays
            // 0x03.
            sequence[4] = (byte)Convert.ToSByte(move);

            _logger.Debug("PartScroll calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// The line must be 0-7; anything else is logged and thrown as ArgumentOutOfRangeException.
        /// </summary>
        public virtual ICommand ToggleLine(int line)
        {
            _logger.Debug("ToggleLine start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("ToggleLine: line:{0}", line);
            }
            byte[] sequence;

            if (line < 8 && line >= 0)
            {
                sequence = new byte[3];
                sequence[0] = ConstDescription.ESC;
                sequence[1] = 0x24;
                sequence[2] = (byte)line;
            }
            else
            {
                var e = new ArgumentOutOfRangeException("ToggleLine line out of valid range. Valid values: 0-7");
                _logger.ErrorException("ToggleLine", e);
                throw e;
            }

            _logger.Debug("ToggleLine calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// Packs three flags into one mode byte: auto scroll in bit 0, X wrap/align in bit 1, Y
        /// wrap/align in bit 2. The border values follow as single bytes, cut to their low 8 bits.
        /// </summary>
        public virtual ICommand SetTextProperties(bool enableAutoScroll, bool enableXWrapAlign, bool enableYWrapAlign, int xBorder, int yBorder)
        {
            _logger.Debug("SetTextProperties start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("SetTextProperties: enableAutoScroll:{0} enableXWrapAlign:{1} enableYWrapAlign:{2} xBorder:{3} yBorder:{4}", enableAutoScroll, enableXWrapAlign, enableYWrapAlign, xBorder, yBorder);
            }
            byte[] sequence = new byte[5];

            sequence[0] = ConstDescription.ESC;
            sequence[1] = 0x50;
            // Because mode starts at 0, the AND masks for false flags change nothing; true, false,
            // true gives 5.
            byte mode = 0;
            mode = (enableAutoScroll) ? (byte)(mode | 1) : (byte)(mode & 0xfe);
            mode = (enableXWrapAlign) ? (byte)(mode | 2) : (byte)(mode & 0xfd);
            mode = (enableYWrapAlign) ? (byte)(mode | 4) : (byte)(mode & 0xfb);
            sequence[2] = mode;
            sequence[3] = (byte)xBorder;
            sequence[4] = (byte)yBorder;

            _logger.Debug("SetTextProperties calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// The delay value is passed through unchanged as one byte after ESC 0x72.
        /// </summary>
        public virtual ICommand Delay(byte time)
        {
            _logger.Debug("Delay start");
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("Delay: time:{0}", time);
            }
            byte[] sequence = new byte[3];

            sequence[0] = ConstDescription.ESC;
            sequence[1] = 0x72;
            sequence[2] = time;

            _logger.Debug("Delay calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// Fixed two-byte command ESC 0x88, with no arguments.
        /// </summary>
        public virtual ICommand RamdiskFormat()
        {
            byte[] sequence = new byte[2];

            sequence[0] = ConstDescription.ESC;
            sequence[1] = 0x88;

            _logger.Debug("RamdiskFormat calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// The type byte is passed through unchanged after ESC 0x98.
        /// </summary>
        public virtual ICommand GetInfo(byte type)
        {
            byte[] sequence = new byte[3];

            sequence[0] = ConstDescription.ESC;
            sequence[1] = 0x98;
            sequence[2] = type;

            _logger.Debug("GetInfo calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// All four values are cast to single bytes, so each is sent as its low 8 bits only.
        /// </summary>
        public virtual ICommand SetWindow(int x, int y, int width, int height)
        {
            byte[] sequence = new byte[6];

            sequence[0] = ConstDescription.ESC;
            sequence[1] = 0x61;
            sequence[2] = (byte)x;
            sequence[3] = (byte)y;
            sequence[4] = (byte)width;
            sequence[5] = (byte)height;

            _logger.Debug("SetWindow calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// The zoom value is cast to one byte, so only its low 8 bits are sent.
        /// </summary>
        public virtual ICommand SetTextZoom(int zoom)
        {
            byte[] sequence = new byte[3];

            sequence[0] = ConstDescription.ESC;
            sequence[1] = 0x65;
            sequence[2] = (byte)zoom;

            _logger.Debug("SetTextZoom calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// Shares opcode 0xB4 with SleepTimeout (sub-byte 0x01) and PowerButton (sub-byte 0x02);
        /// the third byte picks the sub-command, here 0x00 with the macro number after it.
        /// </summary>
        public virtual ICommand AutoExecMacro(byte number)
        {
            byte[] sequence = new byte[4];

            sequence[0] = ConstDescription.ESC;
            sequence[1] = 0xb4;
            sequence[2] = 0x00;
            sequence[3] = number;

            _logger.Debug("AutoExecMacro calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// Sub-command 0x02 of opcode 0xB4; full power-off sends 0x00, and otherwise 0x01 is sent.
        /// </summary>
        public virtual ICommand PowerButton(bool fullPowerOff)
        {
            byte[] sequence = new byte[4];

            sequence[0] = ConstDescription.ESC;
            sequence[1] = 0xb4;
            sequence[2] = 0x02;
            sequence[3] = (fullPowerOff) ? (byte)0x00 : (byte)0x01;

            _logger.Debug("PowerButton calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// The PowerOff mode enum value is sent directly as the third byte.
        /// </summary>
        public virtual ICommand PowerOff(PowerOffMode mode)
        {
            byte[] sequence = new byte[3];

            sequence[0] = ConstDescription.ESC;
            sequence[1] = 0xa6;
            sequence[2] = (byte)mode;

            _logger.Debug("PowerOff calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// Sub-command 0x01 of opcode 0xB4, with a 16-bit value sent low byte first.
        /// </summary>
        public virtual ICommand SleepTimeout(int msTimeout)
        {
            // Positive inputs are divided by 100 with truncation, and any positive input under 100
            // is raised to 1 so it does not become 0: 50 gives 1 and 250 gives 2. Zero and
            // negative inputs are left as they are.
            if (msTimeout > 0)
            {
                if (msTimeout < 100)
                {
                    msTimeout = 1;
                }
                else
                {
                    msTimeout = msTimeout / 100;
                }
            }
            byte[] sequence = new byte[5];

            sequence[0] = ConstDescription.ESC;
            sequence[1] = 0xb4;
            sequence[2] = 0x01;
            // 25600 becomes 256 and is sent as 0x00, 0x01; anything above 65535 after the division
            // loses its upper bits to the masks.
            sequence[3] = (byte)(msTimeout & 0xff);
            sequence[4] = (byte)((msTimeout & 0xff00) >> 8);

            _logger.Debug("SleepTimeout calls SendSequence");
            return this.SendSequence(sequence);
        }

        /// <summary>
        /// Packs eleven font settings into three attribute bytes after ESC 0x84. The colour, mode,
        /// font type and multiplier arguments are each expected to fit in two bits, since larger
        /// values would spill into the neighbouring field.
        /// </summary>
        public virtual ICommand FontProperty(byte forecolor, byte backcolor, byte overwrite_mode, bool prop_mode, byte font_type, byte font_height, byte font_width, bool blinking, bool wrapping, bool use_downloaded_file, bool auto_crlf)
        {
            byte[] sequence = new byte[5];

            sequence[0] = ConstDescription.ESC;
            sequence[1] = 0x84;
            // Bits 0-1 hold forecolor, bits 2-3 backcolor, bits 4-5 overwrite mode and bit 6
            // proportional mode. Black on white with xor and proportional mode on gives 0x40 |
            // 0x10 | 0x00 | 0x01 = 0x51.
            sequence[2] = (byte)(
                ((((((byte)((prop_mode == true) ? (byte)0x01 : (byte)0x00) << 2) | overwrite_mode) << 2) | backcolor) << 2) | forecolor
            );

            // Bits 0-1 hold font type, bits 2-3 height multiplier, bits 4-5 width multiplier, bit
            // 6 blinking and bit 7 wrapping; shift binds tighter than OR, so font_type is added
            // after the last shift.
            sequence[3] = (byte)(
                (((((((byte)((wrapping == true) ? (byte)0x01 : (byte)0x00) << 1) | ((blinking == true) ? (byte)0x01 : (byte)0x00)) << 2) | font_width) << 2) | font_height) << 2 | font_type);
            // Only bit 1 (downloaded font file) and bit 2 (automatic CR/LF) are used in the last
            // byte; all its other bits stay 0.
            sequence[4] = (byte)(((auto_crlf == true) ? 0x04 : 0x00) | ((use_downloaded_file == true) ? (byte)0x02 : (byte)0x00));

            _logger.Debug("FontProperty calls SendSequence");
            return this.SendSequence(sequence);
        }
    }
}

/*
 * Turns belt printer operations into byte frames and hands each to the shared CommandBuilder's
 * SendSequence, returning the resulting command. Every frame has the same shape: two fixed prefix
 * bytes, a command byte, a byte giving the payload length, then the payload; Open is the one frame
 * whose second byte differs. Multi-byte numbers go least significant byte first, and every
 * narrowing cast to byte keeps only the low 8 bits, so larger values wrap rather than fail. The
 * builder holds no state beyond the base builder reference.
 */
using System;
using System.Text;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.RalraRia.Classic.BeltPrinter
{
	internal class BeltPrinterCommandBuilder : IBeltPrinterCommands
    {
        static NLog.Logger _logger
            = NLog.LogManager.GetLogger("GALVONIA.WelraNor.RalraRia.Classic.BeltPrinter.BeltPrinterCommandBuilder");

		/// <summary>
		/// Shared base builder; both helpers below only forward to it.
		/// </summary>
		private CommandBuilder _baseCmdBuilder;

		internal BeltPrinterCommandBuilder(CommandBuilder baseCmdBuilder)
		{
			_baseCmdBuilder = baseCmdBuilder;
		}

		protected void CommandCreated(ICommand cmd)
		{
			_baseCmdBuilder.CommandCreated(cmd);
		}

		protected ICommand SendSequence(byte[] data)
		{
			return _baseCmdBuilder.SendSequence(data);
		}

        #region public methods for Belt Printer commands

        /// <summary>
        /// Fixed frame with a two-byte zero payload; no argument alters it.
        /// </summary>
        public ICommand Open()
        {
            byte[] cmd = new byte[6];

            cmd[0]= 0x1B;
            cmd[1]= 0xAE;
            cmd[2]= 0x00;
            cmd[3]= 0x02;
            cmd[4]= 0x00;
            cmd[5]= 0x00;

            return SendSequence(cmd);
        }

        /// <summary>
        /// Header only, with payload length 0.
        /// </summary>
        public ICommand ClearBuffer()
        {
            byte[] cmd = new byte[4];

            cmd[0]= 0x1B;
            cmd[1]= 0xAF;
            cmd[2]= 0x01;
            cmd[3]= 0x00;

            return SendSequence(cmd);
        }

        /// <summary>
        /// Example: MarkerFeed(300) puts 0x2C then 0x01 in the two payload bytes; values above
        /// 65535 lose their upper bits.
        /// </summary>
        public ICommand MarkerFeed(int feedAfterMarker)
        {
            byte[] cmd = new byte[6];

            cmd[0]= 0x1B;
            cmd[1]= 0xAF;
            cmd[2]= 0x22;
            cmd[3]= 0x02;
            cmd[4]= (byte)(feedAfterMarker      & 0xFF);
            cmd[5]= (byte)((feedAfterMarker >>8)& 0xFF);

            return SendSequence(cmd);
        }

        public ICommand PaperFeed(int increments)
        {
            byte[] cmd = new byte[6];

            cmd[0]= 0x1B;
            cmd[1]= 0xAF;
            cmd[2]= 0x1B;
            cmd[3]= 0x02;
            cmd[4]= (byte)(increments      & 0xFF);
            cmd[5]= (byte)((increments >>8)& 0xFF);

            return SendSequence(cmd);
        }

        /// <summary>
        /// Payload is fixed at 8 bytes: paperMode and the low byte of feedDistanceFromMarker, with
        /// the other six bytes zero.
        /// </summary>
        public ICommand PrintModeSetup(PaperMode paperMode, int feedDistanceFromMarker)
        {
            byte[] cmd = new byte[12];

            cmd[0]= 0x1B;
            cmd[1]= 0xAF;
            cmd[2]= 0x09;
            cmd[3]= 0x08;
            cmd[4]= (byte)paperMode;
            cmd[5]= 0x00;
            cmd[6]= (byte)feedDistanceFromMarker;
            cmd[7]= 0x00;
            cmd[8]= 0x00;
            cmd[9]= 0x00;
            cmd[10]=0x00;
            cmd[11]=0x00;

            return SendSequence(cmd);
        }

        public ICommand PrintOutJob(string infoText, string buttonText, Encoding encoding)
        {
            // Payload is both encoded strings plus a zero terminator after each. Example: "AB" and
            // "OK" in ASCII give dataLength 6 and the frame 1B AF 02 06 'A' 'B' 00 'O' 'K' 00.
            int dataLength = encoding.GetByteCount(infoText) + encoding.GetByteCount(buttonText) + 2;
            byte[] cmd = new byte[dataLength + 4];
            cmd[0]= 0x1B;
            cmd[1]= 0xAF;
            cmd[2]= 0x02;                   
            cmd[3]= (byte)dataLength;   

            byte[] text = encoding.GetBytes(infoText);
            text.CopyTo(cmd, 4);
            int pos = 4 + text.Length;
            cmd[pos++]= 0x00;
            text = encoding.GetBytes(buttonText);
            text.CopyTo(cmd, pos);
            cmd[pos + text.Length] = 0x00;
            return SendSequence(cmd);
        }

        /// <summary>
        /// leftBorder is sent as two little-endian bytes and imageNr as a single byte; the other
        /// payload bytes stay zero.
        /// </summary>
        public ICommand PrintStoredImage(int leftBorder, int imageNr)
        {
            byte[] cmd = new byte[10];
            cmd[0]= 0x1B;
            cmd[1]= 0xAF;
            cmd[2]= 0x19;
            cmd[3]= 0x06;
            cmd[4]= 0x00;                   
            cmd[5]= (byte)((leftBorder) & 0xFF);
            cmd[6]= (byte)((leftBorder >> 8) & 0xFF);
            cmd[7]= 0x00;
            cmd[8]= 0x00;
            cmd[9]= (byte)imageNr;           

            return SendSequence(cmd);
        }

        public ICommand PrintText(string text, Encoding encoding)
        {
            byte[] cmd = new byte[encoding.GetByteCount(text) + 4];
            cmd[0]= 0x1B;
            cmd[1]= 0xAF;
            cmd[2]= 0x03;
            cmd[3]= (byte)(cmd.Length - 4);

            encoding.GetBytes(text).CopyTo(cmd, 4);

            // The limit covers the whole frame, header included: 234 encoded text bytes give 238
            // and pass, 235 throw. It counts bytes, not characters, so a multi-byte encoding fits
            // fewer characters.
            if(cmd.Length > 238)
            {
                string msg = string.Format("The maximum text length is {0} character. Your text had a length of {1} character."
                    , 238, cmd.Length);
                _logger.Error(msg);
                throw new ArgumentOutOfRangeException("Text length", msg);
            }

            return SendSequence(cmd);
        }

        /// <summary>
        /// Payload is a flag byte (0 for a static file, 1 otherwise) and the first four ASCII
        /// characters of fileName; names shorter than four characters make Substring throw, and the
        /// length byte, fileName.Length + 1, matches the 5-byte payload for a four-character name.
        /// </summary>
        public ICommand ReadBuffer(bool staticFile, string fileName)
        {
            byte[] cmd = new byte[9];
            cmd[0]= 0x1B;
            cmd[1]= 0xAF;
            cmd[2]= 0x81;
            cmd[3]= (byte)(fileName.Length + 1);
            cmd[4]= (byte)(staticFile ? 0x00 : 0x01);
            Encoding.ASCII.GetBytes(fileName.Substring(0, 4)).CopyTo(cmd, 5);
            return SendSequence(cmd);
        }

        /// <summary>
        /// Ten payload bytes: little-endian leftBorder, two zero bytes, then width, height, font,
        /// rotation and spacing as one byte each, and a trailing zero.
        /// </summary>
        public ICommand SelectFont(int leftBorder, TextSize textWith, TextSize textHeight, 
            Font fontType, Rotation rotation, int spacingDonts)
        {
            byte[] cmd = new byte[14];
            cmd[0]= 0x1B;
            cmd[1]= 0xAF;
            cmd[2]= 0x05;
            cmd[3]= 0x0A;
            cmd[4]= (byte)((leftBorder) & 0xFF);
            cmd[5]= (byte)((leftBorder >> 8) & 0xFF);

            cmd[6]= 0x00;
            cmd[7]= 0x00;
            cmd[8]= (byte)textWith;
            cmd[9]= (byte)textHeight;
            cmd[10]= (byte)fontType;
            cmd[11]= (byte)rotation;
            cmd[12]= (byte)spacingDonts;
            cmd[13]= 0x00;

            return SendSequence(cmd);
        }

        /// <summary>
        /// More than 10 tabs throw before anything is built; each position is truncated to one
        /// byte. Example: SetTabs(8, 16) gives 1B AF 83 02 08 10, and no arguments give a 4-byte
        /// frame with length 0.
        /// </summary>
        public ICommand SetTabs(params int[] tabPositions)
        {
            if(tabPositions.Length > 10)
            {
                throw new ArgumentOutOfRangeException(
                    "you can only specify up to 10 tab positions for " +
                    "the belt printer");
            }
            byte[] cmd = new byte[tabPositions.Length + 4];
            cmd[0] = 0x1B;
            cmd[1] = 0xAF;
            cmd[2] = 0x83;
            cmd[3] = (byte)(tabPositions.Length);

            for(int i = 0; i < tabPositions.Length; i++)
            {
                cmd[i + 4] = (byte)tabPositions[i];
            }
            return SendSequence(cmd);
        }

        /// <summary>
        /// Same layout and file-name rules as ReadBuffer; only the command byte differs.
        /// </summary>
        public ICommand WriteBuffer(bool staticFile, string fileName)
        {
            byte[] cmd = new byte[9];
            cmd[0]= 0x1B;
            cmd[1]= 0xAF;
            cmd[2]= 0x82;
            cmd[3]= (byte)(fileName.Length + 1);
            cmd[4]= (byte)(staticFile ? 0x00 : 0x01);
            Encoding.ASCII.GetBytes(fileName.Substring(0, 4)).CopyTo(cmd, 5);
            return SendSequence(cmd);
        }
        #endregion public methods for Belt Printer commands
	}
}

/*
 * Encodes the six-byte command that opens a classic line list file: ESC, an opcode choosing
 * dynamic (0x8D) or static (0x85), and the file name as four ASCII bytes. Raw bytes can also be
 * parsed back into the dynamic flag and the name.
 */
using System;
using System.Collections.Generic;
using System.Text;
using GALVONIA.WelraNor.ProtocolLayer;

namespace GALVONIA.WelraNor.RalraRia.Classic.List
{
    class ListFileOpenCommandImpl : CommandImpl, IListFileOpenCommand
    {
        #region Field

        private bool _bIsDynamic;
        private string _fileName;

        #endregion
        #region Construction

        public ListFileOpenCommandImpl(bool bDynamic, string fileName) : base()
        {
            // Assigned through the properties so the four-character check on the name also applies
            // at construction.
            IsDynamic = bDynamic;
            FileName = fileName;
        }


        #endregion
        #region Presentation Member
        public override bool Sensitive
        {
            get
            {
                return false;
            }
            set
            {
            }
        }
        #endregion
        #region IListFileOpen Member

        public bool IsDynamic
        {
            get
            {
                return _bIsDynamic;
            }
            set
            {
                _bIsDynamic = value;
            }
        }

        public string FileName
        {
            get
            {
                return _fileName;
            }
            set
            {
                // A null name throws on the Length access; only a length of exactly four passes,
                // matching the four bytes copied into RawData.
                if (value.Length != 4)
                    throw new ArgumentException("Classic Line list file names must be 4 characters (ASCII) long. A length of " + value.Length.ToString() + " is not supported.", "FileName");
                _fileName = value;
            }
        }
        #endregion

        #region IData Member

        public byte[] RawData
        {
            get
            {
                byte[] data = new byte[6];
                data[0] = 0x1B;
                if (IsDynamic)
                    data[1] = 0x8D;
                else
                    data[1] = 0x85;

                // ASCII encoding yields one byte per character, so the four-character name fills
                // bytes 2–5 exactly; non-ASCII characters become '?'.
                Buffer.BlockCopy(Encoding.ASCII.GetBytes(FileName), 0, data, 2, 4);
                return data;
            }
            set
            {
                if (value.Length != 6)
                    throw new ArgumentOutOfRangeException("A listfile open command has always exactly 6 bytes!");
                if (value[0] != 0x1B)
                    throw new ArgumentException("Only ESC-Sequences are allowed!");
                // Both 0x8D and 0xBC are read as dynamic and every other opcode as static. The
                // getter writes only 0x8D or 0x85, so a parsed 0xBC comes back out as 0x8D.
                if (value[1] == 0x8D || value[1] == 0xBC)
                    IsDynamic = true;
                else
                    IsDynamic = false;

                // Goes through the FileName setter; four ASCII bytes always decode to four
                // characters, so the length check passes.
                FileName = Encoding.ASCII.GetString(value, 2, 4);
            }
        }

        public int RawDataLength
        {
            get
            {
                return 6;
            }
        }

        #endregion
    }
}

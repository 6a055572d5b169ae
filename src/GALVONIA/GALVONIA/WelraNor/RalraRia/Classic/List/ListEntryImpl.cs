/*
 * Builds the bytes of one line list entry from its text and an optional link to another list file,
 * to a macro, or to both. The parent list set through List supplies the text encoding.
 * RawDataLength and RawData work out the same layout separately: the encoded text, then a 0x03
 * byte and a flag byte when any link is set, then the 4-character list file name, then the macro
 * number byte, and last a 0x0D. Setting LinkedListFileName or LinkedMacroNumber also switches the
 * matching Is*Linked flag.
 */
using System;
using System.Collections.Generic;
using System.Text;
using GALVONIA.WelraNor.Serialization;
using System.Xml;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.RalraRia.Classic.List
{
    class ListEntryImpl : IListEntry
    {

        private ListEntryFlags _flags;
        private int _defaultParam;
        private int _maxParam;
        private int _minParam;
        private string _text;
        private bool _isListLinked = false;
        private string _linkedFileName;
        private bool _isMacroLinked = false;
        /// <summary>
        /// Starts at -1, a value the setter never stores; clearing a link through the setter stores
        /// 0 instead.
        /// </summary>
        private int _linkedMacroNumber = -1;
        private OMListEntry _entryType;
        /// <summary>
        /// Must be set before RawData or RawDataLength is read, because both read its TextEncoding.
        /// </summary>
        private IOMList _parentList;

        #region protocol.Presentation Member
        /// <summary>
        /// Always reports false and ignores assignments, so an entry is never marked sensitive.
        /// </summary>
        public bool Sensitive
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

        #region IData Member

        public byte[] RawData
        {
            get
            {
                Encoding textEncoding = List.TextEncoding;

                // The buffer is sized by RawDataLength, so both must follow the same layout.
                // Example: text "Ab" in ASCII linked to macro 5 gives 2+1+2+1 = 6 bytes: 'A', 'b',
                // 0x03, 0x02, 0x05, 0x0D.
                byte[] data = new byte[RawDataLength];
                // idx starts at the end of the encoded text and is the next write position for
                // each later step.
                int idx = textEncoding.GetByteCount(Text);
                Buffer.BlockCopy(textEncoding.GetBytes(Text), 0, data, 0, idx);
                if (IsListLinked || IsMacroLinked)
                {
                    // The 0x03 byte comes first, and the flag byte follows it once for both link
                    // kinds together.
                    data[idx++] = 0x03;
                    byte bFlags = 0x00;
                    // Macro link sets bit 0x02 and list link sets bit 0x04, so an entry with both
                    // links writes 0x06.
                    if (IsMacroLinked)
                        bFlags |= 0x02;
                    if (IsListLinked)
                        bFlags |= 0x04;
                    data[idx++] = bFlags;
                }
                if (IsListLinked)
                {
                    // Exactly 4 bytes are copied. The setter only accepts 4-character names, and
                    // ASCII encoding turns each character into one byte.
                    Buffer.BlockCopy(Encoding.ASCII.GetBytes(LinkedListFileName), 0, data, idx, 4);
                    idx += 4;
                }
                // The macro byte follows the list name when both links are set.
                if (IsMacroLinked)
                {
                    // Only the low byte is written; the setter keeps the value within 1 to 255, so
                    // nothing is lost.
                    data[idx++] = (byte)(LinkedMacroNumber & 0xFF);
                }
                // Carriage return
                data[idx++] = 0x0D;
                return data;
            }
            set
            {
                throw new Exception("Not yet implemented");
            }
        }

        public int RawDataLength
        {
            get
            {
                Encoding textEncoding = List.TextEncoding;

                // The +1 is for the closing 0x0D byte.
                int length = textEncoding.GetByteCount(Text) + 1;
                // These additions must match the writes in RawData: 2 for the marker and flag
                // bytes, 4 for the file name, 1 for the macro byte.
                if (IsListLinked || IsMacroLinked)
                    length += 2;
                if (IsListLinked)
                    length += 4;
                if (IsMacroLinked)
                    length += 1;
                return length;
            }
        }

        #endregion
        #region IListEntry Member

        /// <summary>
        /// Gets or sets the entry text.
        /// </summary>
        /// <remarks>
        /// In general the first byte of the given text will be used
        /// to create the list entry type. But if a list macro, list link or special entry 
        /// is given, this first byte will be ignored. For details of this concept see the Line Lists V6
        /// OM_CShell Programmers Guide .
        /// </remarks>
        public string Text
        {
            get
            {
                return _text;
            }
            set
            {
                _text = value;
            }
        }

        public bool IsListLinked
        {
            get
            {
                return _isListLinked;
            }
            set
            {
                _isListLinked = value;
            }
        }

        public bool IsMacroLinked
        {
            get
            {
                return _isMacroLinked;
            }
            set
            {
                _isMacroLinked = value;
            }
        }

        public string LinkedListFileName
        {
            get
            {
                return _linkedFileName;
            }
            set
            {
                // An empty string clears the list link. Any other length except 4 throws, and a
                // 4-character name sets the link on.
                if (value == "")
                {
                    _linkedFileName = "";
                    IsListLinked = false;
                }
                else if (value.Length != 4)
                    throw new ArgumentOutOfRangeException("A filename must be exactly 4 characters long!");
                else
                {
                    _linkedFileName = value;
                    IsListLinked = true;
                }
            }
        }

        public int LinkedMacroNumber
        {
            get
            {
                return _linkedMacroNumber;
            }
            set
            {
                // Zero clears the macro link, 1 to 255 sets it, and every other value throws.
                if (value == 0)
                {
                    _linkedMacroNumber = 0;
                    IsMacroLinked = false;
                }
                else if (value < 1 || value > 255)
                    throw new ArgumentOutOfRangeException("Macro number is outside the allowed range (1 to 190 or 1 to 255 - depending on the set sysmode)!");
                else
                {
                    _linkedMacroNumber = value;
                    IsMacroLinked = true;
                }
            }
        }

        /// <summary>
        /// Returns a reference to a parent line List instance.
        /// </summary>
        public IOMList List
        {
            get
            {
                return _parentList;
            }
            set
            {
                _parentList = value;
            }
        }

        /// <summary>
        /// Not yet implemented.
        /// </summary>
        public int MaxParam
        {
            get
            {
                return _maxParam;
            }
            set
            {
                _maxParam = value;
                throw new NotSupportedException();
            }
        }

        /// <summary>
        /// Not yet implemented.
        /// </summary>
        public int MinParam
        {
            get
            {
                return _minParam;
            }
            set
            {
                _minParam = value;
                throw new NotSupportedException();
            }
        }

        /// <summary>
        /// Not yet implemented.
        /// </summary>
        public int DefaultParam
        {
            get
            {
                return _defaultParam;
            }
            set
            {
                _defaultParam = value;
                throw new NotSupportedException();
            }
        }

        /// <summary>
        /// Not yet implemented.
        /// </summary>
        public OMListEntry Type
        {
            get
            {
                return _entryType;
            }
            set
            {
                _entryType = value;
                throw new NotSupportedException();
            }
        }

        /// <summary>
        /// Not yet implemented.
        /// </summary>
        public ListEntryFlags Flags
        {
            get
            {
                return _flags;
            }
            set
            {
                _flags = value;
                throw new NotSupportedException();
            }
        }
        #endregion
        #region ISerialization Member
        public System.Xml.XmlElement ToXmlNode(bool bEncodeBinToBase64)
        {
            throw new Exception("Not yet implemented");
        }

        public bool InitFromXmlNode(System.Xml.XmlElement node)
        {
            throw new Exception("Not yet implemented");
        }
        #endregion
    }
}

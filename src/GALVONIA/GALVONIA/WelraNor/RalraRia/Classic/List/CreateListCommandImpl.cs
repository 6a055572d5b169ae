/*
 * Represents a whole line list as a command list with a fixed frame. Item 0 is a nested list
 * holding the file-open command, the list-type command and the header entry; the last item is the
 * two-byte close sequence; every entry added later is inserted between them. File name, header
 * text, dynamic flag and list type are passed straight through to those header commands, so
 * changing them after construction changes what the list sends.
 */
using System;
using System.Collections.Generic;
using System.Text;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.RalraRia.Classic.List
{
    class CreateListCommandImpl : CommandListImpl, IOMList
    {
        #region Fields

        /// <summary>
        /// Stored and exposed through TextEncoding; nothing else in this class reads it.
        /// </summary>
        private Encoding _textEncoding;
        private IListFileOpenCommand _listFileOpenCmd;
        private ISetListTypeCommand _listTypeCommand;
        private IListEntry _listHeaderEntry;

        #endregion

        #region Construction & Destruction

        public CreateListCommandImpl(bool bDynamic, string fileName, string headerText, Encoding textEncoding)
            : base()
        {
            _textEncoding = textEncoding;

            // The file-open command validates the name, so a name that is not exactly four
            // characters long makes the constructor throw before anything is added.
            _listFileOpenCmd = new ListFileOpenCommandImpl(bDynamic, fileName);
            _listHeaderEntry = new ListEntryImpl();
            // The header entry is created and linked before HeaderText is assigned, because the
            // HeaderText setter writes into this entry.
            _listHeaderEntry.List = this;
            // Default creation ist STANDARD
            _listTypeCommand = new SetListTypeCommandImpl(OMList.STANDARD, 0, 0, 0);
            HeaderText = headerText;
            // Create a command list with 3 entries:
            //  1. The creation of the list 

            ICommandList headerCommands = ProtocolFactory.CreateCommandList();
            headerCommands.Add(_listFileOpenCmd);
            headerCommands.Add(_listTypeCommand);
            headerCommands.Add(_listHeaderEntry);

            // The three header commands go in as a single nested item, which keeps the header at
            // index 0 and lets EntryCount subtract just one for it.
            base.Add(headerCommands);
            //  2. The command to close the list
            base.Add(ProtocolFactory.CreateCommand(new byte[]{0x1B, 0x86}));
        }

        private Utils.ICommandList GetHeaderCommands()
        {
            // Relies on the constructor having placed the nested header list at index 0.
            return (Utils.ICommandList)this[0];

        }

        #endregion

        #region IOMList Members

        public int EntryCount
        {
            // Subtracts the header item and the close item; for example, a list with three added
            // entries has Count 5 and EntryCount 3.
            get { return this.Count - 2; }
        }

        protected IListEntry AddListEntry(IListEntry entry)
        {
            // Inserting at Count − 1 puts the entry just before the close sequence, so the close
            // stays last and entries keep the order they were added in.
            int index = this.Count-1;
            entry.List = this;
            base.Insert(index, entry);
            return entry;
        }

        public IListEntry AddListLinkEntry(string text, string listFileName)
        {
            IListEntry entry = new ListEntryImpl();
            entry.Text = text;
            entry.LinkedListFileName = listFileName;
            return AddListEntry(entry);
        }

        public IListEntry AddListLinkEntry(string text, IOMList list)
        {
            IListEntry entry = new ListEntryImpl();
            entry.Text = text;
            // Only the name is copied at this moment, so renaming the other list afterwards does
            // not update this link.
            entry.LinkedListFileName = list.FileName;
            return AddListEntry(entry);
        }

        public IListEntry AddMacroLinkEntry(string text, int macroNumber)
        {
            IListEntry entry = new ListEntryImpl();
            entry.Text = text;
            entry.LinkedMacroNumber = macroNumber;
            return AddListEntry(entry);
        }

        public IListEntry AddSpecialEntry(string text, OMListEntry entryType, ListEntryFlags flags, int minParam, int maxParam, int defaultParam)
        {
            IListEntry entry = new ListEntryImpl();
            entry.Text = text;
            entry.Type = entryType;
            entry.MaxParam = maxParam;
            entry.MinParam = minParam;
            entry.DefaultParam = defaultParam;
            entry.Flags = flags;
            return AddListEntry(entry);
        }

        public IListEntry AddTextEntry(string text)
        {
            IListEntry entry = new ListEntryImpl();
            entry.Text = text;
            return AddListEntry(entry);
        }

        public string FileName
        {
            get
            {
                return _listFileOpenCmd.FileName;
            }
            set
            {
                _listFileOpenCmd.FileName = value;
            }
        }

        public string HeaderText
        {
            get
            {
                return _listHeaderEntry.Text;
            }
            set
            {
                _listHeaderEntry.Text = value;
            }
        }

        public bool IsDynamic
        {
            get { return _listFileOpenCmd.IsDynamic; }
        }

        public ISetListTypeCommand ListType
        {
            // Returns the instance held in the header commands, so changes to its type, flags or
            // parameters go straight into the list header.
            get { return _listTypeCommand; }
        }

        public Encoding TextEncoding
        {
            get
            {
                return _textEncoding;
            }
            set
            {
                _textEncoding = value;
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

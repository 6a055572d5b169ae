using System;
using System.Collections.Generic;
using System.Drawing;

using GALVONIA.WelraNor.Hermes.Resources;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Utils;
using Image = GALVONIA.WelraNor.Hermes.Resources.Image;


namespace GALVONIA.WelraNor.Hermes.Forms
{
    /// <summary>
    /// A TabWidget is a widget that allows the user to switch between several tabpages.
    /// </summary>
    [WidgetType(WidgetType.TABWIDGET)]
    internal class TabWidget : Widget, IWidgetContainer
    {
        private static NLog.Logger _logger = NLog.LogManager.GetLogger(typeof(TabWidget).ToString());
        internal const byte DefaultTabAreaSize = 20;
        internal const int DefaultWidth = 100;
        internal const int DefaultHeight = 100;

        private GALVONIA.Utils.ObjectChangeMonitor<TabPageCollection> _pages;
        private GALVONIA.Utils.ObjectChangeMonitor<byte> _selectedIndex;
        private GALVONIA.Utils.ObjectChangeMonitor<TabOrientation> _orientation;
        private EventActions _selectedActions;
        private byte tabHeight = DefaultTabAreaSize;

        public event EventHandler SelectedIndexChanged;

        /// <summary>
        /// Creates the TabWidget with an empty tab page collection.
        /// </summary>
        /// <param name="parent">The new TabWidget belongs to this IWidgetContainer parent</param>
        public TabWidget(IWidgetContainer parent)
            : base(parent)
        {
            this._selectedActions = new EventActions(HermesFrontendCommand.RESET_CLICKED_EVENT, HermesFrontendCommand.ADD_CLICKED_EVENT_BLOCK);
            this._pages = new GALVONIA.Utils.ObjectChangeMonitor<TabPageCollection>(OnModifiedObject, new TabPageCollection(this));
            this._selectedIndex = new GALVONIA.Utils.ObjectChangeMonitor<byte>(OnModifiedObject, (byte)0);
            this._orientation = new GALVONIA.Utils.ObjectChangeMonitor<TabOrientation>(OnModifiedObject, TabOrientation.HORIZONTAL);
        }

        /// <summary>
        /// Constructor being called from C#
        /// </summary>
        /// <param name="parent"></param>
        /// <param name="id"></param>
        /// <param name="name"></param>
        internal TabWidget(IWidgetContainer parent, int id, string name)
            : base(parent, id, name)
        {
            this._selectedActions = new EventActions(HermesFrontendCommand.RESET_CLICKED_EVENT, HermesFrontendCommand.ADD_CLICKED_EVENT_BLOCK);
            this._pages = new GALVONIA.Utils.ObjectChangeMonitor<TabPageCollection>(OnModifiedObject, new TabPageCollection(this));
            this._selectedIndex = new GALVONIA.Utils.ObjectChangeMonitor<byte>(OnModifiedObject, (byte)0);
            this._orientation = new GALVONIA.Utils.ObjectChangeMonitor<TabOrientation>(OnModifiedObject, TabOrientation.HORIZONTAL);
        }

        /// <summary>
        /// Gets the initial size of the widget
        /// </summary>
        internal override Size InitialSize
        {
            get { return new Size(DefaultWidth, DefaultHeight); }
        }

        /// <summary>
        /// Sets the object members from resources 
        /// </summary>
        internal override void SetFromResources()
        {
            base.SetFromResources();
            foreach (TabPage page in this.Pages)
                page.SetFromResources();
        }

        /// <summary>
        /// The TabPageCollection of the TabWidget
        /// </summary>
        public TabPageCollection Pages
        {
            get { return this._pages.Value; }
        }

        /// <summary>
        /// The index of the selected tab page. And 255 for no selected tab page.
        /// </summary>
        public int SelectedIndex
        {
            get { return this._selectedIndex.Value; }
            set
            {
                if ((value < this._pages.Value.Count) || (value == 255))
                    this._selectedIndex.Value = (byte)value;

                if (value == 255)
                    this.RemoveSelectTabPageCommand();
                else if (value < this._pages.Value.Count)
                    this.SelectTabPage((byte)value);
                else
                    throw new ArgumentOutOfRangeException("The value " + value + " is not an existing / selectable index in the tab pages. (allowed from 0 to " + this._pages.Value.Count + ")");
            }
        }

        /// <summary>
        /// The orientation of the tab pages. Either TabOrientation.HORIZONTAL or TabOrientation.VERTICAL
        /// </summary>
        public TabOrientation Orientation
        {
            get { return this._orientation.Value; }
            set
            {
                this._orientation.Value = value;
                this.SetOrientation(value);
            }
        }

        /// <summary>
        /// The height of the TabArea.
        /// </summary>
        public byte TabHeight
        {
            get { return this.tabHeight; }
            set
            {
                if (this.tabHeight != value)
                {
                    this.SetTabAreaSize(value);
                    this.tabHeight = value;
                }
            }
        }

        /// <summary>
        /// Calls destroy recursively to all children
        /// </summary>
        public override void Destroy()
        {
            for (int i = Pages.Count - 1; i > -1; i--)
                this.Pages[i].Destroy();

            base.Destroy();
        }

        /// <summary>
        /// Gets the accepting events.
        /// </summary>
        /// <value>The accepting events.</value>
        internal override IEnumerable<HermesFrontendEvent> AcceptingEvents
        {
            get
            {
                return new HermesFrontendEvent[]{
                    HermesFrontendEvent.TAB_SELECTED
                };
            }
        }

        /// <summary>
        /// Executes a ICommandBlock
        /// </summary>
        /// <param name="data">The ICommandBlock being executed</param>
        /// <param name="eventType">The event type of the command block</param>
        internal override void ExecuteEvent(ICommandBlock data, HermesFrontendEvent eventType)
        {
            DataPackageView dataPackage = data.CommandData;
            if (eventType == HermesFrontendEvent.TAB_SELECTED)
            {
                _selectedIndex.ForceValue(dataPackage[1]);

                if (SelectedIndexChanged != null)
                    SelectedIndexChanged(this, EventArgs.Empty);
            }
        }

        /// <summary>
        /// Parse a widget with help of a text hermes configuration and create CommandBlock
        /// </summary>
        /// <param name="data"></param>
        /// <param name="startPos"></param>
        /// <param name="endPos"></param>
        /// <param name="res"></param>
        /// <returns></returns>
        internal override bool ParseCommand(IList<byte> data, int startPos, out int endPos, IResources res)
        {
            bool result = base.ParseCommand(data, startPos, out endPos, res);

            if (result == false)
            {
                byte tabIndex = 0;
                endPos = startPos;
                try
                {
                    _logger.Debug("ParseCommand - Parsing command " + data[endPos].ToString("X2"));
                    HermesFrontendCommand cmd = (HermesFrontendCommand)data[endPos++];

                    switch (cmd)
                    {
                        case HermesFrontendCommand.TABWIDGET_ADD_TABPAGE:
                            string tabPageText = CommandBlock.GetText(data, endPos, out endPos);
                            this.Pages.Add(tabPageText);
                            result = true;
                            break;

                        case HermesFrontendCommand.TABWIDGET_CREATE_WIDGET_IN_TABPAGE:
                            TabPage tabPage = Pages[data[endPos++]];
                            UInt16 widgetId = CommandBlock.GetUShort(data, ref endPos);
                            WidgetType widgetType = (WidgetType)data[endPos++];
                            string widgetName = CommandBlock.GetText(data, endPos, out endPos);
                            CompositeWidget.CreateChild(tabPage, widgetId, widgetType, widgetName);
                            result = true;
                            break;

                        case HermesFrontendCommand.TABWIDGET_SELECT_TABPAGE:
                            this.SelectedIndex = data[endPos++];
                            result = true;
                            break;

                        case HermesFrontendCommand.TABWIDGET_SET_ORIENTATION:
                            this.Orientation = (TabOrientation)data[endPos++];
                            result = true;
                            break;

                        case HermesFrontendCommand.TABWIDGET_SET_TABSIZE:
                            tabIndex = data[endPos++];
                            this.Pages[tabIndex].TabWidth = CommandBlock.GetShort(data, ref endPos);
                            result = true;
                            break;

                        case HermesFrontendCommand.TABWIDGET_SET_TABTEXT:
                            tabIndex = data[endPos++];
                            this.Pages[tabIndex].Text = CommandBlock.GetText(data, endPos, out endPos);
                            result = true;
                            break;

                        case HermesFrontendCommand.TABWIDGET_SET_TABICON:
                            tabIndex = data[endPos++];
                            ushort iconId = CommandBlock.GetUShort(data, ref endPos);
                            this.Pages[tabIndex].Icon = new Image(iconId);
                            result = true;
                            break;

                        case HermesFrontendCommand.TABWIDGET_CLEAR_TABICON:
                            tabIndex = data[endPos++];
                            this.Pages[tabIndex].Icon = null;
                            result = true;
                            break;

                        default:
                            endPos--;
                            break;
                    }
                }
                catch (Exception ex)
                {
                    _logger.Fatal("ParseCommand - The command cannot be parsed --> ex=" + ex.ToString());
                    throw new ParseWidgetException(this, "The command cannot be parsed --> TabWidget", ex);
                }
            }
            return result;
        }

        #region ISerialization Members -- 

        /// <summary>
        /// Gets the widget data to be sent to the hermes
        /// </summary>
        /// <param name="clear">True to clear the widget commands after the request</param>
        /// <returns>ICommandList with the widget commands</returns>
        internal override ICommand GetCommands(bool clear)
        {
            ICommandList commands = ProtocolFactory.CreateCommandList();

            ICommand temp = base.GetCommands(clear);
            if (temp != null)
                commands.Add(temp);

            for (int i = 0; i < Pages.Count; i++)
            {
                temp = Pages[i].GetCommands(clear);
                if (temp != null)
                    commands.Add(temp);
            }

            return commands;
        }

        /// <summary>
        /// Gets the last widget data to be sent to the hermes
        /// </summary>
        /// <param name="clear">True to clear the widget commands after the request</param>
        /// <returns>ICommandList with the widget commands</returns>
        internal override ICommand GetLastCommands(bool clear)
        {
            ICommandList commands = ProtocolFactory.CreateCommandList();

            ICommand temp = base.GetLastCommands(clear);
            if (temp != null)
                commands.Add(temp);

            for (int i = 0; i < Pages.Count; i++)
            {
                temp = Pages[i].GetLastCommands(clear);
                if (temp != null)
                    commands.Add(temp);
            }

            return commands;
        }

        /// <summary>
        /// Collects the own commands of the TabWidget.
        /// </summary>
        /// <param name="clear"></param>
        /// <returns>ICommandList with the widget commands</returns>
        internal override ICommandList GetCommandsInternal(bool clear)
        {
            ICommandList commands = ProtocolFactory.CreateCommandList();
            // collect the add-commands
            
            if (_addCommands.Count > 0)
            {
                List<ICommand> newCommandList = new List<ICommand>();
                List<ICommand> newAddCommandTemp = new List<ICommand>();
                bool tabIndexAlreadyUsed = false;
                for (int i = _addCommands.Count - 1; i > -1; i--)
                {
                    bool removeCommand = false;
                    HermesFrontendCommand addCommand = (HermesFrontendCommand)_addCommands[i].RawData[0];
                    byte tabIndex = _addCommands[i].RawData[1];

                    if (addCommand == HermesFrontendCommand.TABWIDGET_REMOVE_TABPAGE)
                    {
                        // search newest tabpage to remove first
                        foreach (ICommand com in newCommandList)
                        {
                            if ((com.RawData[0] == (byte)addCommand) && (com.RawData[1] == tabIndex))
                            {
                                removeCommand = true;
                                break;
                            }
                        }
                    }
                    else if (addCommand == HermesFrontendCommand.TABWIDGET_SET_TABSIZE ||
                             addCommand == HermesFrontendCommand.TABWIDGET_SET_TABTEXT)
                    {
                        removeCommand = true;
                    }
                    else if (addCommand == HermesFrontendCommand.TABWIDGET_SELECT_TABPAGE)
                    {
                        if (tabIndexAlreadyUsed == false)
                            removeCommand = false;
                        else
                            removeCommand = true;

                        tabIndexAlreadyUsed = true;
                    }
                    else if (addCommand == HermesFrontendCommand.TABWIDGET_ADD_TABPAGE)
                    {
                        removeCommand = true;
                        newAddCommandTemp.Insert(0,_addCommands[i]);
                        continue; // avoid insert TSTM_CREATE_TABPAGE command in 'newCommandList'
                    }

                    if (removeCommand == false)
                        newCommandList.Insert(0, _addCommands[i]);
                }

                commands.Add(newAddCommandTemp);
                commands.Add(newCommandList);

                if (clear)
                    _addCommands.Clear();
            }
            // collect the set-commands

            if (_setCommands.Count > 0)
            {
                commands.Add(_setCommands.Values);
                if (clear)
                    _setCommands.Clear();
            }

            ICommandList temp = _selectedActions.GetCommands(clear);
            if (temp != null)
                commands.Add(temp);

            return commands;
        }

        internal bool RemoveAllTabPageCommands(byte indexRemovedTabPage)
        {
            bool enough = false;
            int tabPageIndex = Pages.Count;
            for (int i = _addCommands.Count - 1; i > -1; i--)
            {
                HermesFrontendCommand addCommand = (HermesFrontendCommand)_addCommands[i].RawData[0];
                if ( addCommand == HermesFrontendCommand.TABWIDGET_ADD_TABPAGE ) 
                {
                    
                    if (--tabPageIndex == indexRemovedTabPage)
                    {
                        _addCommands.RemoveAt(i);
                        enough = true;
                        continue;
                    }
                }
                if (addCommand == HermesFrontendCommand.TABWIDGET_REMOVE_TABPAGE)
                {
                    if (_addCommands[i].RawData[1] == indexRemovedTabPage)
                    {
                        _addCommands.RemoveAt(i);
                        continue;
                    }
                }
            }
            return enough;
        }

        private void RemoveSelectTabPageCommand()
        {
            for (int i = _addCommands.Count - 1; i > -1; i--)
            {
                if (_addCommands[i].RawData[0] == (byte)HermesFrontendCommand.TABWIDGET_SELECT_TABPAGE)
                {
                    _addCommands.RemoveAt(i);
                    continue;
                }
            }
        }

        internal void ChangeIndexOfTabPage(byte oldIndex, byte newIndex)
        {
            for (int i = _addCommands.Count - 1; i > -1; i--)
            {
                if (_addCommands[i].RawData[0] == (byte)HermesFrontendCommand.TABWIDGET_REMOVE_TABPAGE && _addCommands[i].RawData[1] == oldIndex)
                {
                    byte[] temp=_addCommands[i].RawData;
                    temp[1]=newIndex;
                    _addCommands[i].RawData=temp;
                }
            }
        }

        internal void ResortTabPages()
        {
            // remove all createtabpage commands
            for (int i = _addCommands.Count - 1; i > -1; i--)
            {
                if (_addCommands[i].RawData[0] == (byte)HermesFrontendCommand.TABWIDGET_ADD_TABPAGE)
                {
                    _addCommands.RemoveAt(i);
                    continue;
                }
            }

            // re-create the createtabpage commands
            for (int i = Pages.Count - 1; i > -1; i--)
            {
                _addCommands.Insert( 0,
                    ProtocolFactory.CreateCommand(CreateAddTabPageCommand(this.Pages[i].Text)));
            }
        }

        #endregion -- ISerialization Members end

        /// <summary>
        /// Creates a command block for setting the orientation of the tab pages
        /// </summary>
        /// <param name="orientation">The tab orientation to use</param>
        internal void SetOrientation(TabOrientation orientation)
        {
            this.AddSetCommand(CreateSetOrientationCommand(orientation));
        }

        /// <summary>
        /// Creates a command block for selecting a specified tab page
        /// </summary>
        /// <param name="tabIndex">The tab to select</param>
        private void SelectTabPage(byte tabIndex)
        {
            base.AddAddCommand(CreateSelectTabPageCommand(tabIndex));
        }

        /// <summary>
        /// Creates a command block for setting the text of a tab page
        /// </summary>
        /// <param name="tabIndex">The tab tabIndex</param>
        /// <param name="tabText">The new text</param>
        internal void SetTabText(byte tabIndex, string tabText)
        {
            base.AddAddCommand(CreateSetTabTextCommand(tabIndex, tabText));
            Pages[tabIndex].Text = tabText;
        }

        /// <summary>
        /// Creates a command block for setting the icon of a tab page
        /// </summary>
        /// <param name="tabIndex">The tab tabIndex</param>
        /// <param name="idIcon">The image ID of the icon</param>
        internal void SetTabIcon(byte tabIndex, Image idIcon)
        {
            base.AddAddCommand(CreateSetTabIconCommand(tabIndex, idIcon));
            Pages[tabIndex].Icon = idIcon;
        }

        /// <summary>
        /// Remove the icon of a tab page
        /// </summary>
        /// <param name="tabIndex">The tab page index</param>
        internal void ClearTabIcon(byte tabIndex)
        {
            this.AddAddCommand(CreateClearTabIconCommand(tabIndex));
            Pages[tabIndex].Icon = null;
        }

        /// <summary>
        /// Creates a command block for setting the width of a tab page
        /// </summary>
        /// <param name="tabIndex">The tab tabIndex</param>
        /// <param name="tabWidth">The new tab width</param>
        internal void SetTabWidth(byte tabIndex, short tabWidth)
        {
            this.AddAddCommand(CreateSetTabWidthCommand(tabIndex, tabWidth));
            Pages[tabIndex].TabWidth = tabWidth;
        }

        /// <summary>
        /// Creates a command block for setting the size of the tab area
        /// </summary>
        /// <param name="tabAreaSize">The new tab area size</param>
        internal void SetTabAreaSize(byte tabAreaSize)
        {
            this.AddSetCommand(CreateSetTabAreaSizeCommand(tabAreaSize));
        }

        internal static IList<byte> CreateSetOrientationCommand(TabOrientation orientation)
        {
            return new List<byte>(new byte[] {
                (byte)HermesFrontendCommand.TABWIDGET_SET_ORIENTATION,
                (byte)orientation
            });
        }

        internal static IList<byte> CreateAddTabPageCommand(string tabText)
        {
            List<byte> result = new List<byte>(new byte[] {
                (byte)HermesFrontendCommand.TABWIDGET_ADD_TABPAGE,
            });
            CommandBlock.AddText(result, tabText);

            return result;
        }

        internal static IList<byte> CreateRemoveTabPageCommand(byte tabIndex)
        {
            return new List<byte>(new byte[] {
                (byte)HermesFrontendCommand.TABWIDGET_REMOVE_TABPAGE,
                tabIndex
            });
        }

        internal static IList<byte> CreateSelectTabPageCommand(byte tabIndex)
        {
            return new List<byte>(new byte[] {
                (byte)HermesFrontendCommand.TABWIDGET_SELECT_TABPAGE,
                tabIndex
            });
        }

        internal static IList<byte> CreateSetTabTextCommand(byte tabIndex, string tabText)
        {
            List<byte> result = new List<byte>(new byte[] {
                (byte)HermesFrontendCommand.TABWIDGET_SET_TABTEXT,
                tabIndex
            });

            CommandBlock.AddText(result, tabText);

            return result;
        }

        internal static IList<byte> CreateSetTabWidthCommand(byte tabIndex, short tabWidth)
        {
            List<byte> result = new List<byte>();
            result.Add((byte)HermesFrontendCommand.TABWIDGET_SET_TABSIZE);
            result.Add(tabIndex);

            CommandBlock.AddInt16(tabWidth, result);

            return result;
        }

        internal static IList<byte> CreateSetTabAreaSizeCommand(byte tabAreaSize)
        {
            return new List<byte>(new byte[] {
                (byte)HermesFrontendCommand.TABWIDGET_SET_TABAREASIZE,
                tabAreaSize
            });
        }

        internal static IList<byte> CreateSetTabIconCommand(byte tabIndex, Image idIcon)
        {
            List<byte> result = new List<byte>();
            result.Add((byte)HermesFrontendCommand.TABWIDGET_SET_TABICON);
            result.Add(tabIndex);
            CommandBlock.AddShort((ushort)idIcon.ID, result);

            return result;
        }

        internal static IList<byte> CreateClearTabIconCommand(byte tabIndex)
        {
            return new List<byte>(new byte[] {
                (byte)HermesFrontendCommand.TABWIDGET_CLEAR_TABICON,
                tabIndex
            });
        }

        internal Size ClientAreaSize
        {
            get
            {
                Size result;
                if (this.Orientation == TabOrientation.HORIZONTAL)
                {
                    result = new Size(this.Width, this.Height - this.TabHeight);
                }
                else
                {
                    result = new Size(this.Width - this.TabHeight, this.Height);
                }
                return result;
            }
        }

        /// <summary>
        /// Gets the EventActions the widgets has when it is being selected
        /// </summary>
        internal EventActions OnSelectedActions
        {
            get { return this._selectedActions; }
        }

        /// <summary>
        /// Adds the command that creates a tab page with the given text
        /// </summary>
        /// <param name="tabText">The text of the new tab page</param>
        internal void AddCreateTabPageCommand(string tabText)
        {
            this.AddAddCommand(CreateAddTabPageCommand(tabText));
        }

        void IWidgetContainer.AddChild(Widget widget)
        {
            throw new NotSupportedException();
        }

        void IWidgetContainer.RemoveChild(Widget widget)
        {
            throw new NotSupportedException();
        }

        internal class TabSelectedCommand : ICommand
        {
            #region Constants
            /// <summary>
            /// The command byte for the tab selected event
            /// </summary>
            private const byte _selectedCmd = (byte)HermesFrontendEvent.TAB_SELECTED;
            #endregion
            #region ICommand Members

            /// <summary>
            /// Property to indicate if the command is sensitive or not
            /// </summary>
            public bool Sensitive
            {
                get { return false; }
                set { }
            }

            /// <summary>
            /// Property for query/update the raw data (the "command")
            /// </summary>
            public byte[] RawData
            {
                get { return _rawData; }
                set { throw new NotSupportedException(); }
            }

            /// <summary>
            /// The length of the data that represents the command (same as RawData.Length)
            /// </summary>
            public int RawDataLength
            {
                get { return _rawData.Length; }
            }
            #endregion

            #region ISerialization Members

            /// <summary>
            /// Initialize the command from an XmlNode
            /// </summary>
            /// <param name="node"></param>
            /// <returns>True if sucessfull, otherwise false</returns>
            public bool InitFromXmlNode(System.Xml.XmlElement node)
            {
                throw new Exception("The method or operation is not implemented.");
            }

            /// <summary>
            /// Serialize the comand to an XmlNode
            /// </summary>
            /// <param name="bEncodeBinToBase64">True to encode binary data in base64 otherwise false (use applies to command "UploadResource")</param>
            /// <returns>XmlElement representing the command</returns>
            public System.Xml.XmlElement ToXmlNode(bool bEncodeBinToBase64)
            {
                throw new Exception("The method or operation is not implemented.");
            }

            #endregion

            private byte[] _rawData = new byte[] { _selectedCmd };
        }
    }
}

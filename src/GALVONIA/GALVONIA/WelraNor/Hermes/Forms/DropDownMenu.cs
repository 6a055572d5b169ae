/*
 * Models a drop-down menu widget whose items are mirrored to a frontend as byte commands.
 * DropDownMenu owns a MenuItemCollection wrapped in a change monitor. Each MenuItem change (add,
 * text, text id, icon, enabled) calls back into the menu, which queues a command built by one of
 * the static Create...Command helpers. Items can instead come from a RecordSet: Load checks its
 * layout, queues one load-from-record-set command, drops already queued item commands and builds
 * the items without queuing any. ParseCommand runs the other way, decoding command bytes and
 * applying them to the items, which then queue commands again; a CLICKED event raises the chosen
 * item's Click.
 */
using System;
using System.Collections.Generic;
using System.Drawing;

using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.Resources;
using GALVONIA.WelraNor.Hermes.Data;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Serialization;
using GALVONIA.Utils;
using Image = GALVONIA.WelraNor.Hermes.Resources.Image;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    [WidgetType(WidgetType.DROP_DOWN_MENU)]
    internal class DropDownMenu : Widget
    {
        /// <summary>
        /// Both defaults give a 20 by 20 initial size through InitialSize.
        /// </summary>
        internal const int DefaultWidth = 20;
        internal const int DefaultHeight = 20;

        public DropDownMenu(IWidgetContainer parent): base(parent)
        {
            // Selection actions are reset and added with the clicked-event command pair, so the
            // menu reuses the click event slots.
            _selectedActions = new EventActions(HermesFrontendCommand.RESET_CLICKED_EVENT, HermesFrontendCommand.ADD_CLICKED_EVENT_BLOCK);
            // The collection gets this menu as parent, so every item it creates can queue its
            // commands on this widget; changes are reported through OnModifiedObject.
            menuItems = new ObjectChangeMonitor<MenuItemCollection>(OnModifiedObject, new MenuItemCollection(this));
        }

        internal DropDownMenu(IWidgetContainer parent, int id, string name) : base(parent, id, name)
        {
            _selectedActions = new EventActions(HermesFrontendCommand.RESET_CLICKED_EVENT, HermesFrontendCommand.ADD_CLICKED_EVENT_BLOCK);
            menuItems = new ObjectChangeMonitor<MenuItemCollection>(OnModifiedObject, new MenuItemCollection(this));
        }

        internal override Size InitialSize
        {
            get
            {
                return new Size(DefaultWidth, DefaultHeight);
            }
        }

        public MenuItemCollection MenuItems
        {
            get
            {
                return menuItems.Value;
            }
        }

        /// <summary>
        /// -1 means no record set is bound; any value from 0 up queues a load command.
        /// </summary>
        private int _recordSetToLoadFrom = -1;
        internal int RecordSetToLoadFrom
        {
            get
            {
                return _recordSetToLoadFrom;
            }
            set
            {
                _recordSetToLoadFrom = value;
                // A negative value removes the pending load command instead of queuing one.
                // CreateLoadFromRecordSetCommand never sees it, so only values above 0xFFFF throw.
                if (_recordSetToLoadFrom < 0)
                    ClearRecordSetCommand();
                else
                    AddSetCommand(CreateLoadFromRecordSetCommand(_recordSetToLoadFrom));
            }
        }

        /// <summary>
        /// Accepts only a two-cell record set: cell 0 an image, cell 1 raw text or text-or-id. For
        /// example, a set with three cells, or with text in cell 0, throws
        /// InvalidOperationException before anything changes.
        /// </summary>
        public void Load(RecordSet rs)
        {
            if (rs.Definition.Cells.Count != 2 || 
                (rs.Definition.Cells[0].Type != CellType.Image || 
                 (rs.Definition.Cells[1].Type != CellType.Rawtext && rs.Definition.Cells[1].Type != CellType.TextOrId)))
                throw new InvalidOperationException("Recordset for DropDownMenu must have 1st cell <Image>, and 2nd cell <Rawtext> or <TextOrId>!");

            // Binding comes first, so the frontend gets a single load command for the whole set
            // rather than one add command per item.
            this.RecordSetToLoadFrom = rs.Id;
            // Passing false clears the local items and their queued commands without queuing
            // CLEAR_MENU.
            this.MenuItems.Clear(false);

            foreach (Record r in rs)
            {
                // Items built from records queue no add or icon commands, and the tag is copied
                // per record.
                MenuItem mi = this.MenuItems.Add(r);
                mi.Tag = r.Tag;
            }
        }
        internal override IEnumerable<HermesFrontendEvent> AcceptingEvents
        {
            get
            {
                return new HermesFrontendEvent[1] { HermesFrontendEvent.CLICKED };
            }
        }

        internal override void ExecuteEvent(ICommandBlock data, HermesFrontendEvent eventType)
        {
            if (eventType == HermesFrontendEvent.CLICKED)
            {
                // Byte 1 of the event data is the item index. For example, data whose byte 1 is 2
                // raises Click on the third item.
                MenuItems[data.CommandData[1]].FireClickEvent();
            }
        }

        internal override bool ParseCommand(IList<byte> data, int startPos, out int endPos, IResources res)
        {
            // The base widget gets the first chance; only commands it did not consume are tried
            // here.
            bool bAnalize = base.ParseCommand(data, startPos, out endPos, res);

            if (!bAnalize)
            {
                // Parsing restarts at the command byte, because the base call may have moved
                // endPos.
                endPos = startPos;

                try
                {
                    HermesFrontendCommand cmd = (HermesFrontendCommand)data[endPos++];

                    switch (cmd)
                    {
                        // CLEAR_MENU is consumed as a single byte and changes no items here.
                        case HermesFrontendCommand.CLEAR_MENU:
                            bAnalize = true;
                            break;
                        // SET_FOCUS is the command byte CreateAddMenuItemCommand writes for a new
                        // item, so it is read back as a text and added as an item.
                        case HermesFrontendCommand.SET_FOCUS:
                            {
                                string itemText = CommandBlock.GetText(data, endPos, out endPos);
                                this.MenuItems.Add(itemText);
                                bAnalize = true;
                            }
                            break;
                        case HermesFrontendCommand.SET_ICON:
                            {
                                // Layout is command byte, item index byte, then a ushort image id
                                // read by CommandBlock.GetUShort.
                                byte itemIndex = data[endPos++];
                                ushort idImage = CommandBlock.GetUShort(data, ref endPos);
                                this.MenuItems[itemIndex].Icon = new Image(idImage);
                                bAnalize = true;
                            }
                            break;
                        case HermesFrontendCommand.CLEAR_ICON:
                            {
                                byte itemIndex = data[endPos++];
                                this.MenuItems[itemIndex].Icon = null;
                                bAnalize = true;
                            }
                            break;
                        case HermesFrontendCommand.SET_VALUE:
                            {
                                byte itemIndex = data[endPos++];
                                byte isEnabled = data[endPos++];
                                // Zero disables the item and any other byte enables it; the
                                // Enabled setter queues a command only if the state really
                                // changes.
                                this.MenuItems[itemIndex].Enabled = (isEnabled == 0x00) ? false : true;
                                bAnalize = true;
                            }
                            break;
                        case HermesFrontendCommand.LOAD_MENU_FROM_RECORDSET:
                            {
                                // Going through the property queues the load-from-record-set
                                // command again.
                                RecordSetToLoadFrom = CommandBlock.GetUShort(data, ref endPos);
                                bAnalize = true;
                            }
                            break;
                        default:
                            // An unknown command is stepped back over, so endPos ends at startPos
                            // and false tells the caller nothing was consumed.
                            endPos--;
                            break;
                    }
                }
                catch (Exception e)
                {
                    // Any failure, such as an index past the item list or data that ends early, is
                    // wrapped together with this widget.
                    throw new ParseWidgetException(this, "The command cannot be parsed --> DropDownMenu", e);
                }
            }
            return bAnalize;
        }

        /// <summary>
        /// Lists the eight command bytes that describe item contents, so ClearMenuItemCommands can
        /// find them by their first byte.
        /// </summary>
        internal bool IsMenuItemCommand(HermesFrontendCommand cmdId)
        {
            switch (cmdId)
            {
                case HermesFrontendCommand.CLEAR_MENU:
                case HermesFrontendCommand.SET_FOCUS:
                case HermesFrontendCommand.SET_ICON:
                case HermesFrontendCommand.CLEAR_ICON:
                case HermesFrontendCommand.SET_VALUE:
                case HermesFrontendCommand.SET_TEXT:
                case HermesFrontendCommand.SET_TEXT_BY_ID:
                case HermesFrontendCommand.LOAD_MENU_FROM_RECORDSET:
                    return true;
                default:
                    return false;
            }
        }

        internal void ClearMenuItemCommands()
        {
            // Walks backwards so RemoveAt does not shift entries not yet visited. For example,
            // [item, other, item] drops index 2, keeps 1, then drops 0.
            for (int i = _addCommands.Count - 1; i > -1; i--)
            {
                HermesFrontendCommand cmd = (HermesFrontendCommand)_addCommands[i].RawData[0];
                if (IsMenuItemCommand(cmd))
                    _addCommands.RemoveAt(i);
            }
        }

        internal void ClearRecordSetCommand()
        {
            try
            {
                // Removes the pending entry for the LOAD_MENU_FROM_RECORDSET command byte; any
                // exception from the removal is ignored.
                _setCommands.Remove((byte)HermesFrontendCommand.LOAD_MENU_FROM_RECORDSET);
            }
            catch {}
        }


        /// <summary>
        /// These wrappers each queue one command as an add command, in call order, so later item
        /// changes follow the item's creation.
        /// </summary>
        internal void AddMenuItem(string itemText)
        {
            AddAddCommand(CreateAddMenuItemCommand(itemText));
        }

        internal void EnableMenuItem(byte itemIndex, bool enabled)
        {
            AddAddCommand(CreateEnableMenuItemCommand(itemIndex, (byte)((enabled) ? 1 : 0)));
        }

        internal void SetIcon(byte itemIndex, ushort iconId)
        {
            AddAddCommand(CreateSetIconCommand(itemIndex, iconId));
        }

        internal void ClearIcon(byte itemIndex)
        {
            AddAddCommand(CreateClearIconCommand(itemIndex));
        }

        internal void SetText(byte itemIndex, string text)
        {
            AddAddCommand(CreateSetTextCommand(itemIndex, text));
        }

        internal void SetTextById(byte itemIndex, ushort textId)
        {
            AddAddCommand(CreateSetTextByIdCommand(itemIndex, textId));
        }

        internal static IList<byte> CreateAddMenuItemCommand(string itemText)
        {
            // An added item is encoded as the SET_FOCUS byte followed by the text as
            // CommandBlock.AddText writes it.
            List<byte> cmd = new List<byte>(new byte[] { (byte)HermesFrontendCommand.SET_FOCUS });
            CommandBlock.AddText(cmd, itemText);
            return cmd;
        }

        internal static IList<byte> CreateEnableMenuItemCommand(byte itemIndex, byte enabled)
        {
            // Three bytes: SET_VALUE, item index, then 1 for enabled or 0 for disabled.
            return new List<byte>(new byte[] { (byte)HermesFrontendCommand.SET_VALUE, itemIndex, enabled });
        }

        internal static IList<byte> CreateSetIconCommand(byte itemIndex, ushort iconId)
        {
            // Layout is SET_ICON, item index, then the icon id written by CommandBlock.AddShort.
            List<byte> cmd = new List<byte>();

            cmd.Add((byte)HermesFrontendCommand.SET_ICON);
            cmd.Add(itemIndex);
            CommandBlock.AddShort(iconId, cmd);

            return cmd;
        }

        internal static IList<byte> CreateClearIconCommand(byte itemIndex)
        {
            return new List<byte>(new byte[] { (byte)HermesFrontendCommand.CLEAR_ICON, itemIndex });
        }

        internal static IList<byte> CreateSetTextCommand(byte itemIndex, string text)
        {
            // Layout is SET_TEXT, item index, then the encoded text.
            List<byte> cmd = new List<byte>(new byte[] { (byte)HermesFrontendCommand.SET_TEXT, itemIndex });
            CommandBlock.AddText(cmd, text);
            return cmd;
        }

        internal static IList<byte> CreateSetTextByIdCommand(byte itemIndex, ushort textId)
        {
            // Same layout as the icon command, with SET_TEXT_BY_ID and a text id.
            List<byte> cmd = new List<byte>();

            cmd.Add((byte)HermesFrontendCommand.SET_TEXT_BY_ID);
            cmd.Add(itemIndex);
            CommandBlock.AddShort(textId, cmd);

            return cmd;
        }

        /// <summary>
        /// A single CLEAR_MENU byte, queued by MenuItemCollection.Clear when a telegram is wanted.
        /// </summary>
        internal static IList<byte> CreateClearCommand()
        {
            return new List<byte>(new byte[] { (byte)HermesFrontendCommand.CLEAR_MENU });
        }

        internal static IList<byte> CreateLoadFromRecordSetCommand(int recordSetId)
        {
            // The id is sent as an unsigned 16-bit value, so 0 to 65535 are allowed. For example,
            // 70000 throws ArgumentOutOfRangeException.
            if (recordSetId > ushort.MaxValue || recordSetId < 0)
                throw new ArgumentOutOfRangeException("recordSetId", "min = 0; max = 0xFFFF");

            // A fixed three-byte command: command byte at 0, then the id written from offset 1 by
            // CommandBlock.SetShort.
            byte[] cmd = new byte[3];
            cmd[0] = (byte)HermesFrontendCommand.LOAD_MENU_FROM_RECORDSET;
            CommandBlock.SetShort((ushort)recordSetId, cmd, 1);

            return cmd;
        }

        /// <summary>
        /// Created in both constructors and exposed read-only through OnSelectedActions.
        /// </summary>
        private EventActions _selectedActions;
        internal EventActions OnSelectedActions
        {
            get
            {
                return _selectedActions;
            }
        }

        /// <summary>
        /// Wraps the item collection so it is reported through OnModifiedObject; MenuItems returns
        /// the wrapped value.
        /// </summary>
        private ObjectChangeMonitor<MenuItemCollection> menuItems;
    }

    /// <summary>
    /// Keeps the local item list for one DropDownMenu. Each item's index is its position when it
    /// was added, and that position is the index used in every command the item queues.
    /// </summary>
    internal class MenuItemCollection
    {
        private DropDownMenu parent;
        private List<MenuItem> menuItems = new List<MenuItem>();

        internal MenuItemCollection(DropDownMenu parent)
        {
            this.parent = parent;
        }

        public MenuItem this[int index]
        {
            get
            {
                return this.menuItems[index];
            }
        }

        internal DropDownMenu Parent
        {
            get
            {
                return parent;
            }
        }

        public int Count
        {
            get
            {
                return this.menuItems.Count;
            }
        }

        /// <summary>
        /// The new item's index is the current count, so items are numbered 0, 1, 2 in add order.
        /// This form always queues the add command, and the icon command too when an icon is given.
        /// </summary>
        public MenuItem Add(string caption)
        {
            MenuItem mi = new MenuItem(parent, menuItems.Count, caption, null);
            menuItems.Add(mi);
            return mi;
        }

        public MenuItem Add(string caption, Image icon)
        {
            MenuItem mi = new MenuItem(parent, menuItems.Count, caption, icon);
            menuItems.Add(mi);
            return mi;
        }

        internal MenuItem Add(Record r)
        {
            string itemText = "";
            MenuItem mi = null;

            // Cell 1 counts as text when it is raw text, or text-or-id holding a string at run
            // time. Such items use the constructor with telegrams turned off.
            if (r.Definition.Cells[1].Type == CellType.Rawtext || (r.Definition.Cells[1].Type == CellType.TextOrId && (r.Cells[1].Value is string)))
            {
                itemText = (string)r.Cells[1].Value;
                mi = new MenuItem(parent, this.menuItems.Count, itemText, (Image)r.Cells[0].Value, false);
            }
            else if (r.Definition.Cells[1].Type == CellType.TextOrId)
            {
                // A text-or-id cell that is not a string is unboxed as an int, then narrowed to a
                // ushort text id; that constructor queues no commands.
                ushort idText = (ushort)(int)r.Cells[1].Value;
                mi = new MenuItem(parent, this.menuItems.Count, idText, (Image)r.Cells[0].Value);
            }
            this.menuItems.Add(mi);
            return mi;
        }

        /// <summary>
        /// Local items and queued item commands are always dropped; createTelegram only decides
        /// whether CLEAR_MENU is queued as a set command.
        /// </summary>
        internal void Clear(bool createTelegram)
        {
            this.menuItems.Clear();
            parent.ClearMenuItemCommands();
            if (createTelegram)
                parent.AddSetCommand(DropDownMenu.CreateClearCommand());
        }

        /// <summary>
        /// Public clearing always tells the frontend by queuing CLEAR_MENU.
        /// </summary>
        public void Clear()
        {
            this.Clear(true);
        }
    }

    /// <summary>
    /// One menu entry identified by its index. Each setter that changes state queues a matching
    /// command on the parent menu, and the entry holds either a text or a text id.
    /// </summary>
    internal sealed class MenuItem
    {
        private DropDownMenu parent;
        private int index = -1;
        private string itemText = String.Empty;
        private ushort? itemTextId = null;
        private bool enabled = true;
        private Image _icon;
        private object _tag;

        internal MenuItem(DropDownMenu menu, int index, string caption, Image icon)
        {
            // Indexes travel as one byte, so 255 is the highest allowed; adding a 257th item
            // (index 256) throws.
            if (index > byte.MaxValue)
                throw new ArgumentOutOfRangeException("Index may not be greater than " + byte.MaxValue.ToString());

            parent = menu;
            this.index = index;
            itemText = caption;
            itemTextId = null;

            // The add command is queued before the icon command, so the item exists at that index
            // when its icon is set.
            parent.AddMenuItem(caption);
            if (icon != null)
                parent.SetIcon((byte)index, (ushort)icon.ID);
            _icon = icon;
        }

        /// <summary>
        /// Same as the other text constructor, but createTelegrams false skips both commands.
        /// Record loading uses this, since the frontend fills the items from the record set itself.
        /// </summary>
        internal MenuItem(DropDownMenu menu, int index, string caption, Image icon, bool createTelegrams)
        {
            if (index > byte.MaxValue)
                throw new ArgumentOutOfRangeException("Index may not be greater than " + byte.MaxValue.ToString());

            parent = menu;
            this.index = index;
            itemText = caption;
            itemTextId = null;

            if (createTelegrams)
                parent.AddMenuItem(caption);

            _icon = icon;
            if (icon != null && createTelegrams)
                parent.SetIcon((byte)index, (ushort)icon.ID);
        }

        /// <summary>
        /// A text-id item queues no commands and starts with no text.
        /// </summary>
        internal MenuItem(DropDownMenu menu, int index, ushort textId, Image icon)
        {
            if (index > byte.MaxValue)
                throw new ArgumentOutOfRangeException("Index may not be greater than " + byte.MaxValue.ToString());

            parent = menu;
            this.index = index;
            this.itemText = null;
            this.itemTextId = textId;
            _icon = icon;
        }

        public object Tag
        {
            get { return _tag; }
            set { _tag = value; }
        }

        internal int Index
        {
            get
            {
                return this.index;
            }
        }

        public string Text
        {
            get
            {
                return this.itemText;
            }
            set
            {
                // Setting a new text replaces any text id and queues SET_TEXT; setting the same
                // text queues nothing.
                if (value != itemText)
                {
                    this.itemText = value;
                    this.itemTextId = null;
                    this.parent.SetText((byte)this.index, this.itemText);
                }
            }
        }

        public int? TextId
        {
            get
            {
                return itemTextId;
            }
            set
            {
                if (value != itemTextId)
                {
                    // Setting an id clears the text and queues SET_TEXT_BY_ID. A null value while
                    // an id is set fails the range check and throws.
                    if (value >= 0 && value <= 65536)
                    {
                        this.itemTextId = (ushort)value.Value;
                        this.itemText = null;
                        this.parent.SetTextById((byte)index, (ushort)itemTextId);
                        return;
                    }
                    throw new ArgumentOutOfRangeException("TextId must be between 0 and 65536");
                }
            }
        }

        public Image Icon
        {
            get
            {
                return this._icon;
            }
            internal set
            {
                // Clearing queues CLEAR_ICON only if an icon was set. A new icon is compared with
                // Equals and queues SET_ICON only when it differs.
                if (value == null)
                {
                    if (_icon != null)
                    {
                        _icon = value; // Icon = null
                        parent.ClearIcon((byte)index);
                    }
                }
                else if (!value.Equals(_icon))
                {
                    _icon = value;
                    parent.SetIcon((byte)index, (ushort)value.ID);
                }
            }
        }

        /// <summary>
        /// The setter queues an enable command only when the value changes; new items start
        /// enabled.
        /// </summary>
        public bool Enabled
        {
            get
            {
                return this.enabled;
            }
            set
            {
                if (this.enabled != value)
                {
                    this.enabled = value;
                    parent.EnableMenuItem((byte)index, value);
                }
            }
        }

        public override string ToString()
        {
            return this.Text;
        }

        public override bool Equals(object obj)
        {
            MenuItem mi = obj as MenuItem;
            if (mi == null)
                return false;

            // Two items are equal when their hash codes match, so equality comes from GetHashCode
            // below.
            return (this.GetHashCode() == mi.GetHashCode()) ? true : false;
        }

        /// <summary>
        /// Combines the text id, or the text when there is no id, with the parent menu's ID using
        /// XOR.
        /// </summary>
        public override int GetHashCode()
        {
            if (this.TextId != null)
                return (this.TextId.GetHashCode() ^ this.parent.ID.GetHashCode());
            else
                return (this.Text.GetHashCode() ^ this.parent.ID.GetHashCode());
        }

        /// <summary>
        /// Called from DropDownMenu.ExecuteEvent; nothing happens when no handler is attached.
        /// </summary>
        internal void FireClickEvent()
        {
            if (Click != null)
                Click(this, EventArgs.Empty);
        }

        public event EventHandler Click;
    }
}

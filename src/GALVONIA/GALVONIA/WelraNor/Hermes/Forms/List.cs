/*
 * Implements a list widget that sends its state to a handheld frontend as byte commands, reads
 * those commands back from resources, and decodes the events the frontend sends in return. Setters
 * and root-group events mark state as changed. GetCommandsInternal then turns the pending changes
 * into commands, commits the group tree through a CommitContext and appends the ensure-visible and
 * set-top commands last. Incoming blocks go through DecodeReceivedCommandBlock, which hands each
 * event package to a parser that returns how many bytes it consumed. Records are looked up through
 * the group-id dictionary until a link is followed or reset; after that they are looked up in
 * _linkedRecordSet.
 */
using System;
using System.Collections.Generic;
using System.Drawing;

using GALVONIA.WelraNor.Hermes;
using GALVONIA.Utils;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.Data;
using GALVONIA.WelraNor.Hermes.Resources;
using System.Diagnostics;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Xml;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    [WidgetType(WidgetType.LIST)]
    public partial class List : Widget {

        #region Nested types

        /// <summary>
        /// Bit flags on an incoming LIST_DATA package. ParseListData tests each bit separately, so
        /// a value of 3 marks a package that both starts and completes a transfer.
        /// </summary>
        private enum ListPackage : byte {
            FIRST                                           = 1,
            LAST                                            = 2
        }

        /// <summary>
        /// Lets group commits obtain and give back group ids without holding the whole List.
        /// </summary>
        internal interface IGroupManager
        {
            void AssignGroupId(ListGroup group);
            void ReleaseGroupId(ListGroup group);
        }

        /// <summary>
        /// Hands out group ids that are unique within one List and keeps the owning List's group
        /// dictionary in step with them.
        /// </summary>
        private class GroupManager : IGroupManager {

            private readonly List _list;
            /// <summary>
            /// Starts at 1 because id 0 belongs to the root group, which Initialize registers
            /// before any id is assigned.
            /// </summary>
            private ushort _nextId = 1;  // NOTE: no distinct groupIds per screen, just unique per List

            public GroupManager(List list)
            {
                _list = list;
            }

            /// <summary>
            /// Probes ids upward from _nextId until GetGroup reports one as free, registers the
            /// group under it and leaves _nextId one past it. For example, with _nextId = 1 and ids
            /// 1 and 2 in use, the group gets 3 and _nextId becomes 4. Id 0 is always taken by the
            /// root group, so it is skipped when the counter wraps.
            /// </summary>
            public void AssignGroupId(ListGroup group)
            {
                var lastId = _nextId;
                // Stops after one full cycle back to the starting id, which means every ushort
                // value has been probed and found in use.
                do {
                    if (_list.GetGroup(_nextId) == null) {
                        group.Group.GroupId = _nextId++;
                        _list.GroupAssigned(group);
                        return;
                    } else {
                        _nextId++;
                    }
                } while (lastId != _nextId);
                throw new InvalidOperationException(string.Format("Can not get a new group Id, 0xffff groups already in use. For List {0}", _list));
            }

            /// <summary>
            /// Only removes the group from the dictionary. _nextId is not moved back, so a released
            /// id is reused only when the counter comes round to it again.
            /// </summary>
            public void ReleaseGroupId(ListGroup group)
            {
                _list.GroupReleased(group);
            }
        }

        /// <summary>
        /// Carries the state of one GetCommandsInternal pass into the group commit: the id manager,
        /// whether changes are being accepted, and the pending ensure-visible and top-record
        /// targets. When the commit sets EnsuredVisible or SetTopRecord to true,
        /// GetCommandsInternal does not append its own command for that target afterwards.
        /// </summary>
        internal class CommitContext
        {

            private readonly ListGroup.ItemSnapshotEntry _ensureVisibleRecord;
            private readonly ListGroup.ItemSnapshotEntry _newTopRecord;
            private readonly IGroupManager _idManager;
            private bool _ensuredVisible;
            private bool _setTopRecord;
            /// <summary>
            /// Holds the clear argument of GetCommandsInternal.
            /// </summary>
            private readonly bool _transmitting;

            public IGroupManager IdManager {
                get { return _idManager; }
            }

            public bool IsTransmitting {
                get { return _transmitting; }
            }

            public ListGroup.ItemSnapshotEntry EnsureVisibleRecord {
                get { return _ensureVisibleRecord; }
            }

            public ListGroup.ItemSnapshotEntry NewTopRecord {
                get { return _newTopRecord; }
            }

            public bool EnsuredVisible {
                get { return _ensuredVisible; }
                set { _ensuredVisible = value; }
            }

            public bool SetTopRecord {
                get { return _setTopRecord; }
                set { _setTopRecord = value; }
            }

            public CommitContext(IGroupManager idManager, bool transmitting, ListGroup.ItemSnapshotEntry ensureVisibleRecord, ListGroup.ItemSnapshotEntry newTopRecord)
            {
                _idManager = idManager;
                _ensureVisibleRecord = ensureVisibleRecord;
                _newTopRecord = newTopRecord;
                _transmitting = transmitting;
            }
        }

        #endregion

        /// <summary>
        /// Root of the group tree. It always has group id 0 and is the only group the List
        /// subscribes to directly.
        /// </summary>
        private ListGroup _rootGroup;
        /// <summary>
        /// Maps each group id to its group, with the root stored under 0. Record lookups for
        /// incoming events use it, and GroupManager uses it to find free ids.
        /// </summary>
        private readonly Dictionary<ushort, ListGroup> _groups = new Dictionary<ushort, ListGroup>();
        /// <summary>
        /// Set by the root group's ensure-visible event. GetCommandsInternal reads it and then
        /// clears it, so only the latest request before a command pass is sent.
        /// </summary>
        private ListGroup.ItemSnapshotEntry _ensureVisibleRecord;
        private ListGroup.ItemSnapshotEntry _newTopRecord;
        /// <summary>
        /// Each monitor calls OnModifiedObject when its value changes. GetCommandsInternal emits a
        /// command only while IsChanged is set, and clears that flag only when clear is true.
        /// </summary>
        private ObjectChangeMonitor<ScrollbarMode> _scrollbarMode;
        private ObjectChangeMonitor<bool> _nativeScrollingEnabled;
        private ObjectChangeMonitor<RecordSetViewData> _resetTarget;
        private ObjectChangeMonitor<TextWidgetBase> _titleWidget;
        private GroupManager _groupIdManager;
        private ObjectChangeMonitor<ListActionButtonCollection> _actionButtons;
        /// <summary>
        /// Null until the frontend reports a followed or reset link. While null, incoming record
        /// ids are resolved through _groups; once set, they are resolved in this record set and
        /// group ids are ignored.
        /// </summary>
        private RecordSet _linkedRecordSet;
        internal const int DefaultWidth = 100;
        internal const int DefaultHeight = 100;
        
        private bool _allowScreenDesignerFix;

        /// <summary>
        /// Collects LIST_DATA fragments from the FIRST package through the LAST one. It is set back
        /// to null once a complete transfer has been processed.
        /// </summary>
        private List<byte> _listData;
        
        #region Events

        public event EventHandler<ListCellButtonClickEventArgs> CellButtonClick;
        public event EventHandler<ListCellRegionClickEventArgs> CellRegionClick;
        public event EventHandler<ListCellGestureEventArgs> CellGesture;
        public event EventHandler<ListCellRegionGestureEventArgs> CellRegionGesture;
        public event EventHandler<EventFromInvalidListItemEventArgs> EventFromInvalidListItem;
        public event EventHandler<ListReceivedOfflineDataEventArgs> ListReceivedOfflineData;
        public event EventHandler<LinkFollowedEventArgs> LinkFollowed;
        public event EventHandler LinkReset;
        #endregion        
        
        public List(IWidgetContainer parent) : base(parent) {
            Initialize();
        }

        internal List(IWidgetContainer parent, int id, string name) : base(parent, id, name) {
            Initialize();
        }

        /// <summary>
        /// First clears each action button's back-reference to this list, while the collection
        /// still holds the buttons, then clears the collection's commands and destroys the base
        /// widget.
        /// </summary>
        public override void Destroy()
        {
            ListActionButtonCollection buttonActions = ButtonActions;
            for (int i = 0; i < buttonActions.Count; i++)
            {
                buttonActions[i].Widget.ListWhereListActionButton = null;
            }
            ButtonActions.ClearCommands();
            base.Destroy();
        }

        /// <remarks>called on design time to adjust the command blocks</remarks>
        internal void HandleButtonDestroyed(Button btn)
        {
            // Only buttons registered as action buttons need handling. Any other button leaves the
            // collection and the form's command blocks untouched.
            if (ButtonActions.IsButtonUsedAsActionButton(btn))
            {
                ButtonActions.RemoveButton(btn);
                // Writes the button id low byte first: id 0x0102 becomes {0x02, 0x01}. Together
                // with the opcode, this rebuilds the raw data of the add-button command so the
                // form can find and remove it.
                var buttonId = new byte[] {(byte)(btn.ID & 0xff), (byte)((btn.ID & 0xff00) >> 8)};
                ParentForm.RemoveCmdMatchingRawDataFromFixedCmdBlocksBeforeLastAdd(ID, new byte[] { (byte)HermesFrontendCommand.ADD_LIST_ACTION_BUTTON, buttonId[0], buttonId[1] } );
            }
        }

        /// <summary>
        /// Size used for a new list: 100 by 100.
        /// </summary>
        internal override Size InitialSize {
            get { return new Size(DefaultWidth, DefaultHeight); }
        }

        #region Initialization
        /// <summary>
        /// Sets up the change monitors, each reporting to OnModifiedObject, and creates the root
        /// group. The root is registered under id 0 before any other id is handed out, so
        /// GroupManager never assigns 0.
        /// </summary>
        private void Initialize() {
            _groupIdManager = new GroupManager(this);
            _scrollbarMode = new ObjectChangeMonitor<ScrollbarMode>(OnModifiedObject, ScrollbarMode.AUTO);
            _nativeScrollingEnabled = new ObjectChangeMonitor<bool>(OnModifiedObject, false);
            _resetTarget = new ObjectChangeMonitor<RecordSetViewData>(OnModifiedObject, null);
            _rootGroup = new ListGroup(0);
            _groups.Add((ushort)0, _rootGroup);
            _rootGroup.EnsureVisibleInternal += _rootGroup_EnsureVisibleInternal;
            _rootGroup.RecordsChanged += _rootGroup_RecordsChanged;
            _rootGroup.SetTopInternal += _rootGroup_SetTopInternal;
            _actionButtons = new ObjectChangeMonitor<ListActionButtonCollection>(OnModifiedObject, new ListActionButtonCollection(this));
            _titleWidget = new ObjectChangeMonitor<TextWidgetBase>(OnModifiedObject, null);
        }

        /// <summary>
        /// Keeps a snapshot of the record the root group asked to show at the top.
        /// GetCommandsInternal turns it into a SET_TOP_RECORD command.
        /// </summary>
        private void _rootGroup_SetTopInternal(object sender, ListGroup.EnsureVisibleInternalEventArgs e)
        {
            _newTopRecord = new ListGroup.ItemSnapshotEntry(e.Record);
        }

        /// <summary>
        /// Forwards record changes in the group tree to OnModifiedObject, so the list counts as
        /// modified and a later command pass commits the group.
        /// </summary>
        private void _rootGroup_RecordsChanged(object sender, EventArgs e)
        {
            OnModifiedObject((ListGroup)sender, null, null);
        }

        /// <summary>
        /// Keeps a snapshot of the record to scroll into view. A newer request replaces an older
        /// one that has not been sent yet.
        /// </summary>
        private void _rootGroup_EnsureVisibleInternal(object sender, ListGroup.EnsureVisibleInternalEventArgs e) {
            _ensureVisibleRecord = new ListGroup.ItemSnapshotEntry(e.Record);
        }
        #endregion

        public ListGroup Group {
            get {
                return _rootGroup;
            }
        }

        /// <summary>
        /// Convenience method for collapsing top-level records.
        /// </summary>
        public void Collapse()
        {
            Group.ExpandCollapse(false, ExpandCollapseMode.HANDLE_CHILDREN);
        }

        /// <summary>
        /// Convenience method for expanding top-level records.
        /// </summary>
        public void Expand()
        {
            Group.ExpandCollapse(true, ExpandCollapseMode.HANDLE_CHILDREN);
        }

        public ScrollbarMode ScrollbarMode {
            get {
                return _scrollbarMode.Value;
            }
            set {
                // Assigning through the monitor marks the value as changed, which leads to an
                // ENABLE_SCROLLBAR command on the next pass.
                _scrollbarMode.Value = value;
            }
        }

        public bool NativeScrollingEnabled
        {
            get
            {
                return _nativeScrollingEnabled.Value;
            }
            set
            {
                _nativeScrollingEnabled.Value = value;
            }
        }

        public RecordSetViewData ResetTarget
        {
            get
            {
                return (RecordSetViewData)_resetTarget;
            }
            set
            {
                _resetTarget.Value = value;
            }
        }

        /// <summary>
        /// AnyButton- or Label-Object with title of this list.
        /// Is set by default when ItemId of Button or Label is equal to the ListId in the parentform.
        /// Also changes of screen-resolution have no impact when set.
        /// </summary>
        public TextWidgetBase TitleWidget
        {
            get
            {
                return _titleWidget.Value;
            }
            set
            {
                // Null is allowed and produces REMOVE_TITLE_WIDGET on the next command pass. Any
                // widget other than a Button or a Label is rejected before the monitor is touched.
                if (value is Button || value is Label || value == null)
                {
                    _titleWidget.Value = value;
                }
                else
                {
                    throw new ArgumentException("The object passed to the TitleWidget property is not a Button or a Label.");
                }
            }
        }

        /// <summary>
        /// Sends a command to the handheld to reset the hierarchical list display
        /// and switch back to displaying the resetTargetRecordSet.
        /// The command will be empty if the used List already displays the ResetTarget.
        /// Otherwise the ResetTarget is set and a Command is assigned to the form for reseting 
        /// the ListData.
        /// The next list command will reset to the ResetTarget, and the next Commandblock will 
        /// include data that sets resettarget and resets the List-data.
        /// </summary>
        public void ResetListLink()
        {
            // Queues a single-byte RESET_LIST_LINK command.
            AddSetCommand(CreateResetListLinkCommand());
        }
        public ListActionButtonCollection ButtonActions
        {
            get
            {
                return _actionButtons.Value;
            }
        }
        /// <exclude/>
        ///<summary>
        ///To fix screen-designer-bug we need to set ClientSize
        ///at onLoad-Event, if the actual ClientSize is null. But this will also remove a
        ///ClientSize set in design-time - this is workaround until the screen designer is changed 
        ///or native scrolling is used
        ///</summary>
        internal bool AllowScreenDesignerFix
        {
            get
            {
                return _allowScreenDesignerFix;
            }
            set
            {
                _allowScreenDesignerFix = value;
            }
        }
        /// <summary>
        /// Sets the ListWhereListActionButton property to this list and gives the Button
        /// transmit the command to add a button to the list-selection-bar.
        /// </summary>
        /// <exception cref="ArgumentNullException"/>
        internal void AddListActionButton(Button button, ListActionForButton action)
        {
            // Only queues the ADD_LIST_ACTION_BUTTON command in the form's fixed command blocks.
            // It does not add the button to ButtonActions.
            if (button == null)
            {
                throw new ArgumentNullException("Button is null");
            }
            //Buttons always on top of list
            AddCmdToFormFixedCmdBlocksBeforeLastAdd(ProtocolFactory.CreateCommand(CreateAddButtonCommand(button.ID, action)));
        }
        /// <remarks>Command is added even if no button will be removed. 
        /// So use only if needed.</remarks>
        /// <exception cref="InvalidOperationException"/>
        internal void ClearListActionButtonsWithCommand()
        {
            // Queues the one-byte CLEAR_LIST_ACTION_BUTTONS command.
            AddCmdToFormFixedCmdBlocksBeforeLastAdd(ProtocolFactory.CreateCommand(CreateClearButtonsCommand()));
        }

        /// <summary>
        /// Size of the content area of the List control.
        /// </summary>
        public Size ClientSize {
            get {
                return GetClientSize();
            }
        }

        /// <summary>
        /// Lets the base widget try the bytes first. Otherwise reads one opcode at startPos and
        /// moves endPos past its arguments. For example, SET_NUMBER_OF_COLUMNS at startPos 10
        /// leaves endPos at 12. An unknown opcode leaves endPos at startPos and returns false. Any
        /// failure, including reading past the end of data, is rethrown as ParseWidgetException.
        /// </summary>
        internal override bool ParseCommand(IList<byte> data, int startPos, out int endPos, IResources res) {

            // parse the common part
            bool result = base.ParseCommand(data, startPos, out endPos, res);
            if (!result) {
                // parse the special part if necessary
                endPos = startPos;
                try {
                    HermesFrontendCommand cmdByte = (HermesFrontendCommand)data[endPos++];
                    switch (cmdByte) {
                        case HermesFrontendCommand.SET_NUMBER_OF_COLUMNS: {
                            // The single argument byte gives a column count from 0 to 255.
                            _rootGroup.ItemsPerRow = (int)data[endPos++];
                            result = true;
                        } break;

                        case HermesFrontendCommand.ENABLE_SCROLLBAR: {
                            ScrollbarMode = (ScrollbarMode)data[endPos++];
                            result = true;
                        } break;

                        case HermesFrontendCommand.ENABLE_NATIVE_SCROLLING:
                            {
                                // Any non-zero byte turns native scrolling on.
                                NativeScrollingEnabled = (data[endPos++] != 0);
                                result = true;
                            } break;

                        case HermesFrontendCommand.SET_ROOT_RECORD_DEFINITION: {
                            // The definition id is a two-byte value, read through
                            // CommandBlock.GetUShort.
                            int defId = CommandBlock.GetUShort(data, endPos);
                            endPos += 2;
                            // Without loaded record definitions, a RecordDefinition carrying only
                            // the id is created. With them, an id that is not among them fails the
                            // parse.
                            if (res.RecordDefinitions == null) {
                                _rootGroup.Definition = new RecordDefinition(defId);
                            } else
                            {
                                RecordDefinition resRecordDef;
                                if(!res.RecordDefinitions.ByID.TryGetValue(defId, out resRecordDef))
                                {
                                    throw new InvalidOperationException(string.Format("Error when reading resources for List {0}: " +
                                        "Can not get record definition with id {1}", this, defId));
                                }
                                _rootGroup.Definition = res.RecordDefinitions.ByID[defId];
                            }
                            result = true;
                        } break;

                        case HermesFrontendCommand.ADD_LIST_ACTION_BUTTON: {
                            int buttonId = CommandBlock.GetUShort(data, endPos);
                            endPos += 2;
                            // Argument layout: two-byte button id, then one action byte.
                            var reason = (ListActionForButton)data[endPos++];
                            // Throws InvalidOperationException if the id is missing from the form
                            // or belongs to a widget that is not a button.
                            Button button = GetButtonWithIDFromParentForm(buttonId);
                            ButtonActions.Add(button, reason);
                            result = true;
                        } break;

                        case HermesFrontendCommand.CLEAR_LIST_ACTION_BUTTONS:
                            // Has no argument bytes. It queues a clear-buttons command into the
                            // form's fixed command blocks.
                            ClearListActionButtonsWithCommand();
                            result = true;
                            break;

                        case HermesFrontendCommand.SET_TITLE_WIDGET:
                            {
                                // If no leaf widget has this id, the title widget stays as it was
                                // and the command still counts as parsed. A match that is not a
                                // Button or Label makes the cast or the setter throw, which
                                // surfaces as ParseWidgetException.
                                int widgetId = CommandBlock.GetUShort(data, endPos);
                                endPos += 2;
                                foreach (Widget childWidget in ParentForm.GetLeafWidgets())
                                {
                                    if (childWidget.ID == widgetId)
                                    {
                                        TitleWidget = (TextWidgetBase)childWidget;
                                        break;
                                    }
                                }
                                result = true;
                            }
                            break;

                        case HermesFrontendCommand.REMOVE_TITLE_WIDGET:
                            // Clearing the title widget marks it as changed, so
                            // REMOVE_TITLE_WIDGET is emitted on the next command pass.
                            TitleWidget = null;
                            result = true;
                            break;

                            

                        default:
                            // Steps back over the opcode byte so that endPos equals startPos for a
                            // command this widget does not handle.
                            endPos--;
                            break;
                    }
                }
                catch (InvalidOperationException e)
                {
                    // This catch must come before the general one so that lookup failures keep
                    // their own message.
                    throw new ParseWidgetException(this, "Exception while parsing List - Invalid operation", e);
                }
                catch (Exception e) {
                    throw new ParseWidgetException(this, "The command cannot be parsed --> HList", e);
                }
            }
            return result;
        }

        /// <summary>
        /// Takes the first leaf widget whose id matches. If that widget is not a Button, it throws
        /// instead of searching further.
        /// </summary>
        private Button GetButtonWithIDFromParentForm(int id)
        {
            Button theButton = null;
            foreach (Widget childWidget in ParentForm.GetLeafWidgets())
            {
                if (childWidget.ID == id)
                {
                    if (childWidget is Button)
                    {
                        theButton = (Button)childWidget;
                        break;
                    }
                    else
                    {
                        throw new InvalidOperationException("Id " + id + " does not belong to a button-widget!");
                    }
                }
            }
            if (theButton == null)
            {
                throw new InvalidOperationException("Button with id " + id + " does not exist in the form!");
            }
            return theButton;
        }

        #region Create data commands
        /// <summary>
        /// The root form is [APPEND_RECORD, length, data]. The group form is [APPEND_RECORD_GROUP,
        /// group id (2), length, data]. For example, a 5-byte record for group 7 yields a 9-byte
        /// array. Each length is stored in a single byte.
        /// </summary>
        internal static IList<byte> CreateAppendRecordCommand(ushort groupId, IList<byte> recordData)
        {
            if (groupId == 0)
            {
                // new command-data-size = 1 (cmd) + 1 (size) + 1 (templateindex) + datasize <= MAX_CMD_DATA_LENGTH
                if (recordData.Count + 2 > MAX_CMD_DATA_LENGTH)
                {
                    throw new ArgumentOutOfRangeException("recordData", "The maximum length of the commands data is " + (MAX_CMD_DATA_LENGTH - 2) + " bytes.");
                }
                byte[] data = new byte[2 + recordData.Count];
                data[0] = (byte)HermesFrontendCommand.APPEND_RECORD;
                data[1] = (byte)recordData.Count;
                recordData.CopyTo(data, 2);
                return data;
            }
            else
            {
                // data[4] = recordsize
                if (recordData.Count + 4 > MAX_CMD_DATA_LENGTH)
                {
                    throw new ArgumentOutOfRangeException("recordData", "The maximum length of the commands data is " + (MAX_CMD_DATA_LENGTH - 2) + " bytes.");
                }
                byte[] data = new byte[4 + recordData.Count];
                data[0] = (byte)HermesFrontendCommand.APPEND_RECORD_GROUP;
                CommandBlock.SetShort(groupId, data, 1);
                data[3] = (byte)recordData.Count;
                recordData.CopyTo(data, 4);
                return data;
            }
        }

        /// <summary>
        /// Accepts definition ids from 0 to 0xFFFF. The command is 3 bytes for the root and 5 bytes
        /// for a group, with the group id placed before the definition id.
        /// </summary>
        internal static IList<byte> CreateSetRecordDefinitionCommand(ushort groupId, int id)
        {
            if (id > 0xFFFF || id < 0)
            {
                throw new ArgumentOutOfRangeException("templateIndex", "min = 0; max = 0xFFFF");
            }
            IList<byte> data;

            data = new List<byte>(5);
            if (groupId == 0)
            {
                data.Add((byte)HermesFrontendCommand.SET_RECORD_DEFINITION);
            }
            else
            {
                data.Add((byte)HermesFrontendCommand.SET_RECORD_DEFINITION_GROUP);
                CommandBlock.AddShort(groupId, data);
            }
            CommandBlock.AddShort((ushort)id, data);
            return data;
        }

        /// <summary>
        /// Count must fit in one byte. The root form is 2 bytes and the group form is 4.
        /// </summary>
        internal static IList<byte> CreateSetNumberOfColumnsCommand(ushort groupId, int count)
        {
            if (count > 255 || count < 0)
            {
                throw new ArgumentOutOfRangeException("count", "min = 0; max = 255");
            }
            byte[] data;
            if (groupId == 0)
            {
                data = new byte[2];
                data[0] = (byte)HermesFrontendCommand.SET_NUMBER_OF_COLUMNS;
                data[1] = (byte)count;
            }
            else
            {
                data = new byte[4];
                data[0] = (byte)HermesFrontendCommand.SET_NUMBER_OF_COLUMNS_GROUP;
                CommandBlock.SetShort(groupId, data, 1);
                data[3] = (byte)count;
            }
            return data;
        }

        /// <summary>
        /// Reuses the append layout and only swaps the opcode. This works as long as the
        /// insert-first command keeps the same argument layout as append.
        /// </summary>
        internal static IList<byte> CreateInsertFirstRecordCommand(ushort groupId, IList<byte> recordData)
        {
            IList<byte> data = CreateAppendRecordCommand(groupId, recordData);
            if (groupId == 0)
            {
                data[0] = (byte)HermesFrontendCommand.INSERT_FIRST_RECORD;
            }
            else
            {
                data[0] = (byte)HermesFrontendCommand.INSERT_FIRST_RECORD_GROUP;
            }
            return data;
        }

        /// <summary>
        /// The root form is [op, reference record id (2), length, data]. The group form puts a
        /// two-byte group id right after the opcode, which moves everything after it by two bytes.
        /// </summary>
        internal static IList<byte> CreateInsertRecordBeforeCommand(ushort groupId, int refRecordID, IList<byte> recordData)
        {
            if (refRecordID > 0xffff || refRecordID < 0)
            {
                throw new ArgumentOutOfRangeException("refRecordID", "min = 0; max = 0xFFFF");
            }
            byte[] data;
            if (groupId == 0)
            {
                if (recordData.Count + 4 > MAX_CMD_DATA_LENGTH)
                {
                    throw new ArgumentOutOfRangeException("recordData", "The maximum length of the commands data is " + (MAX_CMD_DATA_LENGTH - 4) + " bytes.");
                }
                data = new byte[4 + recordData.Count];
                data[0] = (byte)HermesFrontendCommand.INSERT_RECORD_BEFORE;
                CommandBlock.SetShort((ushort)refRecordID, data, 1);
                data[3] = (byte)recordData.Count;
                recordData.CopyTo(data, 4);
            }
            else
            {
                if (recordData.Count + 6 > MAX_CMD_DATA_LENGTH)
                {
                    throw new ArgumentOutOfRangeException("recordData", "The maximum length of the commands data is " + (MAX_CMD_DATA_LENGTH - 4) + " bytes.");
                }
                data = new byte[6 + recordData.Count];
                data[0] = (byte)HermesFrontendCommand.INSERT_RECORD_BEFORE_GROUP;
                CommandBlock.SetShort(groupId, data, 1);
                CommandBlock.SetShort((ushort)refRecordID, data, 3);
                data[5] = (byte)recordData.Count;
                recordData.CopyTo(data, 6);
            }
            return data;
        }

        /// <summary>
        /// Builds the insert-before layout and replaces only the opcode, so both commands share one
        /// argument layout.
        /// </summary>
        internal static IList<byte> CreateInsertRecordAfterCommand(ushort groupId, int refRecordID, IList<byte> recordData)
        {
            IList<byte> data = CreateInsertRecordBeforeCommand(groupId, refRecordID, recordData);
            if (groupId == 0)
            {
                data[0] = (byte)HermesFrontendCommand.INSERT_RECORD_AFTER;
            }
            else
            {
                data[0] = (byte)HermesFrontendCommand.INSERT_RECORD_AFTER_GROUP;
            }
            return data;
        }

        /// <summary>
        /// The root form is 3 bytes: opcode and record id. The group form is 5 bytes, with the
        /// group id ahead of the record id.
        /// </summary>
        internal static IList<byte> CreateRemoveRecordCommand(ushort groupId, int recordID)
        {
            if (recordID > 0xffff || recordID < 0)
            {
                throw new ArgumentOutOfRangeException("recordID", "min = 0; max = 0xFFFF");
            }
            byte[] data;
            if (groupId == 0)
            {
                data = new byte[3];
                data[0] = (byte)HermesFrontendCommand.REMOVE_RECORD;
                CommandBlock.SetShort((ushort)recordID, data, 1);
            }
            else
            {
                data = new byte[5];
                data[0] = (byte)HermesFrontendCommand.REMOVE_RECORD_GROUP;
                CommandBlock.SetShort(groupId, data, 1);
                CommandBlock.SetShort((ushort)recordID, data, 3);
            }
            return data;
        }

        /// <summary>
        /// The root form is the bare opcode. A group needs three bytes to carry its id.
        /// </summary>
        internal static IList<byte> CreateClearRecordsCommand(ushort groupId)
        {
            if (groupId == 0)
            {
                return new byte[] { (byte)HermesFrontendCommand.CLEAR_RECORDS };
            }
            else
            {
                byte[] data = new byte[3];
                data[0] = (byte)HermesFrontendCommand.CLEAR_RECORDS_GROUP;
                CommandBlock.SetShort(groupId, data, 1);
                return data;
            }
        }

        /// <summary>
        /// Same layout as insert-before, with the target record id in place of the reference id.
        /// </summary>
        internal static IList<byte> CreateUpdateRecordCommand(ushort groupId, int recordId, IList<byte> recordData)
        {
            if (recordId > 0xffff || recordId < 0)
            {
                throw new ArgumentOutOfRangeException("recordID", "min = 0; max = 0xFFFF");
            }
            byte[] data;
            if (groupId == 0)
            {
                if (recordData.Count + 4 > MAX_CMD_DATA_LENGTH)
                {
                    throw new ArgumentOutOfRangeException("recordData", "The maximum length of the commands data is " + (MAX_CMD_DATA_LENGTH - 4) + " bytes.");
                }
                data = new byte[4 + recordData.Count];
                data[0] = (byte)HermesFrontendCommand.UPDATE_RECORD;
                CommandBlock.SetShort((ushort)recordId, data, 1);
                data[3] = (byte)recordData.Count;
                recordData.CopyTo(data, 4);
            }
            else
            {
                if (recordData.Count + 6 > MAX_CMD_DATA_LENGTH)
                {
                    throw new ArgumentOutOfRangeException("recordData", "The maximum length of the commands data is " + (MAX_CMD_DATA_LENGTH - 4) + " bytes.");
                }
                data = new byte[6 + recordData.Count];
                data[0] = (byte)HermesFrontendCommand.UPDATE_RECORD_GROUP;
                CommandBlock.SetShort(groupId, data, 1);
                CommandBlock.SetShort((ushort)recordId, data, 3);
                data[5] = (byte)recordData.Count;
                recordData.CopyTo(data, 6);
            }
            return data;
        }

        /// <summary>
        /// The template id is written as one byte, so it must be 0 to 255, while the record id
        /// takes two bytes.
        /// </summary>
        internal static IList<byte> CreateUpdateRecordTemplateCommand(ushort groupId, int recordId, int templateId)
        {
            if (recordId > 0xffff || recordId < 0)
            {
                throw new ArgumentOutOfRangeException("recordID", "min = 0; max = 0xFFFF");
            }
            if (templateId > 255 || templateId < 0)
            {
                throw new ArgumentOutOfRangeException("templateID", "min = 0; max = 0xFF");
            }
            byte[] data;
            if (groupId == 0)
            {
                data = new byte[4];
                data[0] = (byte)HermesFrontendCommand.UPDATE_RECORD_DEFINITION;
                CommandBlock.SetShort((ushort)recordId, data, 1);
                data[3] = (byte)templateId;
            }
            else
            {
                data = new byte[6];
                data[0] = (byte)HermesFrontendCommand.UPDATE_RECORD_DEFINITION_GROUP;
                CommandBlock.SetShort(groupId, data, 1);
                CommandBlock.SetShort((ushort)recordId, data, 3);
                data[5] = (byte)templateId;
            }
            return data;
        }

        /// <summary>
        /// Changes the template of a whole group, not of a single record. The template id is
        /// limited to one byte.
        /// </summary>
        internal static IList<byte> CreateUpdateGroupTemplateCommand(ushort groupId, int templateId)
        {
            if (templateId > 255 || templateId < 0)
            {
                throw new ArgumentOutOfRangeException("templateID", "min = 0; max = 0xFF");
            }
            byte[] data;
            if (groupId == 0)
            {
                data = new byte[2];
                data[0] = (byte)HermesFrontendCommand.UPDATE_GROUP_DEFINITION;
                data[1] = (byte)templateId;
            }
            else
            {
                data = new byte[4];
                data[0] = (byte)HermesFrontendCommand.UPDATE_GROUP_DEFINITION_GROUP;
                CommandBlock.SetShort(groupId, data, 1);
                data[3] = (byte)templateId;
            }
            return data;
        }

        /// <summary>
        /// The root form is [op, record id (2), cell index, length, data], so cell data starts at
        /// offset 5. The group form starts it at offset 7.
        /// </summary>
        internal static IList<byte> CreateUpdateRecordCellCommand(ushort groupId, int recordId, int cellIndex, IList<byte> cellData)
        {
            if (recordId > 0xffff || recordId < 0)
            {
                throw new ArgumentOutOfRangeException("recordID", "min = 0; max = 0xFFFF");
            }
            if (cellIndex > 255 || cellIndex < 0)
            {
                throw new ArgumentOutOfRangeException("cellIndex", "min = 0; max = 0xFF");
            }
            byte[] data;
            if (groupId == 0)
            {
                if (cellData.Count + 5 > MAX_CMD_DATA_LENGTH)
                {
                    throw new ArgumentOutOfRangeException("cellData", "The maximum length of the commands data is " + (MAX_CMD_DATA_LENGTH - 4) + " bytes.");
                }
                data = new byte[5 + cellData.Count];
                data[0] = (byte)HermesFrontendCommand.UPDATE_RECORD_CELL;
                CommandBlock.SetShort((ushort)recordId, data, 1);
                data[3] = (byte)cellIndex;
                data[4] = (byte)cellData.Count;
                cellData.CopyTo(data, 5);
            }
            else
            {
                if (cellData.Count + 7 > MAX_CMD_DATA_LENGTH)
                {
                    throw new ArgumentOutOfRangeException("cellData", "The maximum length of the commands data is " + (MAX_CMD_DATA_LENGTH - 4) + " bytes.");
                }
                data = new byte[7 + cellData.Count];
                data[0] = (byte)HermesFrontendCommand.UPDATE_RECORD_CELL_GROUP;
                CommandBlock.SetShort(groupId, data, 1);
                CommandBlock.SetShort((ushort)recordId, data, 3);
                data[5] = (byte)cellIndex;
                data[6] = (byte)cellData.Count;
                cellData.CopyTo(data, 7);
            }
            return data;
        }

        /// <summary>
        /// Record set ids take two bytes. The command is 3 bytes for the root and 5 for a group.
        /// </summary>
        internal static IList<byte> CreateLoadRecordSetCommand(ushort groupId, int recordSetId)
        {
            if (recordSetId > 0xffff || recordSetId < 0)
            {
                throw new ArgumentOutOfRangeException("recordSetId", "min = 0; max = 0xFFFF");
            }
            byte[] data;
            if (groupId == 0)
            {
                data = new byte[3];
                data[0] = (byte)HermesFrontendCommand.LOAD_RECORD_SET;
                CommandBlock.SetShort((ushort)recordSetId, data, 1);
            }
            else
            {
                data = new byte[5];
                data[0] = (byte)HermesFrontendCommand.LOAD_RECORD_SET_GROUP;
                CommandBlock.SetShort(groupId, data, 1);
                CommandBlock.SetShort((ushort)recordSetId, data, 3);
            }
            return data;
        }
        /// <summary>
        /// Announces newGroupId as a child group of the item parentItemId inside parentGroupId. The
        /// root form leaves out the parent group id.
        /// </summary>
        internal static IList<byte> CreateCreateGroupCommand(ushort parentGroupId, int parentItemId, ushort newGroupId)
        {
            if (parentItemId > 0xffff || parentItemId < 0)
            {
                throw new ArgumentOutOfRangeException("itemId", "min = 0; max = 0xFFFF");
            }
            byte[] data;
            if (parentGroupId == 0)
            {
                data = new byte[5];
                data[0] = (byte)HermesFrontendCommand.CREATE_GROUP;
                CommandBlock.SetShort((ushort)parentItemId, data, 1);
                CommandBlock.SetShort(newGroupId, data, 3);
            }
            else
            {
                data = new byte[7];
                data[0] = (byte)HermesFrontendCommand.CREATE_GROUP_GROUP;
                CommandBlock.SetShort(parentGroupId, data, 1);
                CommandBlock.SetShort((ushort)parentItemId, data, 3);
                CommandBlock.SetShort(newGroupId, data, 5);
            }
            return data;
        }
        /// <summary>
        /// Both ids are written as two-byte values, and group 0 selects the shorter root form.
        /// </summary>
        internal static IList<byte> CreateEnsureVisibleCommand(int groupId, int recordId)
        {
            byte[] data;
            if (groupId == 0)
            {
                data = new byte[3];
                data[0] = (byte)HermesFrontendCommand.ENSURE_VISIBLE;
                CommandBlock.SetShort((ushort)recordId, data, 1);
            }
            else
            {
                data = new byte[5];
                data[0] = (byte)HermesFrontendCommand.ENSURE_VISIBLE_GROUP;
                CommandBlock.SetShort((ushort)groupId, data, 1);
                CommandBlock.SetShort((ushort)recordId, data, 3);
            }
            return data;
        }
        /// <summary>
        /// Uses the same layout as the ensure-visible command, with SET_TOP_RECORD opcodes.
        /// </summary>
        internal static IList<byte> CreateSetTopRecordCommand(int groupId, int recordId)
        {
            byte[] data;
            if (groupId == 0)
            {
                data = new byte[3];
                data[0] = (byte)HermesFrontendCommand.SET_TOP_RECORD;
                CommandBlock.SetShort((ushort)recordId, data, 1);
            } else
            {
                data = new byte[5];
                data[0] = (byte)HermesFrontendCommand.SET_TOP_RECORD_GROUP;
                CommandBlock.SetShort((ushort)groupId, data, 1);
                CommandBlock.SetShort((ushort)recordId, data, 3);
            }
            return data;
        }

        /// <summary>
        /// Writes the ScrollbarMode value as a single byte after the opcode.
        /// </summary>
        private IList<byte> CreateSetScrollbarMode(ObjectChangeMonitor<ScrollbarMode> scrollbarMode) {
            return new byte[] { (byte)HermesFrontendCommand.ENABLE_SCROLLBAR, (byte)scrollbarMode.Value };
        }

        /// <summary>
        /// Encodes the flag as 1 or 0, matching the check for a non-zero byte in ParseCommand.
        /// </summary>
        private IList<byte> CreateSetNativeScrollingEnabled(ObjectChangeMonitor<bool> enabled)
        {
            return new byte[] { (byte)HermesFrontendCommand.ENABLE_NATIVE_SCROLLING, (byte)(enabled.Value ? 1 : 0) };
        }

        /// <summary>
        /// Writes the record set id and then the definition id, two bytes each. Both RecordSet and
        /// RecordDefinition are dereferenced.
        /// </summary>
        private IList<byte> CreateSetResetTarget(RecordSetViewData resetTarget)
        {
            var data = new List<byte>();
            data.Add((byte)HermesFrontendCommand.SET_RESET_TARGET);
            CommandBlock.AddShort((ushort) resetTarget.RecordSet.Id, data);
            CommandBlock.AddShort((ushort) resetTarget.RecordDefinition.ID, data);
            return data;
        }

        /// <summary>
        /// Unlike most builders, this has no root-only variant. Group 0 is written as an explicit
        /// id, followed by the mode byte.
        /// </summary>
        internal static IList<byte> CreateCollapseCommand(ushort groupId, byte mode){
            var data = new byte[4];
            data[0] = (byte)HermesFrontendCommand.COLLAPSE;
            CommandBlock.SetShort(groupId, data, 1);
            data[3] = mode;
            return data;
        }

        /// <summary>
        /// Four bytes: opcode, two-byte group id and mode. The root group is addressed as id 0.
        /// </summary>
        internal static IList<byte> CreateExpandCommand(ushort groupId, byte mode)
        {
            var data = new byte[4];
            data[0] = (byte)HermesFrontendCommand.EXPAND;
            CommandBlock.SetShort(groupId, data, 1);
            data[3] = mode;
            return data;
        }
        /// <summary>
        /// Four bytes: opcode, two-byte button id and action byte. ParseCommand reads
        /// ADD_LIST_ACTION_BUTTON in the same order.
        /// </summary>
        internal static IList<byte> CreateAddButtonCommand(int buttonId, ListActionForButton action)
        {
            var cmdData = new List<byte>();
            cmdData.Add((byte) HermesFrontendCommand.ADD_LIST_ACTION_BUTTON);
            var data = new byte[2];
            CommandBlock.SetShort((ushort)buttonId, data, 0);
            cmdData.AddRange(data);
            cmdData.Add((byte)action);
            return cmdData.ToArray();
        }

        /// <summary>
        /// Three bytes: opcode and two-byte widget id. ParseCommand looks the id up among the
        /// form's leaf widgets.
        /// </summary>
        internal static IList<byte> CreateSetTitleWidgetCommand(int widgetId)
        {
            var cmdData = new List<byte>();
            cmdData.Add((byte)HermesFrontendCommand.SET_TITLE_WIDGET);
            var data = new byte[2];
            CommandBlock.SetShort((ushort)widgetId, data, 0);
            cmdData.AddRange(data);
            return cmdData.ToArray();
        }

        /// <summary>
        /// Single opcode, with no arguments.
        /// </summary>
        internal static IList<byte> CreateClearButtonsCommand()
        {
            return new byte[1] { (byte)HermesFrontendCommand.CLEAR_LIST_ACTION_BUTTONS };
        }

        /// <summary>
        /// Single opcode, with no arguments.
        /// </summary>
        internal static IList<byte> CreateResetListLinkCommand()
        {
            return new byte[1] { (byte)HermesFrontendCommand.RESET_LIST_LINK };
        }

        /// <summary>
        /// Single opcode. It is emitted when TitleWidget has been changed to null.
        /// </summary>
        internal static IList<byte> CreateRemoveTitleWidgetCommand()
        {
            return new byte[1] { (byte)HermesFrontendCommand.REMOVE_TITLE_WIDGET };
        }
        #endregion

        /// <summary>
        /// Collects the base widget's commands, then commands for changed list properties, then the
        /// group tree's changes, and finally the ensure-visible and set-top commands. With clear
        /// false, the monitors keep their changes so the same commands can be produced again. The
        /// pending ensure-visible and top-record targets are dropped either way.
        /// </summary>
        internal override GALVONIA.WelraNor.Utils.ICommandList GetCommandsInternal(bool clear) {
            var commands = ProtocolFactory.CreateCommandList();
            commands.Add(base.GetCommandsInternal(clear));
            _rootGroup.UpdateExpandCollapseState(); // Inside GetCommands to enable automatic changing from Expanded to collapsed with history.onPop() for subjects
            // Each property block first checks IsChanged. Calling AcceptChanges only when clear is
            // true keeps the change pending for a later transmitting pass.
            if (_scrollbarMode.IsChanged) {
                commands.Add(ProtocolFactory.CreateCommand(CreateSetScrollbarMode(_scrollbarMode)));
                if (clear) _scrollbarMode.AcceptChanges();
            }
            if (_nativeScrollingEnabled.IsChanged)
            {
                commands.Add(ProtocolFactory.CreateCommand(CreateSetNativeScrollingEnabled(_nativeScrollingEnabled)));
                if (clear) _nativeScrollingEnabled.AcceptChanges();
            }
            if (_resetTarget.IsChanged)
            {
                commands.Add(ProtocolFactory.CreateCommand(CreateSetResetTarget((RecordSetViewData)_resetTarget)));
                if (clear) _resetTarget.AcceptChanges();
            }
            if (_titleWidget.IsChanged)
            {
                // Sends REMOVE_TITLE_WIDGET when the widget was cleared. Otherwise it sends
                // SET_TITLE_WIDGET with the widget's id.
                if (_titleWidget.Value == null)
                {
                    commands.Add(ProtocolFactory.CreateCommand(CreateRemoveTitleWidgetCommand()));
                } else
                {
                    var titleWidgetId = _titleWidget.Value.ID;
                    commands.Add(ProtocolFactory.CreateCommand(CreateSetTitleWidgetCommand((int)titleWidgetId)));
                }
                if (clear) _titleWidget.AcceptChanges();
            }
            // Built on every pass, even when the root group has no changes, so the ensure-visible
            // and top-record checks below can read its targets and flags.
            var commitContext = new CommitContext(_groupIdManager, clear, _ensureVisibleRecord, _newTopRecord);
            // Passing null as the first argument commits the tree starting at the root.
            if (_rootGroup.IsChanged) {
                commands.Add(_rootGroup.CommitChanges(null, commitContext, ListGroupCommandBuilder.ManualExpandCollapseMode.None));
            }
            //Move ensure visible to end of command-block.
            if (commitContext.EnsureVisibleRecord != null && !commitContext.EnsuredVisible)
            {
                // The group id comes from the group of the snapshotted record. Because it is added
                // after the group's commands, this command follows any records those commands add
                // in the same block.
                commands.Add(ProtocolFactory.CreateCommand(CreateEnsureVisibleCommand(commitContext.EnsureVisibleRecord.Item.Group.Group.GroupId, commitContext.EnsureVisibleRecord.Item.Id)));
            }
            if (commitContext.NewTopRecord != null && !commitContext.SetTopRecord)
            {
                // Added only when the group commit did not already set the top record, the same
                // rule as for ensure-visible.
                commands.Add(ProtocolFactory.CreateCommand(CreateSetTopRecordCommand(commitContext.NewTopRecord.Item.Group.Group.GroupId, commitContext.NewTopRecord.Item.Id)));
            }
            // Cleared after every pass, so a request is sent at most once and a pass with clear
            // false still uses it up.
            _ensureVisibleRecord = null;
            _newTopRecord = null;
            return commands;
        }

        #region Data received
        
        /// <summary>
        /// Returns false for a block addressed to another widget id. Otherwise it returns true,
        /// even when no event could be parsed.
        /// </summary>
        internal override bool DecodeReceivedCommandBlock(ICommandBlock data) {
            if (ID != data.ID) {
                return false;
            }
            // pos moves forward by the byte count each event parser returns. The loop ends when
            // pos reaches the end of the data or the next package is not an accepted event.
            for (int pos = 0; pos < data.CommandData.Count; ) {
                // Each package view starts at the current position and runs to the end of the
                // block, so parsers index from 0 and report their own length.
                var pack = data.CommandData.GetSubView(pos, data.CommandData.Count - pos);
                HermesFrontendEvent eventType;
                if (!ParseCommandBlock(pack, out eventType, AcceptingEvents)) {
                    break;
                }
                using (EventLogger.EventScope(Name, eventType.ToString())) {
                    pos += ExecuteEvent(pack, eventType);
                }
            }
            return true;
        }

        /// <summary>
        /// Returns a new array on every call. These six event types are exactly the ones handled by
        /// the private ExecuteEvent.
        /// </summary>
        internal override IEnumerable<HermesFrontendEvent> AcceptingEvents {
            get {
                return new[] {
                    HermesFrontendEvent.CELL_EVENT, 
                    HermesFrontendEvent.EXPANDED,
                    HermesFrontendEvent.COLLAPSED,
                    HermesFrontendEvent.LIST_DATA,
                    HermesFrontendEvent.LIST_LINK_FOLLOWED,
                    HermesFrontendEvent.LIST_LINK_RESET
                };
            }
        }

        // unreachable - events handled directly in DecodeReceivedCommandBlock()
        internal override void ExecuteEvent(ICommandBlock data, HermesFrontendEvent eventType) {
            throw new NotImplementedException("unreachable - events handled directly in DecodeReceivedCommandBlock() - " + eventType);
        }

        /// <summary>
        /// Sends each event to its parser and returns the number of bytes consumed. EXPANDED and
        /// COLLAPSED use 5, LIST_LINK_FOLLOWED 6 and LIST_LINK_RESET 1. CELL_EVENT and LIST_DATA
        /// take their lengths from the package. Any other type returns 0.
        /// </summary>
        private int ExecuteEvent(DataPackageView pack, HermesFrontendEvent eventType) {
            switch (eventType) {
                case HermesFrontendEvent.CELL_EVENT:
                    return ParseCellEvent(pack);
                case HermesFrontendEvent.EXPANDED:
                    return ParseExpanded(pack);
                case HermesFrontendEvent.COLLAPSED:
                    return ParseCollapsed(pack);
                case HermesFrontendEvent.LIST_DATA:
                    return ParseListData(pack);
                case HermesFrontendEvent.LIST_LINK_FOLLOWED:
                    return ParseListLinkFollowed(pack);
                case HermesFrontendEvent.LIST_LINK_RESET:
                    return ParseLinkReset(pack);
                default:
                    return 0;
            }
        }

        /// <summary>
        /// Layout: group id at 1–2, record id at 3–4, cell index at 5, total event length at 6,
        /// sub-type at 7, and the sub-type's payload from 8. BUTTON carries x and y at 8 and 10.
        /// CELL_REGION carries a region byte at 8 and a point at 9 and 11. Gestures start at 8, or
        /// at 9 after a region byte. The length from byte 6 is returned even for sub-types this
        /// method does not handle.
        /// </summary>
        private int ParseCellEvent(DataPackageView pack) {
            ushort groupID = CommandBlock.GetUShort(pack, 1);
            int recordID = CommandBlock.GetUShort(pack, 3);
            int cellIndex = pack[5];
            int eventLength = pack[6];
            byte eventType = pack[7];
            
            IRecord record = null;
            
            // If we never received any data, we'll use the root-record-set
            if (_linkedRecordSet == null) {
                // An unknown group id leaves record null, which is reported as an invalid list
                // item and not thrown.
                ListGroup group;
                if(_groups.TryGetValue(groupID, out group))
                {
                    record = group.GetById(recordID);
                }
            }
            else {
                // In a linked list the group id is not used and the record id indexes the linked
                // record set directly.
                record = _linkedRecordSet[recordID];
            }

            // Records that cannot be found raise EventFromInvalidListItem. None of the cell events
            // are raised for them.
            if (record == null) {
                // Ignore events from Invalid List Items
                OnEventFromInvalidListItem(groupID, recordID);
            } else {
                switch ((ListEvent)eventType) {
                    case ListEvent.BUTTON:
                        if (CellButtonClick != null)
                            CellButtonClick.Invoke(this,
                                                   new ListCellButtonClickEventArgs(record, cellIndex, new Point((int)CommandBlock.GetUShort(pack, 8), (int)CommandBlock.GetUShort(pack, 10))));
                        break;
                    case ListEvent.CELL_REGION:
                        if (CellRegionClick != null)
                            CellRegionClick.Invoke(this, new ListCellRegionClickEventArgs(record, cellIndex, pack[8], new Point((int)CommandBlock.GetUShort(pack, 9), (int)CommandBlock.GetUShort(pack, 11))));
                        break;
                    case ListEvent.GESTURE:
                        if (CellGesture != null)
                            CellGesture.Invoke(this, new ListCellGestureEventArgs(record, cellIndex, CreateGesture(pack, 8)));
                        break;
                    case ListEvent.CELL_REGION_GESTURE:
                        if (CellRegionGesture != null)
                            CellRegionGesture.Invoke(this, new ListCellRegionGestureEventArgs(record, cellIndex, pack[8], CreateGesture(pack, 9)));
                        break;

                }

            }

            return eventLength;
        }

        /// <summary>
        /// Layout: group id at 1–2 and record id at 3–4, for 5 bytes in all. Only ListItem records
        /// get OnExpanded; unknown records and other record types are skipped without notice.
        /// </summary>
        private int ParseExpanded(DataPackageView pack)
        {
            var groupId = CommandBlock.GetUShort(pack, 1);
            var recordId = CommandBlock.GetUShort(pack, 3);
            IRecord record = null;
            // If we never received any data, we'll use the root-record-set
            if (_linkedRecordSet == null)
            {
                ListGroup group;
                if (_groups.TryGetValue(groupId, out group))
                {
                    record = group.GetById(recordId);
                }
            }
            else
            {
                record = _linkedRecordSet[ (int)recordId ];
            }
            var item = record as ListItem;
            if (item != null)
            {
                item.OnExpanded();
            }
            return 5;
        }

        /// <summary>
        /// Mirrors ParseExpanded, uses the same 5-byte layout and calls OnCollapsed instead.
        /// </summary>
        private int ParseCollapsed(DataPackageView pack)
        {
            var groupId = CommandBlock.GetUShort(pack, 1);
            var recordId = CommandBlock.GetUShort(pack, 3);
            IRecord record = null;
            // If we never received any data, we'll use the root-record-set
            if (_linkedRecordSet == null)
            {
                ListGroup group;
                if (_groups.TryGetValue(groupId, out group))
                {
                    record = group.GetById(recordId);
                }
            }
            else
            {
                record = _linkedRecordSet[(int)recordId];
            }
            var item = record as ListItem;
            if (item != null)
            {
                item.OnCollapsed();
            }
            return 5;
        }

        /// <summary>
        /// Fragment layout: flags at 1, fragment length at 2, and fragment bytes from 3. For
        /// example, a length of 10 copies pack[3] through pack[12] and returns 13. Once the LAST
        /// fragment arrives, the assembled buffer holds two flag bytes, the updated group and
        /// record ids, the root's modified-records block, a two-byte group count, and then a group
        /// id plus a modified-records block for each group.
        /// </summary>
        private int ParseListData(DataPackageView pack)
        {
            var package = (ListPackage) pack[1];
            int dataLength = pack[2];
            int pos = 2;

            var count = CommandBlock.GetUShort(pack, ref pos);

            // A FIRST package starts a new buffer and discards any fragments left over from an
            // earlier transfer.
            if ((package & ListPackage.FIRST) != 0)
            {
                _listData = new List<byte>();
            }

            // Throw exception if execution reaches here and _listData is null
            if (_listData == null)
            {
                throw new InvalidOperationException("Received LIST_DATA command but missing the first telegram!");
            }

            // Add all incoming data to collect list _listData
            for (var i = 3; i < dataLength + 3; i++)
            {
                _listData.Add(pack[i]);
            }

            // Process data after all data (last telegram) has arrived
            if ((package & ListPackage.LAST) != 0)
            {
                // Reading the root's modified records needs the root definition's data definition,
                // so processing stops here if the list has none.
                if (_rootGroup == null || _rootGroup.Definition == null)
                {
                    throw new InvalidOperationException("List does not know its RecordDefinition!");
                }
                // Reads through the assembled buffer from its start. GetUShort advances
                // listDataPos past each two-byte field.
                var listDataPos = 0;
                // DataFlag: unused
                var dataFlag = _listData[listDataPos++];
                var recordIsChild = (_listData[listDataPos++] & (byte)ListDataFlags.IS_CHILD) == 0;
                var updatedGroupId = CommandBlock.GetUShort(_listData, ref listDataPos);
                var updatedRecordItemId = CommandBlock.GetUShort(_listData, ref listDataPos);

                // Current record (shortest range)
                IRecord currentRecord = null;
                
                // View of the modified records for linked Lists
                var modifiedRecords = GetModifiedRecords(_rootGroup, _listData, ref listDataPos);

                // Get the current record from the root group if updated record is a child
                if (recordIsChild && updatedGroupId == 0)
                {
                    // For a root-level update, the current record is looked up in the root group
                    // or in the linked record set. It stays null when recordIsChild is false.
                    if (_linkedRecordSet == null)
                    {
                        currentRecord = _rootGroup.Group.Records.GetById(updatedRecordItemId);
                    }
                    else
                    {
                        currentRecord = _linkedRecordSet[(int) updatedRecordItemId];
                    }
                }


                // Get the amount of group-datas
                var countOfGroups = CommandBlock.GetUShort(_listData, ref listDataPos);
                // Linked lists can only take the root block, so a non-zero group count stops
                // processing.
                if (countOfGroups > 0 && _linkedRecordSet != null)
                {
                    throw new InvalidOperationException("Cannot handle hierarchy in linked lists!");
                }
                // group blocks
                for (var i = 0; i < countOfGroups; i++)
                {

                    var groupId = CommandBlock.GetUShort(_listData, ref listDataPos);

                    
                    ListGroup group = null;
                    if (!_groups.TryGetValue(groupId, out group))
                    {
                        // Every group block must name a group that is registered in _groups.
                        // Otherwise the rest of the buffer cannot be read and processing stops.
                        throw new InvalidOperationException("Offline List-data contain unknown group-id: " + groupId);
                    }

                    // Assign current record only if updated record is a child and the group id equals the updated group id
                    if (recordIsChild && groupId == updatedGroupId)
                    {
                        // The current record is taken from the group block whose id matches the
                        // updated group id.
                        currentRecord = group.Group.Records.GetById(updatedRecordItemId);
                    }

                    // Create modified records in different groups.
                    // Offline list-data can contain multiple groups with one Record - count = 3     because
                    // ListCoreData and ModifiedRecords -data are two different transmit - elements.
                    modifiedRecords.AddRange(GetModifiedRecords(group, _listData, ref listDataPos));

                }

                // The event carries the current record, which may be null, and every record
                // updated from the root and group blocks.
                if (ListReceivedOfflineData != null)
                {
                    ListReceivedOfflineData(this, new ListReceivedOfflineDataEventArgs(currentRecord, modifiedRecords));
                }
                //Reset Values
                _listData = null;
            }
            // The whole package is three header bytes plus the fragment length.
            return pack[2] + 3;
        }

        private int ParseLinkReset(DataPackageView pack)
        {
            // Switches record lookups back to the record set of ResetTarget. ResetTarget must be
            // set before this event arrives.
            _linkedRecordSet = _resetTarget.Value.RecordSet;
            if (LinkReset != null)
            {
                LinkReset(this, EventArgs.Empty);
            }
            return 1;
        }

        /// <summary>
        /// Layout: group id at 1–2, item id at 3–4 and cell index at 5, for 6 bytes in all.
        /// </summary>
        private int ParseListLinkFollowed(DataPackageView pack)
        {
            var groupId = CommandBlock.GetUShort(pack, 1);
            var itemId = CommandBlock.GetUShort(pack, 3);
            var cellIndex = pack[5];
            IRecord record = null;
            if (_linkedRecordSet == null)
            {
                // Group 0 goes straight to the root without a dictionary lookup. Any other id must
                // be registered, or parsing throws.
                var group = _rootGroup;
                if (groupId != 0 && !_groups.TryGetValue(groupId, out group))
                {
                    throw new InvalidOperationException("Link-Follows event contains unknown group-id: " + groupId);
                }
                record = group.Group.Records.GetById(itemId);
            }
            else
            {
                record = _linkedRecordSet[(int) itemId];
            }
            // The followed cell must hold a RecordSetViewData. Its record set becomes the linked
            // set, so later events resolve record ids there.
            _linkedRecordSet = ((RecordSetViewData) record.Cells[cellIndex].Value).RecordSet;
            if (LinkFollowed != null)
            {
                LinkFollowed(this, new LinkFollowedEventArgs(record, cellIndex));
            }
            return 6;
        }

        /// <summary>
        /// Reads one modified-records block: a two-byte count, then for each record its two-byte id
        /// followed by one two-byte value per Word cell, in cell order. For example, cells [Text,
        /// Word, Word] give Word indices {1, 2}, so each record uses 6 bytes. pos is advanced past
        /// the block for the caller.
        /// </summary>
        private List<IRecord> GetModifiedRecords(ListGroup group, IList<byte> data, ref int pos)
        {
            var result = new List<IRecord>();
            RecordDataDefinition dataDef = null;
            if (_linkedRecordSet == null)
            {
                dataDef = group.Definition.DataDefinition;
            }
            else
            {
                dataDef = _linkedRecordSet.Definition;
            }
            // Cell positions are computed once per block. Only Word cells appear in the data, and
            // all other cells keep their values.
            var wordIndizes = new List<int>();
            for (var i = 0; i < dataDef.Cells.Count; i++)
            {
                if (dataDef.Cells[i].Type == CellType.Word)
                    wordIndizes.Add(i);
            }

            int modifiedRecordsAmount = CommandBlock.GetUShort(data, ref pos);
            for (var o = 0; o < modifiedRecordsAmount; o++)
            {
                var recordId = CommandBlock.GetUShort(data, ref pos);
                IRecord record = null;
                if (_linkedRecordSet == null)
                {
                    record = group.Group.Records.GetById(recordId);
                }
                else
                {
                    record = _linkedRecordSet[(int) recordId];
                }
                for (var i = 0; i < wordIndizes.Count; i++)
                {
                    // Values are set through SetValueInternal.
                    record.Cells[wordIndizes[i]].SetValueInternal(CommandBlock.GetUShort(data, ref pos));
                }
                result.Add(record);
            }
            return result;
        }

        /// <summary>
        /// Raised in place of a cell event when the record cannot be found, so handlers still learn
        /// which group and record id the frontend sent.
        /// </summary>
        private void OnEventFromInvalidListItem(ushort groupId, int recordId) {
            if (EventFromInvalidListItem != null) {
                EventFromInvalidListItem(this, new EventFromInvalidListItemEventArgs(groupId, recordId));
            }
        }

        /// <summary>
        /// Reads 5 bytes from startIndex: the gesture type, then the start x and y as two-byte
        /// values.
        /// </summary>
        private Gesture CreateGesture(DataPackageView pack, int startIndex) {
            byte bGestureType = pack[startIndex];
            var bGestureStart = new Point(CommandBlock.GetUShort(pack, startIndex + 1), CommandBlock.GetUShort(pack, startIndex + 3));
            return new Gesture((GestureType)bGestureType, bGestureStart);
        }
        
        #endregion

        #region GroupManager

        /// <summary>
        /// Called by GroupManager only after GetGroup reported the id as free. Dictionary.Add
        /// throws on a duplicate id.
        /// </summary>
        internal void GroupAssigned(ListGroup group)
        {
            _groups.Add((ushort)group.Group.GroupId, group);
        }

        /// <summary>
        /// Dictionary.Remove does nothing if the id is not registered, so releasing a group twice
        /// does not throw.
        /// </summary>
        internal void GroupReleased(ListGroup group)
        {
            _groups.Remove((ushort)group.Group.GroupId);
        }

        /// <summary>
        /// Returns null for an unregistered id. GroupManager relies on that to find a free id.
        /// </summary>
        internal ListGroup GetGroup(ushort groupId)
        {
            ListGroup group;
            _groups.TryGetValue(groupId, out group);
            return group;
        }

        #endregion
    }
}

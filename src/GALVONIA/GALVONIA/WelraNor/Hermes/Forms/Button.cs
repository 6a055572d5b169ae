/*
 * Models a button on a form: it keeps the button's icon and click behaviour in change monitors,
 * turns changes into command bytes for the frontend, and reads the same bytes back when a stored
 * form definition is parsed. Setting Icon marks it changed, and GetCommandsInternal emits SET_ICON
 * or CLEAR_ICON from it. Setting EventType queues a SET_EVENT_TYPE command straight away.
 * ParseCommand runs the same setters, so loading a definition also queues these commands. Frontend
 * CLICKED and GESTURE events come in through ExecuteEvent and are raised as the Click and Gesture
 * events. A button that serves as a list's action button keeps a link to that list, which is told
 * when the button is destroyed.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using Image = GALVONIA.WelraNor.Hermes.Resources.Image;
using GALVONIA.WelraNor.Serialization;
using System.Xml;
using GALVONIA.Utils;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.Resources;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Hermes.Command.Commands;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    /// <summary>
    /// Represents a hermes button widget
    /// </summary>
    /// <example>The following example demonstrates how to use a button on a form.
    /// <code source="Examples/CS/HermesDevice.cs" region="HermesExplicite" lang="CS"/>
    /// </example>
    [WidgetType(WidgetType.BUTTON)]
    public class Button : TextWidgetBase
    {
        #region Private fields

        /// <summary>
        /// Icon change monitor. Its modified callback is OnModifiedObject, and GetCommandsInternal
        /// checks IsChanged to decide whether to emit an icon command.
        /// </summary>
        private ObjectChangeMonitor<Image> _icon;

        /// <summary>
        /// Starts as CLICK. The EventType setter writes here and also queues the matching frontend
        /// command.
        /// </summary>
        private ObjectChangeMonitor<ButtonEventType> _eventType;

        /// <summary>
        /// The list that uses this button as an action button, or null. UsedAsListActionButton and
        /// Destroy both test it.
        /// </summary>
        private List _listWhereListActionButton;
        #endregion

        #region Ctors
        /// <summary>
        /// Ctor
        /// </summary>
        /// <param name="parent">The parent widget.</param>
        public Button(IWidgetContainer parent)
            : base(parent)
        {
            // No icon at first, so nothing is sent for the icon until Icon is set.
            _icon = new ObjectChangeMonitor<Image>(new ObjectChangeMonitor<Image>.ModifiedDelegate(OnModifiedObject), null);
            _eventType = new ObjectChangeMonitor<ButtonEventType>(ButtonEventType.CLICK);
            ListWhereListActionButton = null;
        }
        /// <summary>
        /// Same setup as the public constructor, but with a given widget id and name.
        /// </summary>
        internal Button(IWidgetContainer parent, int id, string name)
            : base(parent, id, name)
        {
            _icon = new ObjectChangeMonitor<Image>(new ObjectChangeMonitor<Image>.ModifiedDelegate(OnModifiedObject), null);
            _eventType = new ObjectChangeMonitor<ButtonEventType>(ButtonEventType.CLICK);
            ListWhereListActionButton = null;
        }

        #endregion

        #region Public methods

        /// <summary>
        /// Destroys this button widget.
        /// </summary>
        public override void Destroy()
        {
            // The owning list is told before base.Destroy runs, while the button is still intact,
            // so it can drop its reference to the button.
            List locList = this.ListWhereListActionButton;
            if (locList != null)
                locList.HandleButtonDestroyed(this);

            base.Destroy();
        }
        #endregion

        #region Events

        /// <summary>
        /// Event fired when the button is clicked.
        /// </summary>
        public event EventHandler Click;
        /// <summary>
        /// Event fired when the button receives a gesture.
        /// </summary>
        public event EventHandler<ButtonGestureEventArgs> Gesture;

        #endregion

        #region Properties
        #region Icon
        /// <summary>
        /// Gets or sets the icon.
        /// </summary>
        /// <value>The icon.</value>
        public new Image Icon
        {
            // Hides the base Icon with this type's own image, which is kept in _icon.
            get { return _icon.Value; }
            set { _icon.Value = value; }
        }
        #endregion //End region
        #region EventType
        /// <summary>
        /// Gets or sets the type of the event.
        /// </summary>
        /// <value>The type of the event.</value>
        public ButtonEventType EventType
        {
            get { return _eventType.Value; }
            set
            {
                // Every assignment queues a two-byte SET_EVENT_TYPE command, even one that repeats
                // the current value.
                _eventType.Value = value;
                AddSetCommand(CreateSetEventTypeCommand(value));
            }
        }
        #endregion //End region
        #region UsedAsListActionButton
        /// <summary>
        /// Gets a value indicating if the button is used as an action button in a list widget.
        /// </summary>
        /// <value>
        /// Value <c>true</c> if used as an action button in a list widget, otherwise <c>false</c>.
        /// </value>
        public bool UsedAsListActionButton
        {
            // True exactly when a list has been linked through the internal setter of
            // ListWhereListActionButton.
            get { return _listWhereListActionButton != null; }
        }
        #endregion //End region
        #region ListWhereListActionButton
        /// <summary>
        /// Gets the list where the button is used as a list action button.
        /// </summary>
        /// <value>The list where the button is used as a list action button.</value>
        public List ListWhereListActionButton
        {
            get { return _listWhereListActionButton; }
            internal set { _listWhereListActionButton = value; }
        }
        #endregion //End region
        #endregion

        #region Event(s) handling from frontend driver
        internal override IEnumerable<HermesFrontendEvent> AcceptingEvents
        {
            get
            {
                // Only these two frontend events are routed to ExecuteEvent.
                return new HermesFrontendEvent[] { HermesFrontendEvent.CLICKED, HermesFrontendEvent.GESTURE };
            }
        }

        internal override void ExecuteEvent(ICommandBlock data, HermesFrontendEvent eventType)
        {
            switch (eventType)
            {
                case HermesFrontendEvent.CLICKED:
                    if (Click != null)
                    {
                        Click(this, new EventArgs());
                    }
                    break;
                case HermesFrontendEvent.GESTURE:
                    if (Gesture != null)
                    {
                        // The gesture kind is taken from the second byte of the block's command
                        // data, cast to GestureType.
                        Gesture(this, new ButtonGestureEventArgs((GestureType)data.CommandData[1]));
                    }
                    break;
            }
        }
        #endregion

        #region Server sided command parsing
        /// <summary>
        /// Base widget commands are tried first. Only when the base rejects the command does the
        /// button read its own command byte at startPos.
        /// </summary>
        internal override bool ParseCommand(System.Collections.Generic.IList<byte> data, int startPos, out int endPos, IResources res)
        {
            bool bParsedWidgetCmd = base.ParseCommand(data, startPos, out endPos, res);
            if (!bParsedWidgetCmd)
            {
                // Parsing restarts at startPos because the base call may have moved endPos.
                endPos = startPos;
                try
                {
                    // One command byte is read and endPos moves past it. Each case then reads its
                    // own operands.
                    switch ((HermesFrontendCommand)data[endPos++])
                    {
                        case HermesFrontendCommand.SET_ICON:
                            // GetUShort advances endPos past the icon ID. The Icon setter marks
                            // the icon as changed for the next GetCommandsInternal.
                            this.Icon = new Image(CommandBlock.GetUShort(data, ref endPos));
                            bParsedWidgetCmd = true;
                            break;
                        case HermesFrontendCommand.ADD_CLICKED_EVENT_BLOCK:
                            // A throwaway EventActions checks the block and moves endPos. With
                            // startPos = 10, the command byte is at 10, Parse reads data[16] and
                            // returns endPos = 17.
                            bParsedWidgetCmd = new EventActions(HermesFrontendCommand.RESET_CLICKED_EVENT, HermesFrontendCommand.ADD_CLICKED_EVENT_BLOCK).Parse(data, endPos, new EventItem(), out endPos);
                            // After a clicked-event block, the button is switched to POSTBACK,
                            // which also queues the SET_EVENT_TYPE command.
                            this.EventType = ButtonEventType.POSTBACK;
                            bParsedWidgetCmd = true;
                            break;
                        case HermesFrontendCommand.CLEAR_ICON:
                            this.Icon = null;
                            bParsedWidgetCmd = true;
                            break;
                        case HermesFrontendCommand.RESET_CLICKED_EVENT:
                            this.EventType = ButtonEventType.CLICK;
                            bParsedWidgetCmd = true;
                            break;
                        case HermesFrontendCommand.SET_EVENT_TYPE:
                            // Reads the single operand byte that CreateSetEventTypeCommand writes.
                            // With startPos = 4, endPos ends at 6.
                            this.EventType = (ButtonEventType)data[endPos++];
                            bParsedWidgetCmd = true;
                            break;
                        default:
                            // Moving back over the unknown command byte leaves endPos == startPos,
                            // so the caller sees that nothing was consumed.
                            endPos--; //We have to decrement position because the last cmd could not be parsed
                            break;
                    }
                }
                catch (Exception ex)
                {
                    // Any failure, including reading past the end of data, is wrapped with this
                    // button attached.
                    throw new ParseWidgetException(this, "The command cannot be parsed --> Button", ex);
                }
            }
            return bParsedWidgetCmd;
        }
        #endregion

        #region Client sided command rendering
        /// <summary>
        /// Base widget commands come first and icon commands are added after them.
        /// </summary>
        internal override ICommandList GetCommandsInternal(bool clear)
        {
            ICommandList cmds = base.GetCommandsInternal(clear);

            ICommandList event_cmds = ProtocolFactory.CreateCommandList();
            if (event_cmds != null)
                cmds.Add(event_cmds);

            // The icon part is skipped entirely while the icon is unchanged.
            if (_icon.IsChanged)
            {
                if (_icon.Value != null)
                {
                    // The resource ID is cast to ushort to fit the two-byte operand that
                    // CreateSetIconCommand writes.
                    cmds.Add(ProtocolFactory.CreateCommand(CreateSetIconCommand((ushort)_icon.Value.ID)));
                }
                else if (clear)
                {
                    // A removed icon is only sent as CLEAR_ICON on a clearing call. A non-clearing
                    // call emits nothing for it.
                    cmds.Add(ProtocolFactory.CreateCommand(CreateClearIconCommand()));
                }

                // Changes are accepted only on a clearing call. After a non-clearing call the
                // change stays pending, and the next call emits it again.
                if (clear)
                {
                    _icon.AcceptChanges();
                }
            }
            return cmds;
        }

        /// <summary>
        /// Removes a pending SET_DO_POSTBACK entry, looked up in _setCommands by that command byte.
        /// </summary>
        private void RemoveDoPostback()
        {
            if (_setCommands.ContainsKey((byte)HermesFrontendCommand.SET_DO_POSTBACK))
            {
                _setCommands.Remove((byte)HermesFrontendCommand.SET_DO_POSTBACK);
            }
        }

        private void DoPostback()//Postback
        {
            AddSetCommand(CreateSetDoPostbackCommand());
        }

        /// <summary>
        /// A one-byte command with no operands.
        /// </summary>
        internal static IList<byte> CreateSetDoPostbackCommand()
        {
            return new List<byte>() { (byte)HermesFrontendCommand.SET_DO_POSTBACK };
        }

        /// <summary>
        /// The command byte is followed by the icon ID written by CommandBlock.AddShort.
        /// CommandBlock.GetUShort reads it back in ParseCommand.
        /// </summary>
        internal static IList<byte> CreateSetIconCommand(ushort idIcon)
        {
            List<byte> cmds = new List<byte>();
            cmds.Add((byte)HermesFrontendCommand.SET_ICON);
            CommandBlock.AddShort(idIcon, cmds);
            return cmds;
        }

        IList<byte> CreateClearIconCommand()
        {
            return new byte[] { (byte)HermesFrontendCommand.CLEAR_ICON };
        }


        /// <summary>
        /// Two bytes: the command, then the event type's enum value as a byte.
        /// </summary>
        internal static IList<byte> CreateSetEventTypeCommand(ButtonEventType eventType)
        {
            return new List<byte>() { (byte)HermesFrontendCommand.SET_EVENT_TYPE, (byte)eventType };
        }
        #endregion

        #region Obsolete symbols
        [System.Obsolete("Use EventType")]
        public bool IsPostback
        {
            // All three postback variants count as postback.
            get { return this.EventType == ButtonEventType.POSTBACK || this.EventType == ButtonEventType.CLICK_POSTBACK || this.EventType == ButtonEventType.GESTURES_POSTBACK; }
            // Writing maps true to POSTBACK and false to CLICK. Setting false on a button whose
            // type is GESTURES_POSTBACK therefore gives CLICK, not a gesture type.
            set
            {
                if (value)
                {
                    this.EventType = ButtonEventType.POSTBACK;
                }
                else
                {
                    this.EventType = ButtonEventType.CLICK;
                }
            }
        }
        #endregion
        #region overrides
        /// <summary>
        /// Gets the widgets size when it was (sucessfully) created on the frontend.
        /// </summary>
        /// <value>The widgets initial size.</value>
        internal override System.Drawing.Size InitialSize
        {
            get
            {
                // Fixed frontend size of 70 by 30 for a newly created button.
                return new Size(70, 30);
            }
        }
        #endregion
        #region ButtonClickedCommand
        /// <summary>
        /// A fixed one-byte command whose bytes cannot be replaced.
        /// </summary>
        internal class ButtonClickedCommand : ICommand, ISerialization
        {
            const byte _clickedCmd = 0x01;//1

            byte[] _rawData = new byte[] { _clickedCmd };

            #region ICommand Members
            /// <summary>
            /// Always reports false, and assignments are ignored.
            /// </summary>
            public bool Sensitive
            {
                get { return false; }
                set { }
            }

            public byte[] RawData
            {
                get { return _rawData; }
                // The bytes are fixed at construction, so assigning RawData throws.
                set { throw new NotSupportedException(); }
            }

            public int RawDataLength
            {
                get { return _rawData.Length; }
            }

            #endregion

            #region ISerilization Members

            public bool InitFromXmlNode(XmlElement node)
            {
                throw new Exception("The method or operation is not implemented.");
            }

            public XmlElement ToXmlNode(bool bEncodeBinToBase64)
            {
                throw new Exception("The method or operation is not implemented.");
            }

            #endregion
        }
        #endregion
    }
}

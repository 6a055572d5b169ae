/*
 * Models a two-state button whose checked flag and icon are tracked by change monitors and turned
 * into frontend byte commands. The setters and ParseCommand both write through the monitors, and
 * GetCommandsInternal later reads them. It adds CHECK, SET_ICON or CLEAR_ICON commands after the
 * base and click-action commands, and when its flag is true it accepts the monitors' changes. A
 * CLICKED event from the frontend carries the new state in byte 1, which is forced into the
 * monitor before Click is raised.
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
    [WidgetType(WidgetType.TOGGLEBUTTON)]
    internal class ToggleButton : TextWidgetBase
    {
        internal const int DefaultWidth = 20;
        internal const int DefaultHeight = 20;

        public ToggleButton(IWidgetContainer parent): base(parent)
        {
            // The button starts unchecked and with no icon, and both monitors report changes
            // through OnModifiedObject.
            _state = new ObjectChangeMonitor<bool>(OnModifiedObject, false);
            _icon = new ObjectChangeMonitor<Image>(OnModifiedObject, null);
        }
        internal ToggleButton(IWidgetContainer parent, int id, string name) : base(parent, id, name)
        {
            _state = new ObjectChangeMonitor<bool>(OnModifiedObject, false);
            _icon = new ObjectChangeMonitor<Image>(OnModifiedObject, null);
        }

        public event EventHandler Click;

        internal override Size InitialSize
        {
            get
            {
                return new Size(DefaultWidth, DefaultHeight);
            }
        }

        public bool Checked
        {
            get
            {
                return _state.Value;
            }
            set
            {
                _state.Value = value;
            }
        }

        public Image Icon
        {
            get
            {
                return _icon.Value;
            }
            set
            {
                _icon.Value = value;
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
            DataPackageView dpview = data.CommandData;
           
            if (eventType == HermesFrontendEvent.CLICKED)
            {
                // Any nonzero byte 1 means checked. ForceValue stores the state from the frontend
                // before handlers run, so Checked is already up to date in Click.
                bool state = dpview[1] != 0;
                _state.ForceValue(state);
                if (Click != null)
                    Click(this, EventArgs.Empty);
            }
        }


        internal override bool ParseCommand(IList<byte> data, int startPos, out int endPos, IResources res)
        {
            // Only commands the text widget base did not consume are tried here; unknown ones step
            // endPos back to startPos and return false.
            bool bAnalize = base.ParseCommand(data, startPos, out endPos, res);

            if (!bAnalize)
            {
                endPos = startPos;

                try
                {
                    HermesFrontendCommand cmd = (HermesFrontendCommand)data[endPos++];

                    switch (cmd)
                    {
                        case HermesFrontendCommand.SET_ICON:
                            // Unlike the menu's icon command, there is no item index: the ushort
                            // image id follows the command byte directly.
                            ushort idImage = CommandBlock.GetUShort(data, ref endPos);
                            this.Icon = new Image(idImage);
                            bAnalize = true;
                            break;
                        case HermesFrontendCommand.CLEAR_ICON:
                            this.Icon = null;
                            bAnalize = true;
                            break;
                        case HermesFrontendCommand.CHECK:
                            // One state byte follows CHECK; zero means unchecked and anything else
                            // checked.
                            Checked = (data[endPos++] == 0x00) ? false : true;
                            bAnalize = true;
                            break;  
                        default:
                            endPos--;
                            break;
                    }
                }
                catch (Exception e)
                {
                    throw new ParseWidgetException(this, "The command cannot be parsed --> HToggleButton", e);
                }
            }
            return bAnalize;
        }

        internal override ICommandList GetCommandsInternal(bool clear)
        {
            // Order is base commands, then click-action commands, then state, then icon.
            ICommandList commandList = base.GetCommandsInternal(clear);

            ICommandList eventCommands = OnClickedActions.GetCommands(clear);
            if (eventCommands != null)
                commandList.Add(eventCommands);

            // With clear true, CHECK is sent only after a change, with whatever value it has, and
            // the change is then accepted. With clear false, the state is checked every time but
            // CHECK is sent only for true. For example, an unchecked button with no pending change
            // adds nothing either way.
            if (_state.IsChanged || !clear)
            {
                if (clear || _state.Value)
                    commandList.Add(ProtocolFactory.CreateCommand(CreateCheckCommand(_state.Value)));
                if (clear)
                    _state.AcceptChanges();
            }
            // A set icon is sent whenever the block runs. CLEAR_ICON is sent only when clear is
            // true and the icon changed to null, so with clear false a button without an icon adds
            // no icon command.
            if (_icon.IsChanged || !clear)
            {
                if (_icon.Value != null)
                    commandList.Add(ProtocolFactory.CreateCommand(
                        CreateSetIconCommand((ushort)_icon.Value.ID)));
                else if (clear)
                    commandList.Add(ProtocolFactory.CreateCommand(CreateClearIconCommand()));

                if (clear)
                    _icon.AcceptChanges();
            }

            return commandList;
        }

        internal static IList<byte> CreateCheckCommand(bool state)
        {
            // Two bytes: CHECK, then 1 for checked or 0 for unchecked.
            return new List<byte>(new byte[] { (byte)HermesFrontendCommand.CHECK, (byte)((state) ? 1 : 0) });
        }
        internal static IList<byte> CreateSetIconCommand(ushort idIcon)
        {
            List<byte> cmd = new List<byte>();

            cmd.Add((byte)HermesFrontendCommand.SET_ICON);
            CommandBlock.AddShort(idIcon, cmd);

            return cmd;
        }

        private IList<byte> CreateClearIconCommand()
        {
            // A single CLEAR_ICON byte with no payload.
            return new byte[] { (byte)HermesFrontendCommand.CLEAR_ICON };
        }

        private EventActions _clickedActions = null;
        internal EventActions OnClickedActions
        {
            get
            {
                // Created on first use, with the reset and add commands of the clicked event.
                if (_clickedActions == null)
                    _clickedActions = new EventActions(HermesFrontendCommand.RESET_CLICKED_EVENT, HermesFrontendCommand.ADD_CLICKED_EVENT_BLOCK);

                return _clickedActions;
            }
        }

        private ObjectChangeMonitor<Image> _icon;
        private ObjectChangeMonitor<bool> _state;

        /// <summary>
        /// A fixed one-byte command whose raw data is 0x01. Sensitive is always false and ignores
        /// writes, while setting RawData or using the XML methods throws.
        /// </summary>
        internal class StateChangedCommand : ICommand
        {
            private byte[] _rawData = new byte[] { 0x01 };
            private const byte _clickedCmd = 0x01;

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

            public byte[] RawData
            {
                get
                {
                    return _rawData;
                }
                set
                {
                    throw new NotImplementedException();
                }
            }

            public int RawDataLength
            {
                get
                {
                    return _rawData.Length;
                }
            }

            public bool InitFromXmlNode(System.Xml.XmlElement node)
            {
                throw new Exception("The method or operation is not implemented.");
            }

            public System.Xml.XmlElement ToXmlNode(bool bEncodeBinToBase64)
            {
                throw new Exception("The method or operation is not implemented.");
            }
        }
    }
}

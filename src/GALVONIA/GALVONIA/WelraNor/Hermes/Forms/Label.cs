/*
 * Label is a text widget that can also show an icon. It tracks the icon in a change monitor, so
 * each assignment reports the change to the base widget. Incoming frontend command bytes are
 * handled first by the text base; any command it rejects is tried here as an icon command. On the
 * way out, the base commands come first and a pending icon change follows.
 */
using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.Hermes.Resources;
using GALVONIA.WelraNor.Devices.Hermes;
using GALVONIA.WelraNor.Utils;
using GALVONIA.Utils;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.ProtocolLayer;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    #region Label

    [WidgetType(WidgetType.LABEL)]
    internal class Label : TextWidgetBase
    {
        /// <summary>
        /// Holds the icon image, starting as null; assignments go through the monitor so
        /// OnModifiedObject sees them and IsChanged stays set until AcceptChanges.
        /// </summary>
        ObjectChangeMonitor<Image> _icon;
        internal const int DefaultWidth = 80;
        internal const int DefaultHeight = 20;

        public Label(IWidgetContainer parent)
            : base(parent)
        {
            this._icon = new ObjectChangeMonitor<Image>(OnModifiedObject, null);
        }

        internal Label(IWidgetContainer parent, int id, string name)
            : base(parent, id, name)
        {
            this._icon = new ObjectChangeMonitor<Image>(OnModifiedObject, null);
        }

        #region Initial params

        /// <summary>
        /// Labels start left-aligned; the text base asks for this value.
        /// </summary>
        internal override HorizontalAlignment GetInitialTextAlign()
        {
            return HorizontalAlignment.LEFT;
        }

        #endregion

        #region Properties

        /// <summary>
        /// Setting null removes the icon; the change reaches the device only through
        /// GetCommandsInternal.
        /// </summary>
        public Image Icon
        {
            get { return this._icon.Value; }
            set { this._icon.Value = value; }
        }

        internal override System.Drawing.Size InitialSize
        {
            get
            {
                return new System.Drawing.Size(DefaultWidth, DefaultHeight);
            }
        }
        #endregion

        #region Command parser
        /// <summary>
        /// Returns true only when this call consumed a command; on false, endPos equals startPos so
        /// the caller can try another handler.
        /// </summary>
        internal override bool ParseCommand(System.Collections.Generic.IList<byte> data, int startPos, out int endPos, GALVONIA.WelraNor.Hermes.Resources.IResources res)
        {
            bool retVal = base.ParseCommand(data, startPos, out endPos, res);
            if (!retVal)
            {
                // The base may have moved endPos, so parsing restarts at the caller's position.
                endPos = startPos;
                try
                {
                    HermesFrontendCommand cmdByte = (HermesFrontendCommand)data[endPos++];
                    switch (cmdByte)
                    {
                        case HermesFrontendCommand.SET_ICON:
                            // GetUShort reads the icon ID after the command byte and advances
                            // endPos past it.
                            this.Icon = new Image(CommandBlock.GetUShort(data, ref endPos));
                            retVal = true;
                            break;
                        case HermesFrontendCommand.CLEAR_ICON:
                            this.Icon = null;
                            retVal = true;
                            break;
                        default:
                            // Steps back over the unknown command byte, leaving endPos at
                            // startPos.
                            endPos--;
                            break;
                    }
                }
                catch (Exception ex)
                {
                    // Short or bad data, such as a buffer ending right after SET_ICON, ends up
                    // here.
                    throw new ParseWidgetException(this, "The command cannot be parsed --> Label", ex);
                }
            }
            return retVal;
        }

        internal override ICommandList GetCommandsInternal(bool clear)
        {
            ICommandList retVal = ProtocolFactory.CreateCommandList();
            // Base widget and text commands go ahead of the icon command in the list.
            ICommandList widgetCommands = base.GetCommandsInternal(clear);
            if (widgetCommands != null)
            {
                retVal.Add(widgetCommands);
            }

            // icon
            if (this._icon.IsChanged)
            {
                if (this._icon.Value != null)
                {
                    // Sending the ID alone implies the device already holds the image under that
                    // ID.
                    retVal.Add(ProtocolFactory.CreateCommand(CreateSetIconCommand((ushort)this._icon.Value.ID)));
                }
                else if (clear)
                {
                    retVal.Add(ProtocolFactory.CreateCommand(CreateClearIconCommand()));
                }
                // Without clear the change stays pending, so each later call builds the SET_ICON
                // command again.
                if (clear)
                {
                    this._icon.AcceptChanges();
                }
            }

            return retVal;
        }

        /// <summary>
        /// The command is the SET_ICON byte followed by the ID written by CommandBlock.AddShort.
        /// </summary>
        internal static IList<byte> CreateSetIconCommand(ushort idIcon)
        {
            IList<byte> retVal = new List<byte>();
            retVal.Add((byte)HermesFrontendCommand.SET_ICON);
            CommandBlock.AddShort(idIcon, retVal);
            return retVal;
        }

        IList<byte> CreateClearIconCommand()
        {
            return new byte[] { (byte)HermesFrontendCommand.CLEAR_ICON };
        }
        #endregion

        #region Accept events

        internal override IEnumerable<HermesFrontendEvent> AcceptingEvents
        {
            get
            {
                return new HermesFrontendEvent[0];
            }
        }

        internal override void ExecuteEvent(ICommandBlock data, HermesFrontendEvent eventType)
        {
            // widget doesn't accept any event
        }

        #endregion
    }
    #endregion
}

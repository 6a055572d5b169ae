/*
 * Keeps a widget's event actions and turns them into frontend commands. EventActions holds a list
 * of EventItem entries with its own modified flag. Parse accepts only a DO_POSTBACK action and
 * adds the given postback item once. When anything is modified, GetCommands emits the reset
 * command first and then one add command per item, so the frontend rebuilds its action list from
 * scratch. EventItem is a command block that adds a target byte, and its GetCommands builds that
 * item's add command.
 */
using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.Hermes.Commands;
using System.Runtime.Remoting.Messaging;
using GALVONIA.Utils;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    /// <summary>
    /// The two command codes passed in select which widget event these actions belong to.
    /// </summary>
    internal class EventActions
    {
        private HermesFrontendCommand _resetActionsListCmd;
        private HermesFrontendCommand _addActionCmd;
        private IList<EventItem> _events;
        /// <summary>
        /// Tracks list changes only. Changes inside an item are found through each EventItem's own
        /// IsModified.
        /// </summary>
        private bool _isModified;


        internal EventActions(HermesFrontendCommand resetActionsListCmd, HermesFrontendCommand addActionCmd)
        {
            _events = new List<EventItem>();
            _resetActionsListCmd = resetActionsListCmd;
            _addActionCmd = addActionCmd;
        }

        public IList<EventItem> Events
        {
            get
            {
                return _events;
            }
        }
        public void Clear()
        {
            // Clearing an empty list does not mark it modified.
            _isModified |= (_events.Count > 0);
            _events.Clear();
        }
        /// <summary>
        /// Parses the specified data.
        /// </summary>
        /// <param name="data">The data.</param>
        /// <param name="startPos">The start pos.</param>
        /// <param name="postBackEvent">The event item added on a postback.</param>
        /// <param name="endPos">The end pos.</param>
        public bool Parse(IList<byte> data, int startPos, EventItem postBackEvent, out int endPos)
        {
            bool bRes = true;
            // Five bytes after startPos are skipped before the action command is read. With
            // startPos = 10, data[15] is read and endPos ends at 16.
            endPos = startPos + 5;
            try
            {
                HermesFrontendCommand cmd = (HermesFrontendCommand)data[endPos++];
                if (cmd == HermesFrontendCommand.DO_POSTBACK)
                {
                    // The postback item is added only if the list does not already contain it, so
                    // parsing the same block twice leaves one entry.
                    if (!_events.Contains(postBackEvent))
                    {
                        _events.Add(postBackEvent);
                        _isModified = true;
                    }
                    bRes = true;
                }
                else
                {
                    // Any action other than DO_POSTBACK is rejected with its byte value. The
                    // exception is wrapped below.
                    throw new Exception("Unknown command in EventActions: " + data[endPos - 1]);
                }
            }
            catch (Exception ex)
            {
                // No widget is known here, so the wrapper carries null.
                throw new ParseWidgetException(null, "The command cannot be parsed --> EventActions", ex);
            }
            return bRes;
        }

        public bool IsModified
        {
            get
            {
                // Items are scanned only when the list flag is clear.
                if (!_isModified)
                {
                    foreach (EventItem itm in this.Events)
                    {
                        if (itm.IsModified)
                            return true;
                    }
                }
                return _isModified;
            }
            set
            {
                _isModified = value;
                // Setting the flag also sets it on every item, so a clearing GetCommands resets
                // items too.
                foreach (EventItem itm in this.Events)
                {
                    itm.IsModified = value;
                }
            }
        }

        public ICommandList GetCommands(bool clear)
        {
            ICommandList cmds = null;
            // Returns null when nothing changed, so callers must handle a missing list.
            if (IsModified)
            {
                //Always Reset first!
                cmds = ProtocolFactory.CreateCommandList();
                // The reset comes first so that the add commands that follow rebuild the frontend
                // list instead of appending to it.
                byte[] data = new byte[] { (byte)_resetActionsListCmd };
                cmds.Add(ProtocolFactory.CreateCommand(data));
                for (int i = 0; i < Events.Count; i++)
                {
                    ICommand tmp = Events[i].GetCommands(_addActionCmd);
                    if (tmp != null)
                        cmds.Add(tmp);
                }
            }
            // Flags are reset on a clearing call even when no commands were built.
            if (clear)
            {
                IsModified = false;
            }
            return cmds;
        }
    }

    internal class EventItem : CommandBlock
    {
        /// <summary>
        /// Written as one byte after the add command. Client is 0 and Host is 1.
        /// </summary>
        public enum EventTarget : byte { Client, Host }

        private ObjectChangeMonitor<EventTarget> _target;
        
        public EventItem()
        {
            _cmdList = ProtocolFactory.CreateCommandList(228);
            // The target starts as Client. Any change marks the item modified through OnModified.
            _target = new ObjectChangeMonitor<EventTarget>(new ObjectChangeMonitor<EventTarget>.ModifiedDelegate(OnModified), EventTarget.Client);
        }
        /// <summary>
        /// Builds an item addressed to the given service and id, and copies the given commands into
        /// it.
        /// </summary>
        public EventItem(HermesService service, int id, ICommandList cmds)
        {
            _cmdList = ProtocolFactory.CreateCommandList(228);
            this.ID = id;
            this.Service = service;
            this.Commands.Add(cmds);
            _target = new ObjectChangeMonitor<EventTarget>(new ObjectChangeMonitor<EventTarget>.ModifiedDelegate(OnModified), EventTarget.Client);
        }
        public EventTarget Target
        {
            get { return _target.Value; }
            set { _target.Value = value; }
        }
        private void OnModified(object sender, object oldVal, object newVal)
        {
            this.IsModified = true;
        }
        internal ICommand GetCommands(HermesFrontendCommand addActionCmd)
        {
            List<byte> cmds = new List<byte>(this.RawDataLength + 1);
            // Layout is the add-action command byte, then the target byte, then the item's raw
            // data. A Host target with three data bytes gives five bytes.
            cmds.Add((byte)addActionCmd);
            cmds.Add((byte)this.Target);
            cmds.AddRange(this.RawData);
            return ProtocolFactory.CreateCommand(cmds);
        }

    }
}

/*
 * Represents a checkbox widget whose checked state and mode are held in change monitors, so local
 * edits, frontend events and parsed commands all work on the same values. Setting Checked or Mode
 * from code queues a two-byte set command (command code, then value) through AddSetCommand. A
 * CHECK_CHANGED event from the frontend updates the state and accepts the change without queuing
 * anything. ParseCommand lets the base widget try first, then replays mode and check commands
 * through the public setters, so their validation and command queuing apply there too.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.Resources;
using GALVONIA.Utils;

namespace GALVONIA.WelraNor.Hermes {
   namespace Forms {

      [WidgetTypeAttribute(WidgetType.CHECKBOX)]
      internal class CheckBox : Widget {
         private ObjectChangeMonitor<CheckBoxState> _checked;
         private ObjectChangeMonitor<CheckBoxMode> _mode;

         /// <summary>
         /// Both constructors start the box as UNCHECKED in NORMAL mode and pass OnModifiedObject
         /// to each monitor as its change callback.
         /// </summary>
         public CheckBox(IWidgetContainer parent) : base(parent) { _checked = new ObjectChangeMonitor<CheckBoxState>(OnModifiedObject, CheckBoxState.UNCHECKED); _mode = new ObjectChangeMonitor<CheckBoxMode>(OnModifiedObject, CheckBoxMode.NORMAL); }
         internal const int DefaultWidth = 20; internal const int DefaultHeight = 20; internal CheckBox(IWidgetContainer parent, int id, string name): base(parent, id, name) {
            _checked = new ObjectChangeMonitor<CheckBoxState>(OnModifiedObject, CheckBoxState.UNCHECKED);
            _mode = new ObjectChangeMonitor<CheckBoxMode>(OnModifiedObject, CheckBoxMode.NORMAL);
         }

         internal override Size InitialSize {
            get {
               return new Size(DefaultWidth, DefaultHeight);
            }
         }

         #region Checked property

         public CheckBoxState Checked {
            get { return _checked.Value; }
            set {
               // Indeterminate is only allowed once Mode has left NORMAL, so a tristate box needs
               // Mode set before Checked.
               if (value == CheckBoxState.INDETERMINATE && this.Mode == CheckBoxMode.NORMAL)
                  throw new ArgumentOutOfRangeException ("CheckBox with Mode <Normal> cannot have State <Indeterminate>!");

               // Assigning the current value does nothing and queues no command.
               if (value != _checked.Value) {
                  _checked.Value = value;
                  SetChecked(value);
               }
            }
         }
         #endregion

         #region Mode property

         public CheckBoxMode Mode {
            get { return _mode.Value; }
            set {
               if (value != _mode.Value) {
                  _mode.Value = value;
                  SetMode(value);
                  // Leaving tristate mode while indeterminate forces UNCHECKED, and that CHECK
                  // command is queued after the mode command just added.
                  if (value == CheckBoxMode.NORMAL && this.Checked == CheckBoxState.INDETERMINATE)
                     this.Checked = CheckBoxState.UNCHECKED;
               }
            }
         }
         #endregion
         #region Set commands

         private void SetChecked(CheckBoxState check) {
            AddSetCommand(CreateSetCheckedCommand(check));
         }

         private void SetMode(CheckBoxMode mode) {
            AddSetCommand(CreateSetModeCommand(mode));
         }

         private IList<byte> CreateSetModeCommand(CheckBoxMode mode) {
            return new List<byte> {
               (byte) HermesFrontendCommand.CHECKBOX_SET_TRISTATE_MODE,
               (byte) mode
            };
         }

         private IList<byte> CreateSetCheckedCommand(CheckBoxState check) {
            return new List<byte> {
               (byte) HermesFrontendCommand.CHECK,
               (byte) check
            };
         }
         #endregion

         internal override IEnumerable<HermesFrontendEvent> AcceptingEvents {
            get { return new HermesFrontendEvent[] { HermesFrontendEvent.CHECK_CHANGED }; }
         }

         internal override void ExecuteEvent (ICommandBlock data, HermesFrontendEvent eventType) {
            switch (eventType) {
               case HermesFrontendEvent.CHECK_CHANGED:
                  // Byte 0 of the command data is not read here, and byte 1 carries the new state.
                  // The monitor is written directly rather than through Checked, so no set command
                  // is queued and the indeterminate check is skipped. AcceptChanges is then called
                  // on the monitor.
                  _checked.Value = (CheckBoxState)data.CommandData[1];
                  _checked.AcceptChanges();
                  break;
            }
         }

         internal override bool ParseCommand(IList<byte> data, int startPos, out int endPos, IResources res) {
            var ret = base.ParseCommand(data, startPos, out endPos, res);
            if (!ret) {
               // The base parser did not handle the command, so reading restarts at startPos. The
               // layout is one command byte followed by one argument byte, which leaves endPos two
               // past startPos on success.
               endPos = startPos;
               try {
                  switch ((HermesFrontendCommand)data[endPos++]) {
                     case HermesFrontendCommand.CHECKBOX_SET_TRISTATE_MODE:
                        this.Mode = (CheckBoxMode)data[endPos++];
                        ret = true;
                        break;

                     case HermesFrontendCommand.CHECK:
                        this.Checked = (CheckBoxState)data[endPos++];
                        ret = true;
                        break;

                     // For an unknown command, endPos steps back to startPos and ret stays false,
                     // so another parser can try.
                     default:
                        endPos--;
                        break;
                  }
               } catch(Exception e) {
                  throw new ParseWidgetException(this, "The command cannot be parsed --> HCheckBox", e);
               }
            }
            return ret;
         }
      }
   }

}

/*
 * A progress bar widget holds one value from 0 to 100. Each real change to the value queues a
 * SET_VALUE command for the device through AddSetCommand. Incoming SET_VALUE commands pass through
 * the same setter, so parsed data gets the same range check. The widget handles no frontend
 * events.
 */
using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Hermes.Resources;
using GALVONIA.WelraNor.Devices.Hermes;
using GALVONIA.Utils;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    #region ProgressBar

    [WidgetType(WidgetType.PROGRESSBAR)]
    internal class ProgressBar : Widget
    {
        internal const int DefaultWidth = 100;
        internal const int DefaultHeight = 20;

        /// <summary>
        /// Starts at 0; changes are reported through OnModifiedObject.
        /// </summary>
        ObjectChangeMonitor<int> _value;

        public ProgressBar(IWidgetContainer parent)
            : base(parent)
        {
            this._value = new ObjectChangeMonitor<int>(OnModifiedObject, 0);
        }

        internal ProgressBar(IWidgetContainer parent, int id, string name)
            : base(parent, id, name)
        {
            this._value = new ObjectChangeMonitor<int>(OnModifiedObject, 0);
        }


        #region Initial params

        internal override System.Drawing.Size InitialSize
        {
            get
            {
                return new System.Drawing.Size(DefaultWidth, DefaultHeight);
            }
        }


        #endregion

        #region Properties

        public int Value
        {
            get { return this._value.Value; }
            set
            {
                // The upper bound is DefaultWidth, which is 100, so 101 throws and 100 is
                // accepted.
                if (value < 0 || value > DefaultWidth)
                {
                    throw new ArgumentOutOfRangeException("ProgressBar.Value", "Allowed values are from 0 to 100.");
                }
                // Assigning the current value again queues no command.
                if (value != this._value.Value)
                {
                    this._value.Value = value;
                    // The byte cast keeps every value, because the check above limits it to 0
                    // through 100.
                    this.SetValue((byte)this.Value);
                }
            }
        }

        #endregion

        #region Commands

        // overide
        internal override bool ParseCommand(System.Collections.Generic.IList<byte> data, int startPos, out int endPos, GALVONIA.WelraNor.Hermes.Resources.IResources res)
        {
            bool retVal = base.ParseCommand(data, startPos, out endPos, res);
            if (!retVal)
            {
                // Restarts at the caller's position whatever the base parser left in endPos.
                endPos = startPos;
                try
                {
                    HermesFrontendCommand cmdByte = (HermesFrontendCommand)data[endPos++];
                    if (cmdByte == HermesFrontendCommand.SET_VALUE)
                    {
                        // A byte above 100, say 150, makes the Value setter throw; the catch below
                        // wraps that in a ParseWidgetException.
                        Value = data[endPos++];
                        retVal = true;
                    }
                    else
                    {
                        // Unknown command: rewinds so that endPos equals startPos and false is
                        // returned.
                        endPos--;
                    }
                }
                catch (Exception ex)
                {
                    throw new ParseWidgetException(this, "The command cannot be parsed --> UNKNOWN. ex=" + ex.ToString());
                }
            }
            return retVal;
        }

        /// <summary>
        /// AddSetCommand from Widget records the command built below.
        /// </summary>
        void SetValue(byte value)
        {
            this.AddSetCommand(ProgressBar.CreateSetValueCommand(value));
        }

        #region Commands builder

        internal static IList<byte> CreateSetValueCommand(byte value)
        {
            // Two bytes: the SET_VALUE code and the value.
            return new List<byte> { (byte)HermesFrontendCommand.SET_VALUE, value };
        }

        #endregion

        #endregion

        #region Accept events

        internal override IEnumerable<HermesFrontendEvent> AcceptingEvents
        {
            get
            {
                // The empty list matches the no-op ExecuteEvent below.
                return new HermesFrontendEvent[0];
            }
        }

        internal override void ExecuteEvent(Commands.ICommandBlock data, HermesFrontendEvent eventType)
        {
            // widget doesn't accept any event
        }

        #endregion

    }
    #endregion
}

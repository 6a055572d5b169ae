/*
 * Text input widget that tracks its text, text resource id, input mode, postback behavior and
 * maximum length, and queues set commands through AddSetCommand. It keeps its own text and id
 * monitors, separate from those of the base class, and its Text and TextId setters queue a command
 * on every assignment without checking for a change. ParseCommand adds append, clear, max-length,
 * mode and postback commands after the base parsers decline. Text typed on the frontend arrives as
 * TEXT events split into flagged packages; these are gathered in a byte buffer and decoded as
 * UTF-8 when the last package comes in.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Text;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.Resources;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.Utils;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    [WidgetType(WidgetType.TEXTBOX)]
    internal class Textbox : TextWidgetBase
    {
        internal const int DefaultWidth = 70;
        internal const int DefaultHeight = 20;
        
        /// <summary>
        /// Bit flags in a TEXT event's flag byte; one package may carry both, and a package with
        /// neither is a middle part.
        /// </summary>
        private enum TextPackage : byte
        {
            FIRST = 0x01,
            LAST = 0x02
        }

        /// <summary>
        /// Holds raw UTF-8 bytes across TEXT packages. It persists between ExecuteEvent calls and
        /// is cleared only when a FIRST package arrives.
        /// </summary>
        List<byte> _buffer = new List<byte>();

        #region Private properties
        /// <summary>
        /// These hide the base class fields of the same names. The Text and TextId overrides below
        /// read and write only these monitors, which are built with just an initial value.
        /// </summary>
        private ObjectChangeMonitor<string> _text;
        private ObjectChangeMonitor<ushort?> _textId;
        private ObjectChangeMonitor<TextboxMode> _mode;
        private ObjectChangeMonitor<TextboxPostbackBehavior> _postbackBehavior;
        private ObjectChangeMonitor<int> _maxLength;
        #endregion

        #region ctors

        public Textbox(IWidgetContainer parent)
            : base(parent)
        {
            _mode = new ObjectChangeMonitor<TextboxMode>(default(TextboxMode));
            _postbackBehavior = new ObjectChangeMonitor<TextboxPostbackBehavior>(default(TextboxPostbackBehavior));
            _maxLength = new ObjectChangeMonitor<int>(DefaultHeight);      // Default
            _text = new ObjectChangeMonitor<string>("");
            _textId = new ObjectChangeMonitor<ushort?>(null);
        }

        internal Textbox(IWidgetContainer parent, int id, string name)
            : base(parent, id, name)
        {
            _mode = new ObjectChangeMonitor<TextboxMode>(default(TextboxMode));
            _postbackBehavior = new ObjectChangeMonitor<TextboxPostbackBehavior>(default(TextboxPostbackBehavior));
            _maxLength = new ObjectChangeMonitor<int>(DefaultHeight);      // Default
            _text = new ObjectChangeMonitor<string>("");
            _textId = new ObjectChangeMonitor<ushort?>(null);
        }
        #endregion

        /// <summary>
        /// Makes Textbox text start right-aligned; the base constructor calls this while the widget
        /// is being built.
        /// </summary>
        internal override HorizontalAlignment GetInitialTextAlign()
        {
            return HorizontalAlignment.RIGHT;
        }

        #region ICommandParser Members

        internal override Size InitialSize
        {
            get
            {
                return new Size(DefaultWidth, DefaultHeight);
            }
        }

        /// <summary>
        /// Runs only after TextWidgetBase.ParseCommand declines, so SET_TEXT and the alignment
        /// commands are already handled there; this adds the textbox-specific opcodes. An unknown
        /// opcode restores endPos to startPos and returns false.
        /// </summary>
        internal override bool ParseCommand(IList<byte> data, int startPos, out int endPos, IResources res)
        {
            bool parsed = base.ParseCommand(data, startPos, out endPos, res);

            if (!parsed)
            {
                endPos = startPos;
                try
                {
                    switch ((HermesFrontendCommand)(data[endPos++]))
                    {
                        case HermesFrontendCommand.APPEND_TEXT:
                            // Appends through the Text setter, which queues a full SET_TEXT with
                            // the combined string. Example: current "ab" plus parsed "cd" queues
                            // SET_TEXT "abcd".
                            Text += CommandBlock.GetText(data, endPos, out endPos);
                            parsed = true;
                            break;

                        case HermesFrontendCommand.SET_TEXT:
                            Text = CommandBlock.GetText(data, endPos, out endPos);
                            parsed = true;
                            break;

                        case HermesFrontendCommand.CLEAR:
                            // Goes through the Text setter, so it queues SET_TEXT with an empty
                            // string, not a CLEAR command.
                            Text = "";
                            parsed = true;
                            break;

                        case HermesFrontendCommand.SET_MAXLENGTH:
                            // The MaxLength setter rejects values outside 0 to 255; such a value
                            // throws, and the catch below wraps it in ParseWidgetException.
                            MaxLength = CommandBlock.GetShort(data, ref endPos);
                            parsed = true;
                            break;

                        case HermesFrontendCommand.SET_MODE:
                            // The single byte is cast to the enum without a range check; the
                            // setter queues SET_MODE only when the value differs.
                            Mode = (TextboxMode)(data[endPos++]);
                            parsed = true;
                            break;

                        case HermesFrontendCommand.SET_POSTBACK_BEHAVIOR:
                            PostbackBehavior = (TextboxPostbackBehavior)(data[endPos++]);
                            parsed = true;
                            break;

                        default:
                            // Restore position
                            endPos = endPos - 1;
                            break;
                    }
                }
                catch (Exception ex)
                {
                    throw new ParseWidgetException(this, "The command cannot be parsed --> Textbox", ex);
                }
            }
            return parsed;
        }
        #endregion

        #region Text
        public override string Text
        {
            get { return _text.Value; }
            // Queues SET_TEXT on every assignment, even of the current text, and queues it before
            // updating the cached value.
            set
            {
                _textId.Value = null;                  // clear TextId
                AddSetCommand(CreateSetTextCommand(value));

                _text.Value = value;                   // set local texthandle
            }
        }

        public override int? TextId
        {
            get
            {
                var result = _textId.Value;
                return result.HasValue ? new Nullable<int>(result.Value) : null;
            }
            // Clears the text before the range check. A null or negative value throws; a valid id
            // is cached as ushort and queues SET_TEXT_WITH_RESOURCE every time, with no change
            // check.
            set
            {
                _text.Value = null;        // clear text

                if (value >= 0 && value <= 65536)      // check the range
                {
                    _textId.Value = (ushort)(value.Value);      // Set CacheValue
                    AddSetCommand(CreateSetTextByIdCommand((ushort)(value.Value)));
                }
                else
                {
                    throw new ArgumentOutOfRangeException("TextIt must be between 0 and 65536");
                }
            }
        }

        /// <summary>
        /// Autowrap is fixed to NONE. Assignments are dropped, including those from a parsed
        /// SET_AUTOWRAP, although the base parser still sets AutowrapSetDuringParsing.
        /// </summary>
        [EditorBrowsable(EditorBrowsableState.Never)]
        public override AutowrapMode AutowrapMode
        {
            get
            {
                return AutowrapMode.NONE;
            }
            set
            {
                return;
            }
        }

        #region static methods to create new commands

        /// <summary>
        /// Same byte layout as TextWidgetBase.CreateSetTextCommand; inside Textbox this static is
        /// the one the Text setter calls.
        /// </summary>
        internal static IList<byte> CreateSetTextCommand(string text)
        {
            var cmdData = new List<byte>() { (byte)HermesFrontendCommand.SET_TEXT };
            CommandBlock.AddText(cmdData, text);
            return cmdData;
        }

        internal static IList<byte> CreateSetTextByIdCommand(ushort idText)
        {
            var cmdData = new List<byte>();
            cmdData.Add((byte)HermesFrontendCommand.SET_TEXT_WITH_RESOURCE);
            CommandBlock.AddShort(idText, cmdData);
            return cmdData;
        }

        /// <summary>
        /// Single-byte CLEAR command with no payload.
        /// </summary>
        internal static IList<byte> CreateClearCommand()
        {
            return new List<byte>() { (byte)HermesFrontendCommand.CLEAR };
        }

        /// <summary>
        /// APPEND_TEXT opcode followed by the text in AddText form, the layout ParseCommand reads
        /// back for APPEND_TEXT.
        /// </summary>
        internal static IList<byte> CreateAppendTextCommand(string text)
        {
            var cmdData = new List<byte>() { (byte)HermesFrontendCommand.APPEND_TEXT };
            CommandBlock.AddText(cmdData, text);
            return cmdData;
        }
        #endregion

        #endregion

        #region Textbox Mode
        public TextboxMode Mode
        {
            get { return _mode.Value; }
            // Only a different mode is stored and sent, as a two-byte SET_MODE command.
            set
            {
                if (_mode.Value != value)
                {
                    _mode.Value = value;
                    AddSetCommand(CreateSetModeCommand((byte)value));
                }
            }
        }

        internal static IList<byte> CreateSetModeCommand(byte mode)
        {
            return new List<byte>() { (byte)HermesFrontendCommand.SET_MODE, mode };
        }
        #endregion

        #region Postback behavior
        public TextboxPostbackBehavior PostbackBehavior
        {
            get { return _postbackBehavior.Value; }
            // Only a different behavior is stored and sent, as a two-byte SET_POSTBACK_BEHAVIOR
            // command.
            set
            {
                if (_postbackBehavior.Value != value)
                {
                    _postbackBehavior.Value = value;
                    AddSetCommand(CreateSetPostbackBehaviorCommand((byte)value));
                }
            }
        }
        internal static IList<byte> CreateSetPostbackBehaviorCommand(byte postbackBehavior)
        {
            return new List<byte>() { (byte)HermesFrontendCommand.SET_POSTBACK_BEHAVIOR, postbackBehavior };
        }

        #endregion

        #region MaxLength
        public int MaxLength
        {
            get { return _maxLength.Value; }
            set
            {
                // Accepts 0 to 255 inclusive, so 300 or -1 throws before any state changes. For a
                // new value, the command is queued first and the cache is updated after it.
                if ((value > 0xFF) || (value < 0))
                    throw new ArgumentOutOfRangeException("MaxLength", "Min=0, max=0xFF");

                if (_maxLength.Value != value)
                {
                    AddSetCommand(CreateSetMaxLengthCommand((byte)value));
                    _maxLength.Value = value;
                }
            }
        }
        /// <summary>
        /// The length is written with CommandBlock.AddShort, although the MaxLength setter only
        /// passes values that fit in a byte.
        /// </summary>
        internal static IList<byte> CreateSetMaxLengthCommand(ushort length)
        {
            var cmd = new List<byte>();
            cmd.Add((byte)HermesFrontendCommand.SET_MAXLENGTH);
            CommandBlock.AddShort(length, cmd);
            return cmd;
        }

        #endregion

        public void SetFocus()
        {
            // The focus command is always queued. It is pushed out immediately only if a Frontend
            // is found among the ancestors.
            AddSetCommand(CreateSetFocusCommand());

            // find first ancestor of type frontend and tell him he got a new focused widget
            IWidgetContainer parent = this.Parent;
            // Walks up the Parent chain until it reaches a Frontend or runs out of parents; with
            // no Frontend ancestor the loop ends at null and nothing more happens.
            while (parent != null && !(parent is Frontend))
                parent = parent.Parent;

            if (parent != null)
            {
                Frontend frontend = (Frontend)parent;
                // Asks the frontend to gather its fixed out commands right away, so the focus
                // change does not wait for a later collection pass.
                frontend.GatherFixedOutCommands();
            }
        }

        internal static IList<byte> CreateSetFocusCommand()
        {
            return new List<byte>() { (byte)HermesFrontendCommand.SET_FOCUS };
        }

        #region Textbox focusable

        internal override IEnumerable<HermesFrontendEvent> AcceptingEvents
        {
            get
            {
                // TEXT is the only event routed here; ExecuteEvent ignores any other type.
                return new HermesFrontendEvent[] { HermesFrontendEvent.TEXT };
            }
        }

        internal override void ExecuteEvent(ICommandBlock data, HermesFrontendEvent eventType)
        {
            switch (eventType)
            {
                case HermesFrontendEvent.TEXT:
                    {
                        // Response to EVENT_TEXT
                        DataPackageView command = data.CommandData;
                        // Payload layout as read here: byte 1 holds the package flags, byte 2 the
                        // text length, and the text bytes start at index 3.
                        var flag = command[1];                       // flags

                        // Example: a short text comes as one package with flags 0x03, so it is
                        // cleared, appended and decoded in one call. A longer one might come as
                        // three packages flagged 0x01, 0x00 and 0x02, decoded only on the third.
                        if ((flag & (byte)TextPackage.FIRST) != 0)   // FIRST package flag?
                            _buffer.Clear();                        // (y) -> Clear Buffer

                        // Takes exactly the length given in byte 2, so any bytes after the text
                        // are not added to the buffer.
                        _buffer.AddRange(command.GetSubView(3, command[2]));          // Append Textdata to buffer

                        if ((flag & (byte)TextPackage.LAST) != 0)    // LAST package flag?
                        {
                            UTF8Encoding encoder = new UTF8Encoding();
                            encoder.GetString(_buffer.ToArray(), 0, _buffer.Count);
                            // Writes the monitor directly rather than through the Text setter, so
                            // text coming from the frontend queues no SET_TEXT back to it.
                            // AcceptChanges then marks the new value as accepted.
                            _text.Value = encoder.GetString(_buffer.ToArray(), 0, _buffer.Count);     // Apply bufferdata to widget

                            _text.AcceptChanges();
                        }
                        break;
                    }
                default:
                    {
                        break;
                    }
            }
        }
        #endregion
    }
}

/*
 * Base for widgets that show a text. It holds either a literal text or a text resource id, plus
 * horizontal alignment, vertical alignment and autowrap mode, each in a change monitor. Each
 * public setter updates its monitor and, when the value is new, queues a set command through
 * AddSetCommand; the command bytes come from the static builders. ParseCommand reads the same
 * commands from received bytes after the base parser declines them and assigns the properties, so
 * parsed values also queue commands. It also records which layout values were set that way. Text
 * and TextId exclude each other: setting one clears the other.
 */
using System;
using System.Collections.Generic;
using NLog;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.Resources;
using GALVONIA.Utils;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    public abstract class TextWidgetBase : Widget
    {
        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.Hermes.Forms.WidgetWithText");

        internal const HorizontalAlignment DefaultTextAlignment = HorizontalAlignment.CENTER;
        internal const VerticalAlignment DefaultVerticalTextAlignment = VerticalAlignment.CENTER;
        internal const AutowrapMode DefaultAutowrapMode = AutowrapMode.NONE;

        /// <summary>
        /// _text and _textId are two sources for the shown text; each setter nulls the other
        /// monitor, so at most one of them holds a value after an assignment.
        /// </summary>
        private ObjectChangeMonitor<string> _text;
        private ObjectChangeMonitor<ushort?> _textId;

        /// <summary>
        /// Assigned only in ParseCommand and never reset, so it stays true after the first parsed
        /// SET_ALIGNMENT, even if the alignment is later changed through the property.
        /// </summary>
        private bool alignmentSetDuringParsing = false;
        internal bool AlignmentSetDuringParsing
        {
            get { return alignmentSetDuringParsing; }
        }
        private bool verticalAlignmentSetDuringParsing = false;
        internal bool VerticalAlignmentSetDuringParsing
        {
            get { return verticalAlignmentSetDuringParsing; }
        }


        private ObjectChangeMonitor<HorizontalAlignment> _textAlignment;
        private ObjectChangeMonitor<VerticalAlignment> _verticalTextAlignment;
        private ObjectChangeMonitor<AutowrapMode> _autowrapMode;

        /// <summary>
        /// The private setter means only this class's ParseCommand can set it; a parsed
        /// SET_AUTOWRAP sets it even when a subclass ignores the assigned mode.
        /// </summary>
        internal bool AutowrapSetDuringParsing { get; private set; }

        public TextWidgetBase(IWidgetContainer parent)
            : base(parent)
        {
            InitProperties();
        }

        internal TextWidgetBase(IWidgetContainer parent, int id, string name)
            : base(parent, id, name)
        {
            InitProperties();
        }
        /// <summary>
        /// Called from both constructors. Each monitor reports modifications to OnModifiedObject.
        /// The starting alignments and autowrap mode come from virtual methods, so an override
        /// changes the initial value. These overrides run before the derived constructor body, so
        /// they must not depend on fields the derived class sets there.
        /// </summary>
        private void InitProperties()
        {
            _textId = new ObjectChangeMonitor<ushort?>(OnModifiedObject, null);
            _text = new ObjectChangeMonitor<string>(OnModifiedObject, string.Empty);
            _textAlignment = new ObjectChangeMonitor<HorizontalAlignment>(OnModifiedObject, GetInitialTextAlign());
            _verticalTextAlignment = new ObjectChangeMonitor<VerticalAlignment>(OnModifiedObject, GetInitialVerticalTextAlign());
            _autowrapMode = new ObjectChangeMonitor<AutowrapMode>(OnModifiedObject, GetInitialAutowrapMode());
        }

        /// <summary>
        /// Override to give a subclass a different starting horizontal alignment; the value is read
        /// once, during construction.
        /// </summary>
        internal virtual HorizontalAlignment GetInitialTextAlign()
        {
            return DefaultTextAlignment;
        }

        internal virtual VerticalAlignment GetInitialVerticalTextAlign()
        {
            return DefaultVerticalTextAlignment;
        }

        internal virtual AutowrapMode GetInitialAutowrapMode()
        {
            return DefaultAutowrapMode;
        }

        public virtual string Text
        {
            get { return _text.Value; }
            // Clears the resource id first, then stores the text. A SET_TEXT command is queued
            // only when the monitor reports a change, after which AcceptChanges resets its change
            // state.
            set
            {
                _textId.Value = null;      // clear textId
                _text.Value = value;      // Set CacheValue
                if (_text.IsChanged)       // Write Property to Hermes when changed only
                {
                    SetText(Text);
                    _text.AcceptChanges();
                }
            }
        }

        public virtual int? TextId
        {
            // Widens the stored ushort? to int?, keeping null when no resource id is set.
            get
            {
                var result = _textId.Value;
                return result.HasValue ? new Nullable<int>(result.Value) : null;
            }
            // The text is cleared before the range check, so it is gone even when the value is
            // rejected. A null value fails both lifted comparisons and throws, as does any
            // negative value. A valid id such as 12 is stored as ushort, and
            // SET_TEXT_WITH_RESOURCE is queued only on a change.
            set
            {
                _text.Value = null;        // clear text

                if (value >= 0 && value <= 65536)      // check the range
                {
                    _textId.Value = (ushort)(value.Value);      // Set CacheValue
                    if (_textId.IsChanged && _textId.Value != null) // Write Property to Hermes when changed only
                    {
                        SetTextById(_textId.Value.Value);
                        _textId.AcceptChanges();
                    }
                }
                else
                {
                    throw new ArgumentOutOfRangeException("TextId must be between 0 and 65536");
                }
            }
        }

        private void SetText(string text)
        {
            AddSetCommand(CreateSetTextCommand(text));
        }

        private void SetTextById(ushort idText)
        {
            AddSetCommand(CreateSetTextByIdCommand(idText));
        }

        public HorizontalAlignment TextAlignment
        {
            get { return _textAlignment.Value; }
            // Assigning the present alignment queues nothing; only a different value is stored and
            // sent as SET_ALIGNMENT.
            set
            {
                if (value != _textAlignment.Value)
                {
                    _textAlignment.Value = value;
                    SetTextAlignment(TextAlignment);
                }
            }
        }

        public VerticalAlignment VerticalTextAlignment
        {
            get { return _verticalTextAlignment.Value; }
            // Same pattern as TextAlignment: only a different value is stored and sent, here as
            // SET_VERTICAL_ALIGNMENT.
            set
            {
                if (value != _verticalTextAlignment.Value)
                {
                    _verticalTextAlignment.Value = value;
                    SetVerticalTextAlignment(VerticalTextAlignment);
                }
            }
        }

        /// <summary>
        /// Virtual so that a subclass can replace or ignore autowrap handling. Parsed SET_AUTOWRAP
        /// commands also go through this property.
        /// </summary>
        public virtual AutowrapMode AutowrapMode
        {
            get { return _autowrapMode.Value; }
            set
            {
                if (value != _autowrapMode.Value)
                {
                    _autowrapMode.Value = value;
                    SetAutowrapMode(AutowrapMode);
                }
            }
        }

        private void SetTextAlignment(HorizontalAlignment textAlignment)
        {
            AddSetCommand(CreateSetTextAlignmentCommand(textAlignment));
        }

        private void SetVerticalTextAlignment(VerticalAlignment verticalTextAlignment)
        {
            AddSetCommand(CreateSetVerticalTextAlignmentCommand(verticalTextAlignment));
        }

        private void SetAutowrapMode(AutowrapMode autowrapMode)
        {
            AddSetCommand(CreateSetAutowrapModeCommand(autowrapMode));
        }

        #region static methods to create new commands

        /// <summary>
        /// The SET_TEXT opcode is followed by the text in the form written by CommandBlock.AddText;
        /// ParseCommand reads that same form back with CommandBlock.GetText.
        /// </summary>
        internal static IList<byte> CreateSetTextCommand(string text)
        {
            var cmdData = new List<byte>() { (byte)HermesFrontendCommand.SET_TEXT };
            CommandBlock.AddText(cmdData, text);
            return cmdData;
        }

        /// <summary>
        /// The SET_TEXT_WITH_RESOURCE opcode is followed by the id as written by
        /// CommandBlock.AddShort.
        /// </summary>
        internal static IList<byte> CreateSetTextByIdCommand(ushort idText)
        {
            var cmdData = new List<byte>();
            cmdData.Add((byte)HermesFrontendCommand.SET_TEXT_WITH_RESOURCE);
            CommandBlock.AddShort(idText, cmdData);
            return cmdData;
        }

        /// <summary>
        /// Two-byte command: the opcode, then the enum value cast to byte, which ParseCommand casts
        /// back to the enum.
        /// </summary>
        internal static IList<byte> CreateSetTextAlignmentCommand(HorizontalAlignment textAlignment)
        {
            return new List<byte>() { (byte)HermesFrontendCommand.SET_ALIGNMENT, (byte)textAlignment };
        }

        internal static IList<byte> CreateSetVerticalTextAlignmentCommand(VerticalAlignment verticalTextAlignment)
        {
            return new List<byte>() { (byte)HermesFrontendCommand.SET_VERTICAL_ALIGNMENT, (byte)verticalTextAlignment };
        }

        internal static IList<byte> CreateSetAutowrapModeCommand(AutowrapMode autowrapMode)
        {
            return new List<byte>() { (byte)HermesFrontendCommand.SET_AUTOWRAP, (byte)autowrapMode };
        }

        #endregion

        #region ICommandParser Members

        /// <summary>
        /// The base parser tries first. Only if it declines does this read one opcode byte at
        /// startPos and handle the text and layout commands by assigning properties, so each parsed
        /// value also queues its set command. On success endPos points past the consumed payload.
        /// Example: SET_ALIGNMENT with its value byte at startPos gives endPos = startPos + 2.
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
                        case HermesFrontendCommand.SET_TEXT:
                            {
                                // Goes through the virtual Text setter, so a subclass override
                                // decides what a parsed SET_TEXT does.
                                Text = CommandBlock.GetText(data, endPos, out endPos);
                                parsed = true;
                                break;
                            }
                        case HermesFrontendCommand.SET_ALIGNMENT:
                            {
                                TextAlignment = (HorizontalAlignment)(data[endPos++]);
                                alignmentSetDuringParsing = true;
                                parsed = true;
                                break;
                            }
                        case HermesFrontendCommand.SET_VERTICAL_ALIGNMENT:
                            {
                                VerticalTextAlignment = (VerticalAlignment)(data[endPos++]);
                                verticalAlignmentSetDuringParsing = true;
                                parsed = true;
                                break;
                            }
                        case HermesFrontendCommand.SET_AUTOWRAP:
                            {
                                AutowrapMode = (AutowrapMode)(data[endPos++]);
                                AutowrapSetDuringParsing = true;
                                parsed = true;
                                break;
                            }
                        default:
                            // Restore position
                            {
                                // Steps back over the opcode byte, so endPos equals startPos again
                                // and parsed stays false; a derived parser can then try the same
                                // bytes.
                                endPos = endPos - 1;
                                break;
                            }
                    }
                }
                catch (Exception ex)
                {
                    // Any failure while reading, such as an index past the end of data or a
                    // rejecting setter, is rethrown as ParseWidgetException carrying this widget.
                    throw new ParseWidgetException(this, "The command cannot be parsed --> WidgetWidthText", ex);
                }
            }
            return parsed;
        }

        #endregion
    }
}

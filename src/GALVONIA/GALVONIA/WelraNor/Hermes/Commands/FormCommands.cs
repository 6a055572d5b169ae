/*
 * Builds the front-end commands that ask the device to create a widget or form, either at top
 * level or inside a tab page. Each class keeps its payload in the inherited CommandData byte list.
 * HermesCommand.RawData puts the command type byte in front of it. ID, type and name are
 * properties that read and write fixed offsets in that list. The public constructors copy ID and
 * name from the widget, take the type from the attribute on the widget's class, and store
 * themselves in the widget's CreateCmd.
 */
using GALVONIA.WelraNor.Hermes.Forms;

namespace GALVONIA.WelraNor.Hermes.Commands
{

    /// <summary>
    /// Form variant of the top-level create command; the layout is the same, but byte 2 holds a
    /// FormType instead of a WidgetType.
    /// </summary>
    internal class CreateFormCommand : CreateWidgetCommand
    {
        internal CreateFormCommand()
            : base(HermesFrontendCommand.CREATE_FORM)
        {

        }

        public CreateFormCommand(Widget f)
            : base(HermesFrontendCommand.CREATE_FORM)
        {
            ID = f.ID;
            Name = f.Name;
            // Forms need a FormTypeAttribute on their class; without it the constructor throws
            // before CreateCmd is assigned.
            FormTypeAttribute ta = FormTypeAttribute.GetAttribute(f.GetType());
            if (ta == null)
                throw new System.Exception("You can only create widgets with an assigned FormTypeAttribute.");
            FormType = ta.FormType;
            f.CreateCmd = this;
        }

        #region ICreateWidgetCommand Members
        /// <summary>
        /// Compatibility stub! This property is not supported by this command. Use the FormType property!
        /// </summary>
        public WidgetType Type
        {
            get { throw new System.NotSupportedException(); }
            set { throw new System.NotSupportedException(); }
        }
        #endregion

        /// <summary>
        /// Shares byte 2 with TypeByVal; the byte cast stores only the low 8 bits of the enum
        /// value.
        /// </summary>
        public FormType FormType
        {
            get { return (Forms.FormType)TypeByVal; }
            set { TypeByVal = (byte)value; }
        }
    }

    /// <summary>
    /// Payload layout: bytes 0-1 hold the ID little-endian, byte 2 the type, byte 3 the name
    /// length, then the UTF-8 name. For ID 0x0102, type 5 and name "ab" the payload is 02 01 05 02
    /// 61 62.
    /// </summary>
    internal class CreateWidgetCommand : HermesCommand, ICreateWidgetCommand
    {
        protected Widget _widget;

        public CreateWidgetCommand(Widget widgetToCreate)
            : base(HermesFrontendCommand.CREATE_WIDGET)
        {
            // Four zero bytes reserve the fixed fields and make byte 3 an empty-name length
            // prefix. This gives the Name setter's RemoveRange room, and the getter returns ""
            // before a name is set.
            CommandData.AddRange(new byte[4]);
            ID = widgetToCreate.ID;
            Name = widgetToCreate.Name;
            WidgetTypeAttribute ta = WidgetTypeAttribute.GetAttribute(widgetToCreate.GetType());
            if (ta == null)
                throw new System.Exception("You can only create widgets with an assigned WidgetTypeAttribute.");
            Type = ta.WidgetType;
            _widget = widgetToCreate;
            widgetToCreate.CreateCmd = this;
        }

        protected CreateWidgetCommand(HermesFrontendCommand command)
            : base(command)
        {
            CommandData.AddRange(new byte[4]);
        }


        public int ID
        {
            get { return CommandBlock.GetUShort(CommandData, 0); }
            // The ushort cast keeps only the low 16 bits of the ID in an unchecked context.
            set { CommandBlock.SetShort((ushort)value, CommandData, 0); }
        }

        public byte TypeByVal
        {
            get { return CommandData[2]; }
            set { CommandData[2] = value; }
        }

        public WidgetType Type
        {
            get { return (WidgetType)TypeByVal; }
            set { TypeByVal = (byte) value; }
        }

        public string Name
        {
            get { int pos = 0; return CommandBlock.GetText(CommandData, 3, out pos); }
            // Drops everything from the length byte on and appends a new length-prefixed name, so
            // the fixed bytes 0-2 survive; AddText throws for names over 200 UTF-8 bytes.
            set { CommandData.RemoveRange(3, CommandData.Count - 3); CommandBlock.AddText(CommandData, value); }
        }

        public Widget Widget
        {
            get { return _widget; }
        }

    }


    /// <summary>
    /// Same as the top-level create command with a leading tab index: byte 0 is the tab, bytes 1-2
    /// the ID, byte 3 the type, byte 4 the name length, then the name.
    /// </summary>
    internal class CreateWidgetInTabPageCommand : HermesCommand, ICreateWidgetCommand
    {
        private Widget _widget;

        public CreateWidgetInTabPageCommand(int tabIndex, Widget widgetToCreate)
            : base(HermesFrontendCommand.TABWIDGET_CREATE_WIDGET_IN_TABPAGE)
        {
            // Five bytes cover the tab, ID and type, plus the empty-name length prefix at index 4.
            CommandData.AddRange(new byte[5]);
            // The tab index must fit the single byte at offset 0, so only 0 to 255 is accepted.
            if (tabIndex > 0xFF || tabIndex < 0)
                throw new System.ArgumentOutOfRangeException("tabIndex");
            TabIndex = (byte)tabIndex;
            ID = widgetToCreate.ID;
            Name = widgetToCreate.Name;
            WidgetTypeAttribute ta = WidgetTypeAttribute.GetAttribute(widgetToCreate.GetType());
            if (ta == null)
                throw new System.Exception("You can only create widgets with an assigned WidgetTypeAttribute.");
            Type = ta.WidgetType;
            _widget = widgetToCreate;
            widgetToCreate.CreateCmd = this;
        }

        protected CreateWidgetInTabPageCommand(HermesFrontendCommand command)
            : base(command)
        {
            CommandData.AddRange(new byte[4]);
        }

        public byte TabIndex
        {
            get { return CommandData[0]; }
            set { CommandData[0] = value; }
        }

        public int ID
        {
            get { return CommandBlock.GetUShort(CommandData, 1); }
            set { CommandBlock.SetShort((ushort)value, CommandData, 1); }
        }

        public byte TypeByVal
        {
            get { return CommandData[3]; }
            set { CommandData[3] = value; }
        }

        public WidgetType Type
        {
            get { return (WidgetType)TypeByVal; }
            set { TypeByVal = (byte)value; }
        }

        public string Name
        {
            get { int pos = 0; return CommandBlock.GetText(CommandData, 4, out pos); }
            set { CommandData.RemoveRange(4, CommandData.Count - 4); CommandBlock.AddText(CommandData, value); }
        }

        public Widget Widget
        {
            get { return _widget; }
        }
    }
}

using System;
using System.Collections.Generic;
using System.Drawing;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.Resources;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    internal abstract class CompositeWidget : Widget, IWidgetContainer
    {
        protected CompositeWidget(IWidgetContainer parent)
            : base(parent)
        {
        }
       
        internal CompositeWidget(IWidgetContainer parent, int id, string name)
            : base(parent, id, name)
        {
        }

        internal override void SetFromResources()
        {
            base.SetFromResources();

            foreach (Widget child in ChildWidgets)
                child.SetFromResources();
        }

        #region IWidgetContainer Interface
       
        List<Widget> _childs = new List<Widget>();
        IDictionary<string, Widget> _childsPerName = new Dictionary<string, Widget>();
        #region id provider

        internal override IIDProvider IDProvider
        {
            get { return base.IDProvider; }
            set
            {
                base.IDProvider = value;
                foreach (Widget child in _childs)
                    child.IDProvider = value;
            }
        }

        #endregion

        public override bool Visible
        {
            get
            {
                return base.Visible;
            }
            set
            {
                base.Visible = value;
            }
        }
        
        public System.Drawing.Size ClientSize
        {
            get { return GetClientSize(); }
        }

        internal virtual void CopyTo(CompositeWidget target)
        {
            base.CopyTo(target);
            foreach (Widget child in _childs)
            {
                child.Parent = target;
                target._childs.Add(child);
            }
            foreach (KeyValuePair<string, Widget> pair in _childsPerName)
            {
                // will NOT CALL target.AddChild(pair.Value); because we don't want create commands here!
                pair.Value.Parent = target;
                target._childsPerName.Add(pair.Key, pair.Value);
            }
        }

        public virtual void AddChild(Widget widget)
        {
            CheckIfChildAlreadyAdded(widget);

            widget.IDProvider = IDProvider;

            if (widget.ID != -2)
            {
                CheckIdOutOfRangeAndTryAllocatingNewOne(widget);

                CheckIfNameAlreadyUsed(widget);
                _childsPerName.Add(widget.Name, widget);
                widget.NameChanged += childWidget_NameChanged;
            }

            AddCreateWidgetCmd(widget);

            // the command which creates a widget should be added before adding the widget to the collection
            // to avoid sending changed commands before creating

            _childs.Add(widget);

            widget.Parent = this;

            if (widget.ID != -2)
            {
                AttachToFrontend(widget);
            }
        }

        private void CheckIfChildAlreadyAdded(Widget widget)
        {
            if (_childs.Contains(widget))
            {
                throw new Exception("The widget " + widget.ToString() + " can not be added to the container " + this.ToString() + " because " +
                                                        "the widget IS ALREADY A CHILD of this container.");
            }
        }

        private void CheckIdOutOfRangeAndTryAllocatingNewOne(Widget widget)
        {
            // if the id is inside the reserved area, allocation will be tried
            if (widget.ID < 1 || widget.ID > 36863)
            {
                widget.ID = IDProvider.AllocateID();
            }
            else      // widget has a predefined id
            {
                if (!IDProvider.AllocateID(widget.ID))
                {
                    throw new Exception("Not able to attach widget with the predefined ID of " + widget.ID );
                }
            }
        }

        private void CheckIfNameAlreadyUsed(Widget widget)
        {
            if (_childsPerName.ContainsKey(widget.Name))
            {
                Widget tmp = _childsPerName[widget.Name];
                // DEBUG
                string dbgInfo = String.Concat("OldWidget.ID=", tmp.ID,
                                                " OldWidget.Type=", tmp.ToString(),
                                                " - NewWidget.ID=", widget.ID,
                                                " NewWidget.Type=", widget.ToString(),
                                                " - Parent.ID=", this.ID,
                                                " Parent.Type=", this.ToString());
                throw new Exception("You are not allowed to use 2 widgets in the same container with the same .Name property! " + dbgInfo);
            }
        }

        private void CheckIfIdUsedByAChildWidget(Widget widget)
        {
            foreach (Widget child in _childs)
            {
                if (widget.ID == child.ID)
                {
                    if (ReferenceEquals(widget, child))
                    {
                        throw new Exception("You are not allowed to add the same widget twice!");
                    }
                    else
                    {
                        throw new Exception("You are not allowed to use 2 widgets with the same .ID property!");
                    }
                }
            }
        }

        /// <summary>
        /// Removes a child widget from the container.
        /// </summary>
        /// <param name="widget">Widget to remove</param>
        public virtual void RemoveChild(Widget widget)
        {
            if (widget.Parent != null)
                widget.Destroy();

            ICommand destroyCommand = widget.BuildDestroyCommand();
            bool createCmdFound = CmdCreateFoundInAddCmdsAndRemoved(widget);

            if (destroyCommand != null && !createCmdFound && !IsDesignMode)
            {
                _fixedOutCmdBLocks.Add(HermesCommandBuilder.CreateCMDBlock(HermesService.FRONTEND, widget.ID, destroyCommand));
            }

            _childs.Remove(widget);
            if (widget.ID != -2)
            {
                _childsPerName.Remove(widget.Name);
                DetachFromFrontend(widget);
                if (IDProvider != null)
                {
                    // only release ids of widgets which are not used while initializing resources
                    if (widget.IsResourcesWidget == false || Frontend.IdsOfWidgetsFromResourcesMayBeReleased)
                    {
                        IDProvider.MarkID(widget.ID); // widget.ID becames free.
                    }
                }
                widget.ID = -1; // widget has no Id any more
            }
        }

        private bool CmdCreateFoundInAddCmdsAndRemoved(Widget widget)
        {
            // search for createcmd in the collection
            bool createCmdFound = false;
            for (int i = 0; i < _addCommands.Count; i++)
            {
                ICreateWidgetCommand ccmd = _addCommands[i] as ICreateWidgetCommand;
                if (ccmd != null && ccmd.Widget == widget)
                {
                    _addCommands.RemoveAt(i);
                    createCmdFound = true;
                    break;
                }
            }
            return createCmdFound;
        }

        /// <summary>
        /// Returns Widget identified by it's name in this container.
        /// </summary>
        /// <param name="name">Widget name</param>
        /// <returns>Widget with the given name. If nothing is found, null is returned.</returns>
        internal Widget GetChild(string name)
        {
            if (!_childsPerName.ContainsKey(name))
                return null;

            return _childsPerName[name];
        }

        internal List<Widget> ChildWidgets
        {
            get { return _childs; }
        }

        internal virtual void AddCreateWidgetCmd(Widget w)
        {
            AddAddCommand(new CreateWidgetCommand(w));
        }

        /// <summary>
        /// Attaches the widget to the focus manager of the frontend.
        /// I.E. this widget will be scanned for events (key, touch-screen, etc)
        /// </summary>
        internal virtual void AttachToFrontend(Widget w)
        {
            if (Parent is CompositeWidget)
            {
                // speed up for composite widgets
                ((CompositeWidget)Parent).AttachToFrontend(w);
            }
            else
            {
                var parent = Parent;
                while (parent != null && parent.Parent != null)
                {
                    parent = parent.Parent;
                    if (parent is Form)
                    {
                        ((Form)parent).AttachToFrontend(w);
                        break;
                    }
                }
            }
        }

        void childWidget_NameChanged(object sender, Widget.NameChangedEventArgs e)
        {
            _childsPerName.Remove(e.OldName);
            Widget widget = (Widget)sender;
            _childsPerName.Add(widget.Name, widget);
        }

        /// <summary>
        /// Detaches the widget from Frontends focus manager. I.E. Will not be scanned for events anymore.
        /// </summary>
        internal virtual void DetachFromFrontend(Widget w)
        {
            if (Parent is CompositeWidget)
            {
                // speed up for composite widgets
                ((CompositeWidget)Parent).DetachFromFrontend(w);
            }
            else
            {
                var parent = Parent;
                while (parent != null && parent.Parent != null)
                {
                    parent = parent.Parent;
                    if (parent is Form)
                    {
                        ((Form)parent).DetachFromFrontend(w);
                        break;
                    }
                }
            }
        }
        #endregion

        #region IWidget members
        public override void Destroy()
        {
            while (ChildWidgets.Count > 0)
            {
                using (var enm = ChildWidgets.GetEnumerator())
                {
                    enm.MoveNext();
                    enm.Current.Destroy();
                }
            }
            base.Destroy();
        }

        internal void child_OnNameChanged(object sender, EventArgs e)
        {
            Widget widget = (Widget)sender;
            if (widget.CreateCmd is CreateWidgetCommand)
            {
                // this is a createCmd
                ((CreateWidgetCommand)(widget.CreateCmd)).Name = widget.Name;
            }
        }

        /// <summary>
        /// Collects all Widget commands and returns ICommand composed of
        /// all this widgets commands and those of all childwidgets belonging to this container
        /// </summary>
        /// <param name="clear">Flag determines if internal command cache should be cleared afterwards or not.
        /// If returned ICommand has been sent just give true. Else with false you can read the commands
        /// anytime later while internal command cache remains untouched.</param>
        /// <returns>Composite ICommand containing all commands for this container and its childs.</returns>
        internal override ICommand GetCommands(bool clear)
        {
            // Tell me, which commands have to transmit this holy widget
            // Answer them all
            ICommandList cl = ProtocolFactory.CreateCommandList();

            ICommand widgetCommands = base.GetCommands(clear);
            if (widgetCommands != null)
                cl.Add(widgetCommands);

            foreach (Widget w in _childs)
            {
                ICommand fb = w.GetCommands(clear);
                if (fb != null)
                    cl.Add(fb);
            }

            return cl;  // composite command -> may be empty, contains only base.GetCommands() + childs.GetCommands()
        }

        /// <summary>
        /// Collects all Widget commands and returns ICommand composed of
        /// all this widgets commands and those of all childwidgets belonging to this container
        /// </summary>
        /// <param name="clear">Flag determines if internal command cache should be cleared afterwards or not.
        /// If returned ICommand has been sent just give true. Else with false you can read the commands
        /// anytime later while internal command cache remains untouched.</param>
        /// <returns>Composite ICommand containing all commands for this container and its childs.</returns>
        internal override ICommand GetLastCommands(bool clear)
        {
            // Tell me, which commands have to transmit this holy widget
            // Answer them all
            ICommandList cl = ProtocolFactory.CreateCommandList();

            ICommand widgetCommands = base.GetLastCommands(clear);
            if (widgetCommands != null)
                cl.Add(widgetCommands);

            foreach (Widget w in _childs)
            {
                ICommand fb = w.GetLastCommands(clear);
                if (fb != null)
                    cl.Add(fb);
            }
            return cl;  // composite command -> may be empty, contains only base.GetCommands() + childs.GetCommands()
        }
        #endregion

        #region ICommandParser Member

        internal override bool ParseCommand(IList<byte> data, int startPos, out int endPos, IResources res)
        {
            bool parsed = base.ParseCommand(data, startPos, out endPos, res);

            if (!parsed)
            {
                endPos = startPos;
                try
                {
                    HermesFrontendCommand cmd = (HermesFrontendCommand)(data[endPos++]);
                    if (cmd == HermesFrontendCommand.CREATE_WIDGET)
                    {
                        int id = CommandBlock.GetUShort(data, endPos);
                        endPos += 0x02;
                        WidgetType type = (WidgetType)(data[endPos++]);
                        string name = CommandBlock.GetText(data, endPos, out endPos);
                        CreateChild(id, type, name);
                        parsed = true;
                    }
                    else
                    {
                        // restore position
                        endPos = endPos - 1;
                    }
                }
                catch (Exception)
                {
                    // ignored
                }
            }

            return parsed;
        }

        internal virtual Widget CreateChild(int id, WidgetType type, string name)
        {
            return CreateChild(this, id, type, name);
        }

        internal static Widget CreateChild(IWidgetContainer parent, int id, WidgetType type, string name)
        {
            Widget widget = null;
            switch (type)
            {
                case WidgetType.BUTTON:
                    widget = new Button(parent, id, name);
                    break;
                case WidgetType.TEXTBOX:
                    widget = new Textbox(parent, id, name);
                    break;
                case WidgetType.LABEL:
                    widget = new Label(parent, id, name);
                    break;
                case WidgetType.PANEL:
                    widget = new Panel(parent, id, name);
                    break;
                case WidgetType.PROGRESSBAR:
                    widget = new ProgressBar(parent, id, name);
                    break;
                case WidgetType.DROP_DOWN_MENU:
                    widget = new DropDownMenu(parent, id, name);
                    break;
                case WidgetType.LIST:
                    widget = new List(parent, id, name);
                    break;
                case WidgetType.PAINT_AND_TOUCH:
                    widget = new PaintTouch(parent, id, name);
                    break;
                case WidgetType.TABWIDGET:
                    widget = new TabWidget(parent, id, name);
                    break;
                case WidgetType.TOGGLEBUTTON:
                    widget = new ToggleButton(parent, id, name);
                    break;
                case WidgetType.KEYBOARD:
                    widget = new Keyboard(parent, id, name);
                    break;
                case WidgetType.CHECKBOX:
                    widget = new CheckBox(parent, id, name);
                    break;
                case WidgetType.RADIOBUTTON:
                    widget = new RadioButton(parent, id, name);
                    break;
                case WidgetType.FAX:
                    widget = new Fax(parent, id, name);
                    break;

                default:
                    {
                        throw new NotSupportedException("Unsupported widget type " + type);
                    }
            }

            return widget;
        }

        #endregion

        #region ICommandInterpreter Member

        /// <summary>
        /// Decodes a complete CommandBlock received from HERMES
        /// </summary>
        /// <param name="data">Command Block to decode.</param>
        /// <returns>True if command block has been processed and service element deletes command block from receive queue. False otherwise.</returns>
        internal override bool DecodeReceivedCommandBlock(ICommandBlock data)
        {
            foreach (Widget widget in _childs)
            {
                if (widget.DecodeReceivedCommandBlock(data))
                {
                    return true;
                }
            }

            return false;
        }
        #endregion
    }
}

using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.Serialization;
using GALVONIA.WelraNor.Hermes.Resources;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Hermes.Command.Commands;
using GALVONIA.WelraNor.Hermes.Forms.Themes;
using GALVONIA.WelraNor.Devices.Hermes;
using GALVONIA.Utils;
using System.Drawing;
using GALVONIA.WelraNor.Hermes.Command.Resources;
using NLog;
using System.Reflection;
using Resources = GALVONIA.WelraNor.Hermes.Resources;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    /// <summary>
    /// Represents a hermes form widget
    /// </summary>
    [FormType(FormType.Form)]
    internal class Form : CompositeWidget
    {
        #region Private fields
        private string _theme;
        private string _formRessourcePath;

        private static NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.WelraNor.Hermes.Forms.Form");
        // Hold all inherited dynamicly created widgets of this form
        private SortedLinkedList<IDWidgetPair> _internalUsedIDs = new SortedLinkedList<IDWidgetPair>();

        /// <summary>
        /// Holds all the CmdLists that have to be added before the last submit command is added (in GetCommands)
        /// </summary>
        internal List<ICommandBlock> _fixedCmdBlocksBeforeLastAdd = new List<ICommandBlock>();
        /// <summary>
        /// Short Form of Postback_complete in Event_
        /// </summary>
        private const string POSTBACK_COMPLETE_EVENT_TYPE = "POSTBACK_COMPLETE";

        #endregion

        #region Public Constants
        /// <summary>
        /// The default width of a form.
        /// </summary>
        internal const int DefaultWidth = 272;
        /// <summary>
        /// The default height of a form.
        /// </summary>
        internal const int DefaultHeight = 480;
        #endregion

        #region Ctor
        /// <summary>
        /// Ctor
        /// </summary>
        /// <param name="device">
        /// The Hermes device to wich the form belongs to.
        /// </param>
        public Form(IHermesDevice device)
            : base(((Frontend)((HermesDevice)device).Frontend), 0, "")
        {
            Init(GetResourceFormName());
        }

        protected internal Form(IHermesDevice device, string name)
            : base(((Frontend)((HermesDevice)device).Frontend), 0, "")
        {
            Init(name);
        }

        private void Init(string name)
        {
            _visible.Modified += new GALVONIA.Utils.ObjectChangeMonitor<bool>.ModifiedDelegate(_visible_Modified);
            _theme = (string)new GALVONIA.Utils.ObjectChangeMonitor<string>("default");
            this.Name = name;
            InitializeComponents();
        }

        /// <summary>
        /// Internal Use Only. Returns the form name specified by the attribute on a derived
        /// class.
        /// </summary>
        /// <returns>the form name specified by the attribute on a derived
        /// class.</returns>
        protected virtual string GetResourceFormName()
        {
            return string.Empty;
        }

        private void InitializeComponents()
        {
            if (Name == string.Empty)
            {
                _logger.Debug("Form.InitializeComponents --> dynamically created form");
                Parent.CreateForm(this);
            }
            else
            {
                _logger.Debug("Form.InitializeComponents --> based on the resource form " + Name);
                Form form = ((ResourcesImpl)Device.Resources).LoadForm(Name);
                if (form == null)
                {
                    throw new Exception("A form with the name " + Name + " does not exist in the provided resources, or its resource file is corrupted.");
                }

                form.CopyTo(this);

                try
                {
                    ((Frontend)((HermesDevice)Device).Frontend).AttacheForm(this);
                }
                catch (Frontend.AttachException ex)
                {
                    throw new Exception("Only a single instance of the resource bound form " + Name + " can be used at once.", ex);
                }

                AutoBindResouceWidgets();

                Visible = form.Visible;
            }
        }

        private void AutoBindResouceWidgets()
        {
            if (Name != string.Empty)    // autobind only on forms with a valid resource name
            {
                AutoBindResourceWidgets(ChildWidgets);
            }
        }

        private void AutoBindResourceWidgets(List<Widget> source)
        {
            foreach (Widget child in source)
            {
                // object has been copied exactly. So the strings are equal.
                FieldInfo fi = this.GetType().GetField(child.Name, BindingFlags.Instance | BindingFlags.NonPublic | BindingFlags.Public | BindingFlags.DeclaredOnly);
                if (fi != null && fi.FieldType == child.GetType())
                {
                    fi.SetValue(this, child);
                }

                if (child is CompositeWidget)
                {
                    AutoBindResourceWidgets(((CompositeWidget)child).ChildWidgets);
                }

                if (child is TabWidget)
                {
                    foreach (TabPage page in ((TabWidget)child).Pages)
                    {
                        AutoBindResourceWidgets(page.ChildWidgets);
                    }
                }
            }
        }

        private void BindWidget(Widget child)
        {
            FieldInfo fi = this.GetType().GetField(child.Name, BindingFlags.Instance | BindingFlags.NonPublic | BindingFlags.Public | BindingFlags.DeclaredOnly);
            if (fi != null && fi.FieldType == child.GetType())
            {
                fi.SetValue(this, child);
            }
        }

        /// <summary>
        /// If you wish the form to have a title bar, you can create an window class to replace form.
        /// </summary>
        /// <param name="frontend">The frontend.</param>
        /// <param name="id">The id.</param>
        /// <param name="name">Name of the widget.</param>
        internal Form(IFrontend frontend, int id, string name)
            : base(frontend, id, name)
        {
            this._visible.Modified += new GALVONIA.Utils.ObjectChangeMonitor<bool>.ModifiedDelegate(_visible_Modified);
            this._theme = (string)new ObjectChangeMonitor<string>("default");
        }
        #endregion


        #region Public Events
        /// <summary>
        /// Occurs when the user loads the form, before Loaded.
        /// </summary>
        public event EventHandler Load;
        /// <summary>
        /// Occurs when the form is loaded.
        /// </summary>
        public event EventHandler Loaded;
        /// <summary>
        /// Occurs when the form is hidded.
        /// </summary>
        public event EventHandler Hidden;
        /// <summary>
        /// Occurs when the form is shown.
        /// </summary>
        public event EventHandler Shown;
        /// <summary>
        /// Occurs when a postback is complete.
        /// </summary>
        public event EventHandler PostbackComplete;

        #endregion

        #region Protected properties

        /// <summary>
        /// The corresponding HERMES Device
        /// </summary>
        protected IHermesDevice Device
        {
            get { return Parent.Device; }

        }
        #endregion

        #region Intern Members and properties

        /// <summary>
        /// Gets the initial visibility value of this widget when it is added to a composite widget 
        /// while the next update of all widgets takes place. This initial visibility
        /// value is used by the frontend to initialize all added widgets.
        /// </summary>
        /// <returns>
        /// Value <c>false</c> to force the function SetVisible to be called for forms, otherwise <c>false</c>.
        /// </returns>
        internal override bool GetInitialVisibility()
        {
            return false;
        }

        /// <summary>
        /// Gets the widgets size when it was (sucessfully) created on the frontend.
        /// </summary>
        /// <value>The widgets initial size.</value>
        internal override Size InitialSize
        {
            get
            {
                return new Size(Form.DefaultWidth, Form.DefaultHeight);
            }
        }

        // ChildesMode is initialized with the name of the used theme. This should guarantee the
        // use of the same childs mode after copy.
        internal override void CopyTo(CompositeWidget target)
        {
            base.CopyTo(target);

            if (target is Form)
            {
                Form form = (Form)target;
                form.CreateCmd = CreateCmd;
                form.IDProvider = IDProvider;
                form.RessourcePath = RessourcePath;
                form._theme = Theme;
                form._internalUsedIDs.Clear();
                form._internalUsedIDs.Add(_internalUsedIDs);
            }
        }

        public override void BringToFront()
        {
            base.BringToFront();
            Parent.SubmitFormCommandsAsLast(ID);
        }

        public override void Destroy()
        {
            OnDestroying();
            if (Parent != null)
            {
                if (IDProvider != null && RessourcePath == string.Empty)
                {
                    IDProvider.MarkID(ID);
                }

                this.GetCommands(true);

                Parent.DestroyForm(this, HermesCommandBuilder.CreateCMDBlock(HermesService.FRONTEND, ID, new byte[] { (byte)HermesFrontendCommand.DESTROY_WIDGET }));
            }

            base.Destroy();

            OnDisposed();
        }

        internal Frontend Parent
        {
            get { return (Frontend)_parent; }
            set
            {
                if (value == null || value is Frontend)
                    _parent = value;
                else
                    throw new ArgumentException("The parent's type of a widget must be derived from CompositeWidget.");
            }
        }

        internal IEnumerable<IDWidgetPair> GetAllSubWidgets()
        {
            return _internalUsedIDs;
        }
        /// <summary>
        /// Security function to guarantee that the form can be cloned and attached to the
        /// same device more then one time.
        /// </summary>
        /// <returns>The widgets of this form that are no containers.</returns>
        internal List<Widget> GetLeafWidgets()
        {
            List<Widget> result = new List<Widget>();
            foreach (IDWidgetPair pair in GetAllSubWidgets())
            {
                if (!(pair._widget is IWidgetContainer))
                {
                    result.Add(pair._widget);
                }
            }
            return result;
        }

        internal override void AttachToFrontend(Widget w)
        {
            IDWidgetPair pair = new IDWidgetPair(w.ID, w);
            _internalUsedIDs.AddID(pair);
            Parent.AddChild(w);
        }

        internal override void DetachFromFrontend(Widget w)
        {
            IDWidgetPair pair = new IDWidgetPair(w.ID, w);
            _internalUsedIDs.RemoveID(pair);
            Parent.RemoveChild(w);
        }

        internal int GetMaxUsedInternalID()
        {
            return _internalUsedIDs.Max.Value._ID;
        }

        internal struct IDWidgetPair : IComparable<IDWidgetPair>, IComparable<int>
        {
            public int _ID;
            public Widget _widget;

            public IDWidgetPair(int ID, Widget widget)
            {
                this._ID = ID;
                this._widget = widget;
            }


            public int CompareTo(IDWidgetPair other)
            {
                return this._ID.CompareTo(other._ID);
            }

            public int CompareTo(int other)
            {
                return this._ID.CompareTo(other);
            }
        }

        /// <summary>
        /// Gets or sets the theme of the form.
        /// </summary>
        public string Theme
        {
            get { return _theme; }
            set
            {
                if (_theme != value)
                {
                    _theme = value;
                    SetTheme(value);
                }
            }
        }

        private void SetTheme(string themeName)
        {
            List<byte> cmds = new List<byte>();
            cmds.Add((byte)HermesFrontendCommand.SET_THEME);
            CommandBlock.AddText(cmds, themeName);
            this.AddSetCommand(cmds);
        }
        #endregion
        #region Event(s) handling from frontend driver
        internal override bool DecodeReceivedCommandBlock(ICommandBlock data)
        {
            if (this.ID != data.ID)
                return false;

            HermesFrontendEvent eventType;
            bool decode = Widget.ParseCommandBlock(data.CommandData, out eventType, AcceptingEvents);
            if (decode)
            {
                using (EventLogger.EventScope(this.Name, eventType.ToString()))
                {
                    ExecuteEvent(data, eventType);
                }
            }


            return true;
        }

        internal override IEnumerable<HermesFrontendEvent> AcceptingEvents
        {
            get
            {
                return new HermesFrontendEvent[] { HermesFrontendEvent.POSTBACK_COMPLETE };
            }
        }

        internal override void ExecuteEvent(ICommandBlock data, HermesFrontendEvent eventType)
        {
            switch (eventType)
            {
                case HermesFrontendEvent.POSTBACK_COMPLETE:
                    if (PostbackComplete != null)
                    {
                        PostbackComplete(this, new EventArgs());
                    }
                    break;
            }
        }
        #endregion
        #region Server sided command parsing
        internal override bool ParseCommand(System.Collections.Generic.IList<byte> data, int startPos, out int endPos, IResources res)
        {
            bool bParsedWidgetCmd = base.ParseCommand(data, startPos, out endPos, res);
            if (!bParsedWidgetCmd)
            {
                endPos = startPos;
                try
                {
                    HermesFrontendCommand cmd = (HermesFrontendCommand)data[endPos++];
                    if (cmd == HermesFrontendCommand.SET_THEME)
                    {
                        {
                            this.Theme = CommandBlock.GetText(data, endPos, out endPos);
                            bParsedWidgetCmd = true;
                        }

                    }
                    else
                    {
                        endPos--; //We have to decrement position because the last cmd could not be parsed
                    }

                }
                catch (Exception ex)
                {
                    _logger.Fatal("Form.ParseCommand - The command cannot be parsed --> UNKNOWN. ex=" + ex.ToString());
                    throw new Exception("The command cannot be parsed --> HForm", ex);
                }
            }
            return bParsedWidgetCmd;
        }
        #endregion
        #region Client sided command rendering
        internal override ICommand GetCommands(bool clear)
        {
            ICommandList cmds = ProtocolLayer.ProtocolFactory.CreateCommandList();
            ICommand fixedCmdsIfAny = base.GetCommands(clear);
            if (fixedCmdsIfAny != null)
            {
                cmds.Add(fixedCmdsIfAny);
            }

            ICommandList fixedAddCmdsIfAny = GetFixedCmdBlocksBeforeLastAddAsICmdList(clear);
            if (fixedAddCmdsIfAny != null)
            {
                cmds.Add(fixedAddCmdsIfAny);
            }

            ICommand lastChilds = base.GetLastCommands(clear);
            if (lastChilds != null)
            {
                cmds.Add(lastChilds);
            }

            return cmds;
        }


        internal ICommandList GetFixedCmdBlocksBeforeLastAddAsICmdList(bool clear)
        {
            ICommandList cmds = ProtocolLayer.ProtocolFactory.CreateCommandList();
            for (int i = 0; i < _fixedCmdBlocksBeforeLastAdd.Count; i++)
            {
                cmds.Add((ICommand)_fixedCmdBlocksBeforeLastAdd[i]);
            }
            if (clear)
            {
                _fixedCmdBlocksBeforeLastAdd.Clear();
            }
            return cmds;
        }

        internal void AddToFixedCmdBlocksBeforeLastAdd(ICommandBlock frontendCmdBlock)
        {
            if (IsLastCmdBlockSameAddress(frontendCmdBlock.ID))
            {
                _fixedCmdBlocksBeforeLastAdd[_fixedCmdBlocksBeforeLastAdd.Count - 1].Commands.Add(frontendCmdBlock.Commands);
            }
            else
            {
                _fixedCmdBlocksBeforeLastAdd.Add(frontendCmdBlock);
            }
        }

        internal bool IsLastCmdBlockSameAddress(int address)
        {
            if (_fixedCmdBlocksBeforeLastAdd.Count == 0)
            {
                return false;
            }
            return _fixedCmdBlocksBeforeLastAdd[_fixedCmdBlocksBeforeLastAdd.Count - 1].ID == address;
        }

        internal void RemoveWidgetCmdFromFixedCmdBlocksBeforeLastAdd(int widgetId, HermesFrontendCommand idOfCmdToBeRemoved)
        {
            RemoveCmdMatchingRawDataFromFixedCmdBlocksBeforeLastAdd(widgetId, new byte[] { (byte)idOfCmdToBeRemoved });
        }

        internal void RemoveCmdMatchingRawDataFromFixedCmdBlocksBeforeLastAdd(int widgetId, byte[] matchingData)
        {
            for (int i = _fixedCmdBlocksBeforeLastAdd.Count - 1; i > -1; i--)
            {
                ICommandBlock frontEndCmdBlock = _fixedCmdBlocksBeforeLastAdd[i];
                if (frontEndCmdBlock.ID == widgetId)
                {
                    for (int j = frontEndCmdBlock.Commands.Count - 1; j > -1; j--)
                    {
                        ICommand individualCmd = frontEndCmdBlock.Commands[j];
                        if (ByteUtils.IsFirstArrayPrefixOfSecond(matchingData, individualCmd.RawData))
                        {
                            frontEndCmdBlock.Commands.RemoveAt(j);
                        }
                    }
                    if (frontEndCmdBlock.Commands.Count == 0)
                    {
                        _fixedCmdBlocksBeforeLastAdd.RemoveAt(i);
                    }
                }
            }
        }
        #endregion
        #region IFormInfo Members


        internal string RessourcePath
        {
            get { return _formRessourcePath; }
            set { _formRessourcePath = value; }
        }
        #endregion
        #region overrides
        private void _visible_Modified(object sender, object oldVal, object newVal)
        {
            if ((bool)newVal)
                OnShown();
            else
                OnHidden();
        }

        public override bool Visible
        {
            get
            {
                return base.Visible;
            }
            set
            {
                // Only if the visibility changed.
                if (base.Visible != value)
                {
                    // when a widget should be visible and was not visible before, then invoke
                    // the event load before the widget will be visible.
                    if (!_isCreated & value)
                        OnLoad();

                    base.Visible = value;

                    if (!_isCreated & value)
                    {
                        _isCreated = true;
                        OnLoaded();
                    }

                }
            }
        }

        public virtual void Show()
        {
            Visible = true;
        }
        public virtual void Hide()
        {
            Visible = false;
        }
        #endregion
        #region Postback
        /// <summary>
        /// Starts a postback.
        /// </summary>
        public void DoPostback()
        {
            AddAddCommand(new byte[] { (byte)HermesFrontendCommand.SET_DO_POSTBACK });
        }
        #endregion
        #region event invoking
        private bool _isCreated;

        /// <summary>
        /// Invokes the load event.
        /// </summary>
        protected virtual void OnLoad()
        {
            if (Load != null)
                Load(this, EventArgs.Empty);
        }
        /// <summary>
        /// Invokes the loaded event.
        /// </summary>
        protected virtual void OnLoaded()
        {
            if (Loaded != null)
                Loaded(this, EventArgs.Empty);
        }
        /// <summary>
        /// Invokes the shown event.
        /// </summary>
        protected virtual void OnShown()
        {
            if (Shown != null)
                Shown(this, EventArgs.Empty);
        }
        /// <summary>
        /// Invokes the hidden event.
        /// </summary>
        protected virtual void OnHidden()
        {
            if (Hidden != null)
                Hidden(this, EventArgs.Empty);
        }

        /// <summary>
        /// Occurs before disposing this instance.
        /// </summary>
        /// <remarks>
        /// Unlike <see cref="Disposed"/>, this event also occurs for derived forms
        /// and user forms based on resource forms.
        /// </remarks>
        public event EventHandler Destroying;
        /// <summary>
        /// Invokes the destroying event.
        /// </summary>
        protected virtual void OnDestroying()
        {
            if (Destroying != null)
                Destroying(this, EventArgs.Empty);
        }

        /// <summary>
        /// Occurs when the form is disposed
        /// </summary>
        [Obsolete("Use the Destroying event")]
        public event EventHandler Disposed;
        /// <summary>
        /// Invokes the disposed event.
        /// </summary>
        [Obsolete("Use the OnDestroying method")]
        protected virtual void OnDisposed()
        {
            if (Disposed != null)
                Disposed(this, EventArgs.Empty);
        }

        #endregion
    }
}

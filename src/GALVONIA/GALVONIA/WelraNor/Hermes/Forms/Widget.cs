/*
 * Base class for frontend widgets that turns property changes into queued byte commands and
 * applies incoming bytes back onto those properties. Setters for size, location, enabled state,
 * style and bring-to-front encode a command and store it in `_setCommands`, keyed by its first
 * byte. Visibility changes go instead into `_fixedOutCmdBLocks` as ready-made frontend blocks.
 * `GetCommands` and `GetLastCommands` wrap what is pending into blocks addressed to this widget's
 * ID, and clear the queues when asked. Incoming data goes the other way: `Parse` and
 * `ParseCommand` decode widget commands through the same public setters, so they are validated and
 * re-queued too. `DecodeReceivedCommandBlock` routes events to subclasses through
 * `AcceptingEvents` and `ExecuteEvent`.
 */
using System;
using System.Drawing;
using System.Collections.Generic;

using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.Resources;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.Utils;



namespace GALVONIA.WelraNor.Hermes.Forms
{
	public abstract class Widget : IWidget
	{
		#region Constants
		internal const string INITIAL_STYLE = "Default";
		/// <summary>
		/// Width limit used by the Width setter (0..272 inclusive) and the Left setter (0..271).
		/// </summary>
		internal const int MAX_WIDTH_HERMES = 272;
		/// <summary>
		/// Height limit used by the Height setter (0..480 inclusive) and the Top setter (0..479).
		/// </summary>
		internal const int MAX_HEIGHT_HERMES = 480;
		#endregion

		#region Events
		#region NameChangedEvent
		internal class NameChangedEventArgs : EventArgs
		{
			public string OldName = String.Empty;

			public NameChangedEventArgs(string oldName)
			{
				this.OldName = oldName;
			}
		}
		internal delegate void NameChangedEventHandler(object sender, NameChangedEventArgs e);
		internal event NameChangedEventHandler NameChanged;
		#endregion
		#endregion
		
		#region Static members
		
		/// <summary>
		/// Static, so one flag covers every widget; Destroy reads it to decide whether to purge
		/// fixed command blocks.
		/// </summary>
		internal static bool IsDesignMode = false;
		#endregion

		#region IsResourcesWidget
		internal bool IsResourcesWidget = false;
		#endregion

		#region Name
		private string _name = "";
		#endregion

		#region CmdBuilder
		private IHermes _cmdBuilder = new HermesCommandBuilder();
		#endregion
		
		#region Parent
		internal IWidgetContainer _parent = null;
		#endregion

		#region Tag
		private object _tag = null;
		#endregion
		
		#region IDProvider
		private IIDProvider _idProvider = null;
		#endregion
		
		#region ID
		/// <summary>
		/// Stays -1 until an ID is assigned through the ID property, the second constructor or
		/// CopyTo.
		/// </summary>
		internal int _ID = -1;
		#endregion

		#region OutCommands
		/// <summary>
		/// Keyed by the command byte, so a later command of the same kind replaces the earlier one
		/// and only the latest value is sent.
		/// </summary>
		internal Dictionary<byte, GALVONIA.WelraNor.Utils.ICommand> _setCommands = new Dictionary<byte, GALVONIA.WelraNor.Utils.ICommand>();
		/// <summary>
		/// Unlike the set commands, every add command is kept, in the order added.
		/// </summary>
		internal System.Collections.Generic.List<GALVONIA.WelraNor.Utils.ICommand> _addCommands = new System.Collections.Generic.List<GALVONIA.WelraNor.Utils.ICommand>();
		/// <summary>
		/// Held apart from the other queues and handed out only by GetLastCommands.
		/// </summary>
		internal System.Collections.Generic.List<GALVONIA.WelraNor.Utils.ICommand> _lastAddCommands = new System.Collections.Generic.List<GALVONIA.WelraNor.Utils.ICommand>();
		/// <summary>
		/// Prebuilt blocks emitted ahead of the regular commands by GetCommands; Visible and
		/// design-mode Destroy edit this list.
		/// </summary>
		internal ICommandList _fixedOutCmdBLocks = ProtocolFactory.CreateCommandList();
		#endregion

		#region Width
		internal const int DefaultWidth = 70;
		private int _height = 0;
		#endregion

		#region Height
		internal const int DefaultHeight = 30;
		private int _width = 0;
		#endregion

		#region Top
		private int _top = 0;
		#endregion

		#region Left
		private int _left = 0;
		#endregion

		#region Visible
		/// <summary>
		/// Wrapped in a change monitor so ForceVisible can set the value without the command
		/// queuing done by the Visible setter.
		/// </summary>
		internal ObjectChangeMonitor<bool> _visible;
		#endregion

		#region Enabled
		private bool _enabled = true;
		#endregion

		#region Style
		private string _style = Widget.INITIAL_STYLE;
		#endregion

		#region CreateCmd
		private ICreateWidgetCommand _createCmd = null;
		#endregion

		#region Constructors
		/// <summary>
		/// The parent is not stored here; the widget only becomes linked if the parent's AddChild
		/// records it.
		/// </summary>
		internal Widget(IWidgetContainer parent)
		{
			initialize();

			if (parent != null)
				parent.AddChild(this);
		}

		/// <summary>
		/// The name is stored before the ID, so the ID setter keeps it unless it is empty; an id
		/// outside 1..36863 leaves ID at -1.
		/// </summary>
		internal Widget(IWidgetContainer parent, int id, string name)
		{
			initialize();

			this._name = name;
			// Assigned to the field directly, which skips the device thread check done by the
			// Parent setter.
			this._parent = parent;

			if (id >= 1 && id <= 36863)
				this.ID = id;

			if (this.Parent != null)
				this.Parent.AddChild(this);
		}

		/// <summary>
		/// Runs first in both constructors and writes the size fields directly, so no SET_SIZE
		/// command is queued at construction.
		/// </summary>
		private void initialize()
		{
			// GetInitialVisibility and InitialSize are virtual, so a subclass override runs here,
			// before the subclass constructor body.
			_visible = new ObjectChangeMonitor<bool>(this.GetInitialVisibility());
			Size size = this.InitialSize;
			this._height = size.Height;
			this._width = size.Width;
		}
		#endregion

		#region IDProvider
		internal virtual IIDProvider IDProvider
		{
			get
			{
				// With no provider assigned, reading this throws rather than returning null.
				if (_idProvider == null)
					throw new NotSupportedException("No IIDProvider have been specified during the construction of this object.");

				return _idProvider;
			}

			set
			{
				_idProvider = value;
			}
		}
		#endregion

		#region GetInitialVisibility

		/// <summary>
        /// Returns the initial visibility of this widget.
		/// </summary>
		/// <returns></returns>
		internal virtual bool GetInitialVisibility()
		{
			return true;
		}
		#endregion

		#region SetFromResources

		/// <summary>
        /// This widget is getting filled from a HermesResource. Therefore it becomes a resource widget.
		/// </summary>
        /// <seealso cref="IsResourcesWidget"/>
		internal virtual void SetFromResources()
		{
			this.IsResourcesWidget = true;
		}
		#endregion

		#region Parent

        /// <summary>
        /// Returns the device containing this widget.
        /// </summary>
		private Devices.Hermes.HermesDevice FindDevice() //null if not found
		{
			// Walks up the parent chain and stops at the first Frontend; it returns null if the
			// chain ends first or that frontend's device is not a HermesDevice.
			IWidgetContainer widgetContainer = this.Parent;
			while(true)
			{
				if (widgetContainer == null)
					return null;

				if (widgetContainer is Frontend)
	            	return ((Frontend)widgetContainer).Device as Devices.Hermes.HermesDevice;
				
                widgetContainer = widgetContainer.Parent;
			}
		}

		public virtual IWidgetContainer Parent
		{
			get { return _parent; }
			internal set
			{
				_parent = value;

				// The device is looked up through the new parent, so setting null finds no device
				// and skips VerifyThread.
				Devices.Hermes.HermesDevice device = FindDevice();
				if (device != null)
					device.VerifyThread();
			}
		}
		#endregion

		#region ID
		internal virtual int ID
		{
			get
			{
				return _ID;
			}
			set
			{
				_ID = value;
				// Gives an unnamed widget its ID as name; for example, ID 12 yields Name "12" and
				// raises NameChanged.
				if (this.Name == String.Empty)
				{
					this.Name = _ID.ToString();
				}
			}
		}
		#endregion

		#region Name

        /// <summary>
        /// Name of the widget.
        /// </summary>
		public string Name
		{
			get
			{
				return _name;
			}
			internal set
			{
				// Assigning the same name does nothing, so NameChanged fires only on a real
				// change.
				if (_name != value)
				{
					string oldName = _name;
					_name = value;

					// Keeps an already built create command in step with the new name.
					if (this._createCmd != null)
						this._createCmd.Name = this._name;

					OnNameChanged(oldName);
				}
			}
		}

        /// <summary>
        /// Raises the name changed event.
        /// </summary>
        /// <param name="oldName">The old name</param>
		private void OnNameChanged(string oldName)
		{
            // Raise the name changed event
			if (this.NameChanged != null)
				this.NameChanged(this, new NameChangedEventArgs(oldName));
		}
		#endregion

		#region Tag
		
		/// <summary>
        /// A tag which can be used to identify this widget.
		/// </summary>
		public object Tag
		{
			get
			{
				return _tag;
			}

			set
			{
				_tag = value;
			}
		}
		#endregion

		#region ModifiedEvent
		internal void OnModifiedObject(object sender, object oldVal, object newVal)
		{
		}
		#endregion

        #region Height
        /// <summary>
        /// The height of the widget.
        /// </summary>
        public virtual int Height
		{
			get
			{
				return _height;
			}
			set
			{
				// Out-of-range values throw before anything changes; an unchanged value queues
				// nothing.
				if (value > Widget.MAX_HEIGHT_HERMES || value < 0)
					throw new ArgumentOutOfRangeException("Height", "The height must be between 0 and " + Widget.MAX_HEIGHT_HERMES + ".");

				if (_height != value)
				{
					_height = value;
					// Sends both dimensions together; for example, Height 100 with Width 70 queues
					// SET_SIZE(70, 100), replacing any pending SET_SIZE.
					SetSize(Width, Height);
				}
			}
		}
		#endregion

		#region Width
		/// <summary>
		/// The width of the widget.
		/// </summary>
		public virtual int Width
		{
			get
			{
				return _width;
			}
			set
			{
				if (value > Widget.MAX_WIDTH_HERMES || value < 0)
					throw new ArgumentOutOfRangeException("Width", "The width must be between 0 and " + Widget.MAX_WIDTH_HERMES + ".");

				if (_width != value)
				{
					_width = value;
					// Setting Width and then Height before commands are collected leaves one
					// SET_SIZE carrying both values.
					SetSize(Width, Height);
				}
			}
		}
		#endregion

		#region Top
		
		/// <summary>
        /// The top coordinate of the widget.
		/// </summary>
		public int Top
		{
			get
			{
				return _top;
			}
			set
			{
                if (value >= MAX_HEIGHT_HERMES || value < 0) //value >= MAX_HEIGHT_HERMES, not > => Because upper left is 0,0
                    throw new ArgumentOutOfRangeException("Top", "The top coordinate must be between 0 and " + MAX_HEIGHT_HERMES + ".");

                if (_top != value)
				{
					_top = value;
                    // Left and Top share one SET_LOCATION command, so setting both before
                    // collection leaves a single command with the latest pair.
                    SetLocation(Left, Top);
				}
			}
		}
		#endregion

		#region Left
		
        /// <summary>
        /// The left coordinate of the widget.
        /// </summary>
		public int Left
		{
			get
			{
				return _left;
			}
			set
			{
				if (value >= MAX_WIDTH_HERMES || value < 0) //value >= MAX_WIDTH_HERMES, not > => Because upper left is 0,0
                    throw new ArgumentOutOfRangeException("Left", "The left coordinate must be between 0 and " + MAX_WIDTH_HERMES + ".");

				if (_left != value)
				{
					_left = value;
                    SetLocation(Left, Top);
				}
			}
		}
		#endregion

		#region Visible
		
        public virtual bool Visible 
		{
			get
			{
				return _visible.Value;
			}
			set
			{
				if (_visible.Value != value)
				{
					// Pending commands are pulled out first so they stay ahead of the SHOW block
					// in the fixed list and keep their order relative to it.
					ICommand prevOutCommands = this.GetCommands(true);
					if (prevOutCommands != null)
						_fixedOutCmdBLocks.Add(prevOutCommands);

					// The SHOW block bypasses _setCommands and goes into the fixed list addressed
					// to this widget's ID, so each visibility change is sent in sequence rather
					// than collapsed.
					this._fixedOutCmdBLocks.Add(
						HermesCommandBuilder.CreateCMDBlock(
							HermesService.FRONTEND,
							this.ID,
							ProtocolFactory.CreateCommand(Widget.CreateSetVisibleCmd(value))));

					_visible.Value = value;
				}
			}
		}

		internal void ForceVisible(bool visible)
		{
			// Updates the stored visibility without queuing any command.
			_visible.ForceValue(visible);
		}
		#endregion

		#region Enabled
		
        public bool Enabled
		{
			get
			{
				return _enabled;
			}
			set
			{
				if (_enabled != value)
				{
					_enabled = value;
					// Queues an ENABLE command carrying 1 or 0; unchanged values queue nothing.
					this.SetEnable(_enabled);
				}
			}
		}
		#endregion

		#region Style
		
        public virtual string Style
		{
			get
			{
				return _style;
			}
			set
			{
				if (value != _style)
				{
					_style = value;
					// Queues a SET_STYLE command with the style name as text, replacing any
					// pending style change.
					SetStyle(_style);
				}
			}
		}
		#endregion

		#region Destroy

        /// <summary>
		/// This call erases the object.
		/// </summary>
		public virtual void Destroy()
		{
			// A widget without a parent is left untouched.
			if (this.Parent != null)
			{
                // When in designer mode remove all fixed out commands to no longer
                // transmitt any commands of the deletet widget
                if( IsDesignMode )
                    CleanUpFixedOutCommands(this.ID);

                // Unlink from parent
                IWidgetContainer parent = Parent;
				// The parent is kept in a local first because clearing Parent loses the reference
				// needed for RemoveChild.
				Parent = null;
                parent.RemoveChild(this);


			}
		}

        /// <summary>
        /// Removes entries for the given ID from this widget's fixed list, then repeats upward
        /// through each parent that is itself a Widget.
        /// </summary>
        private void CleanUpFixedOutCommands(int iWidgetID)
        {
            Widget.CleanUpWidgetFromFixtureList(_fixedOutCmdBLocks, iWidgetID);

            if( Parent != null && Parent is Widget )
                (Parent as Widget).CleanUpFixedOutCommands(iWidgetID);
        }

        /// <summary>
        /// Searches nested command lists and blocks recursively. A block whose ID matches is
        /// removed whole, and so is a create command for that ID. Removals are collected and
        /// applied after the loop so the list is not changed while it is being enumerated.
        /// </summary>
        private static void CleanUpWidgetFromFixtureList(ICommandList iCmdList, int iWidgetId)
        {
            List<ICommand> deleteCommands = new List<ICommand>();
            foreach (ICommand cmd in iCmdList)
            {
                if (cmd is ICommandList)
                    CleanUpWidgetFromFixtureList(cmd as ICommandList, iWidgetId);
                else if (cmd is ICommandBlock)
                {
                    ICommandBlock cmdBlock = cmd as ICommandBlock;
                    if (cmdBlock.ID == iWidgetId)
                        deleteCommands.Add(cmd);
                    else
                        CleanUpWidgetFromFixtureList(cmdBlock.Commands, iWidgetId);
                }
                else if (cmd is ICreateWidgetCommand && (cmd as ICreateWidgetCommand).ID == iWidgetId)
                    deleteCommands.Add(cmd as ICommand);
            }

            foreach (ICommand cmd in deleteCommands)
                iCmdList.Remove(cmd);
        }

        internal virtual ICommand BuildDestroyCommand()
        {
            ICommand cmd = null;
            // A destroy command is built only for a widget that has a create command; otherwise
            // null is returned.
            if (this.CreateCmd != null)
                cmd = ProtocolFactory.CreateCommand(new byte[] { /*cmd*/20 });

            return cmd;
        }
		#endregion

        #region DecodeReceivedCommandBlock
        internal virtual bool DecodeReceivedCommandBlock(ICommandBlock data)
		{
			// A false result tells the caller that the block belongs to another widget.
			if (this.ID != data.ID)
				return false;

			HermesFrontendEvent eventType;
			// A matching block whose event is not accepted is ignored but still reported as
			// handled by returning true.
			if (ParseCommandBlock(data.CommandData, out eventType, AcceptingEvents))
				using (EventLogger.EventScope(Name, eventType.ToString()))
					ExecuteEvent(data, eventType);

			return true;
		}

		internal static bool ParseCommandBlock(DataPackageView pack, out HermesFrontendEvent eventType,
											  IEnumerable<HermesFrontendEvent> acceptingEvents)
		{
			// Only the first byte of the package is compared; the first accepted event that
			// matches wins.
			foreach (HermesFrontendEvent evType in acceptingEvents)
			{
				if (pack[0] == (byte)evType)
				{
					eventType = evType;
					return true;
				}
			}

			// When nothing matches, the out value is just CLICKED so the parameter is assigned;
			// callers must check the false result.
			eventType = HermesFrontendEvent.CLICKED;
			return false;
		}

		#endregion

        #region OutCommands

        internal virtual ICommand AddSetCommand(IList<byte> data)
        {
            // The first byte is the command kind and becomes the dictionary key, so for example
            // two SHOW commands leave only the second.
            byte cmd = data[0];
            ICommand _cmd = ProtocolFactory.CreateCommand(data);
            _setCommands[cmd] = _cmd;
            return _cmd;
        }

        internal virtual ICommand AddAddCommand(IList<byte> data)
        {
            ICommand _cmd = ProtocolFactory.CreateCommand(data);
            AddAddCommand(_cmd);
            return _cmd;
        }

        internal void AddAddCommand(ICommand cmd)
        {
            _addCommands.Add(cmd);
        }

        internal virtual ICommand AddLastAddCommand(IList<byte> data)
        {
            ICommand _cmd = ProtocolFactory.CreateCommand(data);
            _lastAddCommands.Add(_cmd);
            
            return _cmd;
        }

        internal void AddCmdToFormFixedCmdBlocksBeforeLastAdd(ICommand cmd)
        {
            // Wraps the command in a frontend block with this widget's ID and hands it to the
            // enclosing form; ParentForm must be non-null here.
            ICommandList lastAddParentBlocks = WelraNor.ProtocolLayer.ProtocolFactory.CreateCommandList();
            lastAddParentBlocks.Add(cmd);
            ICommandBlock formParentBlock = new CommandBlock(HermesService.FRONTEND,
                this.ID,
                lastAddParentBlocks);
            this.ParentForm.AddToFixedCmdBlocksBeforeLastAdd(formParentBlock);
        }

        /// <summary>
        /// Fixed blocks come first, followed by one frontend block holding the set and add commands
        /// for this ID. With clear true each queued command is handed out once; with nothing
        /// pending the result is null.
        /// </summary>
        internal virtual ICommand GetCommands(bool clear)
        {
            ICommandList commands = GetCommandsInternal(clear);
            ICommandList completeCommands = ProtocolFactory.CreateCommandList();

            if (this._fixedOutCmdBLocks.Count > 0)
            {
                completeCommands.Add(this._fixedOutCmdBLocks);
                if (clear)
                    this._fixedOutCmdBLocks.Clear();
            }

            if (commands.Count > 0)
                completeCommands.Add(HermesCommandBuilder.CreateCMDBlock(HermesService.FRONTEND, this.ID, (ICommand)commands));

            ICommand returnCommands = null;
            if (completeCommands.Count > 0)
                returnCommands = completeCommands;

            return returnCommands;
        }

        /// <summary>
        /// Set commands are placed before add commands; the result is empty rather than null when
        /// nothing is queued.
        /// </summary>
        internal virtual ICommandList GetCommandsInternal(bool clear)
        {
            ICommandList commands = ProtocolFactory.CreateCommandList();

            if (_setCommands.Count > 0)
            {
                commands.Add(_setCommands.Values);

                if (clear) _setCommands.Clear();
            }

            if (_addCommands.Count > 0)
            {
                commands.Add(_addCommands);

                if (clear) _addCommands.Clear();
            }

            return commands;
        }

        /// <summary>
        /// Same shape as GetCommands but uses only the last-add queue; null when that queue is
        /// empty.
        /// </summary>
        internal virtual ICommand GetLastCommands(bool clear)
        {
            // Build the lastAdd commands.

            ICommandList commands = ProtocolFactory.CreateCommandList();
            ICommandList completeCommands = ProtocolFactory.CreateCommandList();

            if (_lastAddCommands.Count > 0)
            {
                commands.Add(_lastAddCommands);
                if (clear) _lastAddCommands.Clear();
            }

            if (commands.Count > 0)
                completeCommands.Add(HermesCommandBuilder.CreateCMDBlock(HermesService.FRONTEND, this.ID, (ICommand)commands));


            ICommand returnCommands = null;
            if (completeCommands.Count > 0)
                returnCommands = completeCommands;

            return returnCommands;
        }
        #endregion


        #region ParentForm
        internal Form ParentForm
        {
            get
            {
                // A Form is its own parent form; otherwise the nearest Form ancestor is returned,
                // or null if there is none.
                if (this is Form)
                    return this as Form;

                Form form = null;
                for (IWidgetContainer currParent = this.Parent; currParent != null; currParent = currParent.Parent)
                {
                    form = currParent as Form;
                    if (form != null) break;
                }

                return form;
            }
        }
        #endregion

        #region SetEnable
        private void SetEnable(bool enable)
        {
            byte[] setEnabledCmd = new byte[2];

            setEnabledCmd[0] = (byte)HermesFrontendCommand.ENABLE;
            setEnabledCmd[1] = (byte)(enable ? 1 : 0);

            AddSetCommand(setEnabledCmd);
        }
        #endregion

        #region SetVisible
        private void SetVisible(bool visible)
		{

			byte[] setVisibleCmd = CreateSetVisibleCmd(visible);

            AddSetCommand(setVisibleCmd);
        }

		/// <summary>
		/// Creates the command array for the set visible command.
		/// </summary>
		private static byte[] CreateSetVisibleCmd(bool visible)
		{
            return new byte[] { (byte)HermesFrontendCommand.SHOW, visible ? (byte)1 : (byte)0 };
		}
		#endregion

        #region SetSize
		private void SetSize(int width, int height)
        {
			if (width > 65535)
				throw new ArgumentOutOfRangeException("width", "width can only be a value from 0 to 0xFFFF");
			if (height > 65535)
                throw new ArgumentOutOfRangeException("height", "height can only be a value from 0 to 0xFFFF");

            // Five bytes: the command byte, then width at offset 1 and height at offset 3, each
            // written as a two-byte value.
            byte[] setSizeCmd = new byte[5];

            setSizeCmd[0] = (byte)HermesFrontendCommand.SET_SIZE;
            CommandBlock.SetShort((ushort)width, setSizeCmd, 1);
            CommandBlock.SetShort((ushort)height, setSizeCmd, 3);

            AddSetCommand(setSizeCmd);
        }
        #endregion

        #region SetLocation
        private void SetLocation(int left, int top)
        {
            if (top > 65535)
                throw new ArgumentOutOfRangeException("width", "width can only be a value from 0 to 0xFFFF");
            if (left > 65535)
                throw new ArgumentOutOfRangeException("height", "height can only be a value from 0 to 0xFFFF");

            // Same layout as SET_SIZE, with left at offset 1 and top at offset 3.
            byte[] setLocationCmd = new byte[5];

            setLocationCmd[0] = (byte)HermesFrontendCommand.SET_LOCATION;
            CommandBlock.SetShort((ushort)left, setLocationCmd, 1);
            CommandBlock.SetShort((ushort)top, setLocationCmd, 3);

            AddSetCommand(setLocationCmd);
        }
        #endregion

        #region SetStyle
		

        private void SetStyle(string styleName)
        {
            List<byte> data = new List<byte>();
            data.Add((byte)HermesFrontendCommand.SET_STYLE);
            CommandBlock.AddText(data, styleName);
            AddSetCommand(data);
        }
        #endregion

        #region Widget parse functions
        #region Parse
        /// <summary>
        /// Consumes commands one after another, each call reporting where the next starts. For
        /// example, SHOW,1,ENABLE,0 advances startPos from 0 to 2 to 4. An unrecognised command
        /// throws, giving the offending byte in hex and the widget ID.
        /// </summary>
        internal void Parse(DataPackageView data, IResources res)
        {
			int startPos = 0, endPos;
			while(startPos < data.Count)
			{
				if (ParseCommand(data, startPos, out endPos, res))
                    startPos = endPos;
				else
					throw new ParseWidgetException(this, "Not able to Parse the Command " + data[startPos].ToString("x") + " in the Widget with id " + ID.ToString());
			}
        }
        #endregion

        #region ParseCommand
        internal virtual bool ParseCommand(IList<byte> data, int startPos, out int endPos, IResources res)
        {
            // On an unrecognised command endPos ends back at startPos and false is returned, so
            // overrides can try their own commands first or after.
            endPos = startPos;

			try
			{
				// The command byte is consumed here, so each case starts reading at its arguments.
				HermesFrontendCommand cmd = (HermesFrontendCommand)data[endPos++];

				switch (cmd)
				{
					case HermesFrontendCommand.DESTROY:
						// DESTROY has no arguments; only the command byte is consumed.
						this.Destroy();
						return true;

					case HermesFrontendCommand.SHOW:
						// Only the value 1 means visible; any other byte hides the widget.
						byte visible = data[endPos++];
						this.Visible = (visible == 1 ? true : false);
						return true;

					case HermesFrontendCommand.ENABLE:
						byte enabled = data[endPos++];
						this.Enabled = enabled == 1 ? true : false;
						return true;

					case HermesFrontendCommand.SET_SIZE:
						// Values go through the public setters, so they are range-checked and also
						// queued as outgoing commands.
						this.Width = CommandBlock.GetUShort(data, endPos);
						endPos += 2;
						this.Height = CommandBlock.GetUShort(data, endPos);
						endPos += 2;
						return true;
					case HermesFrontendCommand.SET_LOCATION:
						this.Left = (int)CommandBlock.GetUShort(data, endPos);
						endPos += 2;
						this.Top = (int)CommandBlock.GetUShort(data, endPos);
						endPos += 2;
						return true;
					case HermesFrontendCommand.SET_STYLE:
						// GetText reports the position after the text, which becomes endPos.
						this.Style = CommandBlock.GetText(data, endPos, out endPos);
						return true;
				}

				// Undoes the read of the command byte so the caller sees no bytes consumed.
				endPos--;
			}
			catch(Exception ex)
			{
                // Any failure, including short data or an out-of-range setter value, is rethrown
                // as a general exception wrapping the cause.
                throw new Exception("The command cannot be parsed --> HWidget", ex);
			}

			return false;
        }
		#endregion
		#endregion

		#region CreateCmd
		internal ICreateWidgetCommand CreateCmd
		{
			get
			{
				return _createCmd;
			}
			set
			{
				_createCmd = value;
			}
		}
		#endregion

		#region ClientSize
		
        /// <summary>
        /// Returns the client size of the widget.
        /// </summary>
        internal virtual Size GetClientSize()
		{
			return new Size(Width, Height);
		}
		#endregion	

		#region Initial size
		/// <summary>
		/// Read by initialize from the base constructor to set the starting width and height.
		/// </summary>
		internal abstract Size InitialSize { get; }
		#endregion

		#region CopyTo
        /// <summary>
        /// Copies all properties from this to a destination widget.
        /// </summary>
        /// <param name="target">The destination widget.</param>
		internal virtual void CopyTo(Widget target)
		{
			// ID goes through its setter, so an empty target name may first become the ID text;
			// the name is then overwritten directly without NameChanged.
			target.ID = this.ID;
			target._name = this.Name;
			// Fields are written directly, so the target queues no commands; visibility and
			// enabled state are not copied.
			target._top = this.Top;
			target._left = this.Left;
			target._width = this.Width;
			target._height = this.Height;
			target._style = this.Style;

			target._tag = this.Tag;
		}
		#endregion

		#region ToString
		public override string ToString()
		{
			// For example, ID 5 and name "ok" give the type name followed by "-ID=5-Name=ok".
			return base.ToString() + "-ID=" + this.ID.ToString() + "-Name=" + this.Name;
		}
		#endregion	
	
		#region BringToFront
		public virtual void BringToFront()
		{
			SetBringToFront();
		}

		private void SetBringToFront()
		{
            // A single-byte command; repeated calls before collection leave one entry in
            // _setCommands.
            List<byte> data = new List<byte>();
            data.Add((byte)HermesFrontendCommand.BRING_TO_FRONT);
            AddSetCommand(data);
        }
		#endregion

		#region IsFrontEvent
        /// <summary>
        /// Flags as to if a event is accepted by the widget.
        /// </summary>
		internal abstract IEnumerable<HermesFrontendEvent> AcceptingEvents { get; }

        /// <summary>
        /// Executes an event.
        /// </summary>
        /// <param name="data">The command block from which the event should be taken.</param>
        /// <param name="eventType">The event type.</param>
		internal abstract void ExecuteEvent(ICommandBlock data, HermesFrontendEvent eventType);
		#endregion
	}


    /// <summary>
    /// This exception will be thrown when an error occurres in the parsing process of a widget.
    /// </summary>
    internal class ParseWidgetException : Exception
    {
        private Widget _source;

		public ParseWidgetException(Widget source, string message) : base(message)
		{
            _source = source;
		}

		public ParseWidgetException(Widget source, string message, Exception innerException) : base(message, innerException)
		{
            _source = source;
		}

		public override string ToString()
		{
            // Adds the source widget's ID and name text when a source was given.
            if (_source != null)
                return base.ToString() + " - from widget " + this._source.ToString();
			else
                return base.ToString();
		}
	}
}

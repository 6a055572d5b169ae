/*
 * Keeps the form and widget tree for the device's frontend service and turns its pending changes
 * into outgoing command lists. Widgets are registered by ID, and forms also by name. Commands
 * queue in the service's own command builder, in pending form-create commands and in a fixed list.
 * GetCommands merges them in a set order, and TransferCmdsToOutBuffer moves the result into the
 * device's command list when the device is about to save its blocks. Replies are routed to the
 * widget whose ID the block carries. The same class also saves a form to a resource byte stream
 * and rebuilds a form from one.
 */
using System;
using System.Collections.Generic;
using System.Text;
using System.IO;


using GALVONIA.WelraNor.Hermes.Forms;
using GALVONIA.WelraNor.Hermes.Resources;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Hermes;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Devices;
using GALVONIA.WelraNor.Devices.Hermes;

namespace GALVONIA.WelraNor.Hermes
{
    /// <include file='Help/help.docu' path='HELP/FRONTEND/CLASS/LATER' />
    internal class Frontend : ServiceBase, IFrontend
    {
        /// <summary>
        /// Carries the widget and device involved in a failed attach, and ToString appends both
        /// when they are present.
        /// </summary>
        internal class AttachException : Exception
        {
            private Widget _widget;
            private IDevice _device;

            internal AttachException(string message, Widget widgetWhereAttachFailed, IDevice deviceWhereAttachFailed)
                : base(message)
            {
                _widget = widgetWhereAttachFailed;
                _device = deviceWhereAttachFailed;
            }

            public override string ToString()
            {
                StringBuilder ret = new StringBuilder(base.ToString());

                if (_widget != null)
                {
                    ret.Append("\nwidget=" + _widget.ToString());
                }

                if (_device != null)
                {
                    ret.Append("\nDevice=" + _device.ToString());
                }

                return ret.ToString();
            }
        }

		private static NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.WelraNor.Hermes.Frontend");

        /// <summary>
        /// Magic bytes that a form resource must start with; they are followed by
        /// FORM_RESSOURCE_VERSION, so a valid header is 4 + 1 = 5 bytes.
        /// </summary>
        private static byte[] FORM_RESSOURCE_KEY = new byte[] { 58, 41, 163, 197 };
        private static byte FORM_RESSOURCE_VERSION = 1;

        /// <summary>
        /// Set by Init, which creates one through ServiceFactory when none is passed and a device
        /// is present.
        /// </summary>
        private IMacrosInternal _macroService = null;
        private IResources _resources = null;
        /// <summary>
        /// Created lazily by the Commands getter, so AddCommand writes into this frontend's own
        /// builder rather than straight into the device's buffer.
        /// </summary>
        private IHermes _tmpIfDeviceNotSpecified = null;

        //Variables are needed for "lazy saving"
        private Form _lastParsedForm = null;

        /// <summary>
        /// Form IDs whose commands GetCommands must emit after all other forms, in list order; the
        /// list is emptied on every GetCommands call.
        /// </summary>
        private LinkedList<int> _lastFormIds = new LinkedList<int>();
        /// <summary>
        /// Every attached widget keyed by ID, forms and their sub-widgets alike; a second widget
        /// with the same ID is rejected.
        /// </summary>
        private IDictionary<int, Widget> _childs = new Dictionary<int, Widget>();
        private IDictionary<string, Form> _formsByName = new Dictionary<string, Form>();
        /// <summary>
        /// CreateFormCommand per form ID that has not yet gone out; DestroyForm uses its presence
        /// to tell whether the device has ever been asked to create the form.
        /// </summary>
        private IDictionary<int, ICommand> _formCreateCommands = new Dictionary<int, ICommand>();
        /// <summary>
        /// Commands that GetCommands puts in front of everything else, such as destroy-form
        /// commands and output kept by GatherFixedOutCommands.
        /// </summary>
        private ICommandList _fixedOutCmdBLocks = ProtocolFactory.CreateCommandList();

        /// <summary>
        /// Indicates that a list store its squence ids of ressource file; which have a special usage - i think so.
        /// field is used to allow a ressource editor, so that this lists are store sperately when loading. Not further documented
        /// </summary>
        internal static bool IdsOfWidgetsFromResourcesMayBeReleased = false;

        /// <summary>
        /// Must run before replies arrive, because until the handler is subscribed, received blocks
        /// for this service reach no widget.
        /// </summary>
        internal void Init(IMacrosInternal macroService)
        {
            _macroService = macroService;

            //If no macro service is set, create one.
            if (_macroService == null && Device != null)
            {
                // Only happens when the caller passed null and the frontend is bound to a device;
                // the editor constructor leaves Device null, so no service is created there.
                _macroService = ServiceFactory.CreateMacros(Device);
            }

            //Add handler to parse received commands
            ReceivedCommandBlock += new EventHandler<ReceivedCommandBlockEventArgs>(DecodeReceivedCommandBlock);
        }

        /// <include file='Help/help.docu' path='HELP/FRONTEND/CONSTRUCTOR' />
        internal Frontend(IHermesDevice targetDevice)
            : base(targetDevice, HermesService.FRONTEND)
        {
            ((HermesDevice)targetDevice).PreSaveCommandBlocks += new EventHandler(_target_PreSaveCommandBlockst);
            // IDProvider is read from this resources object, so ID allocation for forms depends on
            // it being set here.
            _resources = GALVONIA.WelraNor.Hermes.Resources.ResourcesImpl.GetRessources(targetDevice);
        }

        /// <summary>
        /// cant be used for running frontends; only for form ressource editors... sorry for the ugly code
        /// </summary>
        /// <param name="res"></param>
        internal Frontend(IResources res)
            : base(HermesService.FRONTEND)
        {
            // Used by LoadFormResource to parse form files without a device; there is no device
            // and no PreSaveCommandBlocks subscription.
            _resources = res;
        }

        /// <include file='Help/help.docu' path='HELP/GET_COMMANDS' />
        /// <returns></returns>
        public override IHermes Commands
        {
            get
            {
                // Built once on first access and then reused, so queued commands survive between
                // calls until GetCommands clears the list.
                if (_tmpIfDeviceNotSpecified == null)
                {
                    _tmpIfDeviceNotSpecified = new HermesCommandBuilder();
                }
                return _tmpIfDeviceNotSpecified;
            }
        }

        /// <summary>
        /// Clears all widgets attached to this frontend service. This operation is not reversible.
        /// </summary>
        internal void Reset()
        {
            // Detaches each widget before the maps are emptied, so that no widget keeps pointing
            // at this frontend.
            foreach (Widget widget in _childs.Values)
            {
                widget.Parent = null;
            }

            _childs.Clear();
            _formsByName.Clear();
            _fixedOutCmdBLocks.Clear();

            // Called only for its side effect: the clearing variant of GetCommands discards all
            // buffered and create commands and releases marked IDs; the returned list is thrown
            // away.
            GetCommands();
        }

        /// <include file='Help/help.docu' path='HELP/FRONTEND/ATTACHE_FORM' />
        internal void AttacheForm(Form f)
        {
            // Makes an existing form part of this frontend, keeping its ID when it is in range and
            // reserving it in the provider so no other widget gets it.
            _logger.Debug("Frontend.AttacheForm - f.Name=" + f.Name + "; f.ID=" + f.ID);

            // Parent and IDProvider are set before the ID check, so the provider used below is the
            // one the form will keep.
            f.Parent = this;
            f.IDProvider = IDProvider;

            //is childs id valid?
            if (f.ID < 1 || f.ID > 36863)
            {
                //no so assign a new one
                f.ID = IDProvider.AllocateID();
            }
            else
            {
                //yes, so reserve it specificially for this place; means internal increment has to be set
                IDProvider.AllocateID(f.ID);
            }

            //remember the form to retire child by id
            AddChild(f);

            //add subwidgets of form too
            foreach (Form.IDWidgetPair pair in f.GetAllSubWidgets())
            {
                // Sub-widgets go into the same ID map so that reply blocks addressed to them can
                // be routed directly.
                AddChild(pair._widget);
            }
        }

        /// <summary>
        /// Wraps raw bytes as a command and queues it under service ID 0 in this frontend's
        /// builder.
        /// </summary>
        internal void AddExternalCommand(IList<byte> data)
        {
            AddCommand(ProtocolFactory.CreateCommand(data));
        }

        /// <summary>
        /// Registers a widget for routing; a widget with ID -1 is silently skipped, and a form also
        /// gets a name entry.
        /// </summary>
        public void AddChild(Widget w)
        {
            _logger.Debug("Frontend.AddChild - w.Name=" + w.Name + "; w.ID=" + w.ID);

            //dont add widgets with id -1; they are widgets which dont want to be a part of this frontend!!!
            if (w.ID != -1)
            {
                //Add form by key if widget is a form
                if (w is Form)
                {
                    AddFormToDictWithNameAsKey(w as Form);
                }

                //Add widget by ID to _childs
                AddWidgetToChildDictWithIDAsKey(w);
            }
        }

        /// <summary>
        /// Form names must be unique among attached forms; a duplicate throws an AttachException
        /// that carries the new form and the device.
        /// </summary>
        private void AddFormToDictWithNameAsKey(Form form)
        {
            if (_formsByName.ContainsKey(form.Name))
            {
                Form existingForm = _formsByName[form.Name];
                string message = "You cannot attach the Widget " + form.ToString() +
                                " because the Widget " + existingForm.ToString() + " with the same Name is already attached.";

                _logger.Fatal("Frontend.AddChild - " + message);
                throw new Frontend.AttachException(message, form, Device);
            }

            _formsByName.Add(form.Name, form);
        }

        /// <summary>
        /// Rejects a second widget with an ID that is already in use, logging both widgets before
        /// it throws.
        /// </summary>
        private void AddWidgetToChildDictWithIDAsKey(Widget widget)
        {
            if (_childs.ContainsKey(widget.ID))
            {
                Widget existingForm = _childs[widget.ID];
                string message = "You cannot attach the Widget " + widget.ToString() + 
                                " because the Widget " + existingForm.ToString() + " with the same ID is already attached.";

                _logger.Fatal("Frontend.AddChild - " + message);
                throw new Exception(message);
            }

            _childs.Add(widget.ID, widget);
        }

        /// <summary>
        /// Removes the name entry only for forms; removing an unknown ID or name does nothing.
        /// </summary>
        public void RemoveChild(Widget w)
        {
            _logger.Debug("Frontend.RemoveChild - w.Name=" + w.Name + "; w.ID=" + w.ID + "; w.Type=" + w.GetType().Name);

            if (w is Form)
            {
                _formsByName.Remove(w.Name);
            }

            _childs.Remove(w.ID);
        }

        /// <summary>
        /// Moves the ID to the end if it is already listed, so it appears once. Example: with [3,
        /// 7], calling it with 3 gives [7, 3], and form 3's commands are written last.
        /// </summary>
        public void SubmitFormCommandsAsLast(int id)
        {
            LinkedListNode<int> firstElem = _lastFormIds.Find(id);
            if (firstElem != null)
            {
                _lastFormIds.Remove(firstElem);
            }

            _lastFormIds.AddLast(id);
        }

        /// <include file='Help/help.docu' path='HELP/FRONTEND/INDEXER' />
        protected Widget this[int ID]
        {
            // Returns null instead of throwing for an unknown ID; DecodeReceivedCommandBlock,
            // SaveForm and ProcessCmdBlock all rely on that.
            get
            {
                if (_childs.ContainsKey(ID))
                {
                    return _childs[ID];
                }
                return null;
            }
        }

        /// <summary>
        /// Returns the live dictionary, so any change a caller makes also changes this frontend's
        /// name map.
        /// </summary>
        public IDictionary<string, Form> Forms
        {
            get
            {
                return _formsByName;
            }
        }

        /// <summary>
        /// Returns null when no attached form has that name.
        /// </summary>
        internal Form GetForm(string name)
        {
            if (_formsByName.ContainsKey(name) == false)
            {
                return null;
            }
            return _formsByName[name];
        }

        /// <include file='Help/help.docu' path='HELP/FRONTEND/SECURITY' />
        /// <param name="path"></param>
        public void SetStringTableResourcePath(string path)
        {
            // Flushes earlier pending commands to the device first, so the path command is queued
            // after them.
            TransferCmdsToOutBuffer();

            // Opcode byte followed by the path as CommandBlock.AddPath encodes it.
            List<byte> cmd = new List<byte>();
            cmd.Add(2);//Set String Table Ressource Path
            CommandBlock.AddPath(cmd, path);

            AddCommand(cmd);
        }

        /// <include file='Help/help.docu' path='HELP/FRONTEND/SECURITY' />
        /// <param name="type"></param>
        internal void CreateScreenshot(ScreenshotType type)
        {
            // Opcode byte followed by the screenshot type cast to a byte.
            List<byte> cmd = new List<byte>();
            cmd.Add(5);//Screenshot
            CommandBlock.AddByte((byte)type, cmd);

            AddCommand(cmd);

            //Send the commands to the device.
            Device.Transmit();
        }

        /// <include file='Help/help.docu' path='HELP/FRONTEND/SECURITY' />
        internal Widget CreateForm(FormType formType)
        {
            // Both the ID allocation and the new form need a provider, which exists only when
            // resources are set.
            if (IDProvider == null)
            {
                throw new Exception("No IDProvider set.");
            }

            // Allocates a fresh ID and creates an unnamed form of the requested type.
            int id = IDProvider.AllocateID();
            return CreateForm(id, "", formType);
        }

        /// <summary>
        /// Always gives the widget a freshly allocated ID, replacing any ID it had before, then
        /// queues its create command and attaches it.
        /// </summary>
        internal void CreateForm(Widget f)
        {
            if (IDProvider == null)
            {
                throw new Exception("No IDProvider set.");
            }

            f.IDProvider = IDProvider;
            // The create command below is keyed by this ID, so the ID must be assigned before the
            // command is stored.
            f.ID = IDProvider.AllocateID();

            CreateFormCommand cmd = new CreateFormCommand(f);
            // Dictionary.Add throws if a create command for this ID is still pending.
            _formCreateCommands.Add(f.ID, cmd);

            // An unnamed widget is named after its runtime type, so two unnamed widgets of the
            // same form type clash in the name map.
            if (f.Name == "")
            {
                f.Name = f.GetType().Name;
            }

            this.AddChild(f);
        }

        /// <include file='Help/help.docu' path='HELP/FRONTEND/SECURITY' />
        /// <param name="id"></param>
        /// <param name="name"></param>
        /// <param name="type"></param>
        internal Widget CreateForm(int id, string name, FormType type)
        {
            // Reserves the caller's ID in the provider; the resource loader uses this to recreate
            // a form under its stored ID.
            IDProvider.AllocateID(id);

            Widget form = null;
            // Popup selects PopupForm, and every other FormType produces a plain Form.
            if (type != FormType.Popup)
            {
                form = new Form(this, id, name);
            }
            else
            {
                form = new PopupForm(this, id, name);
            }

            if (form != null)
            {
                // The create command stays pending until the next clearing GetCommands sends it
                // inside a service-level block.
                CreateFormCommand cmd = new CreateFormCommand(form);
                _formCreateCommands.Add(id, cmd);
            }

            form.IDProvider = IDProvider;
            return form;
        }

        /// <summary>
        /// Detaches a form and decides whether the device needs to be told to destroy it.
        /// </summary>
        internal void DestroyForm(Widget form, ICommand destroyFormCmd)
        {
            //If create command has not been sent; no need to sent.
            if (_formCreateCommands.ContainsKey(form.ID))
            {
                // The form was created and destroyed between two sends, so dropping the pending
                // create is enough and no destroy goes out.
                _formCreateCommands.Remove(form.ID);
            }
            else
            {
                // The device already knows the form, so the destroy command goes into the fixed
                // list, which GetCommands emits first.
                _fixedOutCmdBLocks.Add(destroyFormCmd);
            }

            // Removed from both maps regardless of which branch ran.
            RemoveChild(form);
        }

        /// <summary>
        /// Handles ReceivedCommandBlock, subscribed in Init, by passing the block to the widget
        /// with the block's ID.
        /// </summary>
        private void DecodeReceivedCommandBlock(Object sender, ReceivedCommandBlockEventArgs e)
        {
            // The block ID is the widget ID; an unknown ID only logs, so a stray reply does not
            // stop processing.
            Widget recepientWidget = this[e.Block.ID];

            if (recepientWidget != null)
            {
                recepientWidget.DecodeReceivedCommandBlock(e.Block);
            }
            else
            {
                _logger.Fatal("Frontend.DecodeReceivedCommandBlock - UNKNOWN WIDGET ID " + e.Block.ID +
                              " --> not able to decode. cmdBlock=" + e.Block.ToString());
            }

            // Any commands the widget queued while handling the reply are moved to the device
            // buffer straight away.
            TransferCmdsToOutBuffer();
        }

        /// <include file='Help/help.docu' path='HELP/GET_COMMANDS' />
        /// <returns></returns>
        public ICommandList GetCommands()
        {
            return GetCommands(true);
        }

        /// <include file='Help/help.docu' path='HELP/GET_COMMANDS' />
        /// <param name="clear"></param>
        /// <returns></returns>
        public ICommandList GetCommands(bool clear)
        {
            // Order of the result: fixed blocks, the service's own commands, one create-forms
            // block, each form's commands, and last the forms listed in _lastFormIds.
            ICommandList list = ProtocolFactory.CreateCommandList();
            
            //FIXED COMMANDS
            if (_fixedOutCmdBLocks.Count > 0)
            {
                // Added as one nested list so the fixed blocks keep their order ahead of
                // everything else.
                list.Add(_fixedOutCmdBLocks);
            }
            // Added even when empty; callers check Count on the returned list, not on its parts.
            list.Add(Commands.CommandList);

            //CREATE COMMAND
            if (_formCreateCommands.Count > 0)
            {
                // All pending create commands are wrapped in a single block with widget ID 0,
                // addressed to the service itself.
                ICommandList createForms = ProtocolFactory.CreateCommandList();
                createForms.Add(_formCreateCommands.Values);
                // ID 0 is the same ID that ProcessCmdBlock treats as service-level, so a saved
                // stream can be parsed back the same way.
                ICommand createFormBlock = HermesCommandBuilder.CreateCMDBlock(ServiceType, 0, createForms);
                list.Add(createFormBlock);
            }

            //GATHER ALL FORM COMMANDS
            IDictionary<int, Widget> allFormsToWrite = _childs;
            // Without deferred forms the live map is used directly; otherwise a copy is made, so
            // removing deferred IDs does not detach them.
            if (_lastFormIds.Count > 0)
            {
                // Copying keeps _childs unchanged while the deferred IDs are left out of this
                // first pass.
                allFormsToWrite = new Dictionary<int, Widget>(_childs);
                foreach (int id in _lastFormIds)
                {
                    allFormsToWrite.Remove(id);
                }
            }

            // Only top-level widgets, Form or MessageBox, are asked for commands; sub-widgets are
            // left to their forms, and a null result adds nothing.
            foreach (Widget formToWrite in allFormsToWrite.Values)
            {
                // Sub-widgets are in _childs as well, so without this type check their commands
                // would be collected a second time.
                if (formToWrite is Form || formToWrite is MessageBox)
                {
                    ICommand formCmd = formToWrite.GetCommands(clear);
                    if (formCmd != null)
                    {
                        list.Add(formCmd);
                    }
                }
            }

            // Deferred forms come last in the order SubmitFormCommandsAsLast set; IDs no longer
            // attached are skipped.
            foreach (int id in _lastFormIds)
            {
                Widget lastForm = this[id];
                if (lastForm == null)
                {
                    continue;
                }
                ICommand formCmd = lastForm.GetCommands(clear);
                if (formCmd != null)
                {
                    list.Add(formCmd);
                }
            }
            // Cleared even when clear is false, so the deferral applies to one GetCommands call
            // only.
            _lastFormIds.Clear();

            // With clear set to false the caller gets a snapshot and every buffer keeps its
            // contents; SaveForm relies on this.
            if (clear)
            {
                ClearAllCommandBuffers();
            }
            return list;
        }

        /// <summary>
        /// Empties every pending buffer and then releases the IDs the provider has marked.
        /// </summary>
        private void ClearAllCommandBuffers()
        {
            _fixedOutCmdBLocks.Clear();
            Commands.CommandList.Clear();
            _formCreateCommands.Clear();

            // The release runs here, after the create and destroy commands are gone, so a marked
            // ID becomes free only when nothing pending still refers to it.
            if (IDProvider != null)
            {
                IDProvider.ReleaseMarkedIDs();
            }
        }

        /// <summary>
        /// This method moves the internal command bufffer, to a buffer which will not be cleared with GetCommands
        /// </summary>
        internal void GatherFixedOutCommands()
        {
            // The clearing call empties the fixed list first, so the whole merged output, old
            // fixed blocks included, is then stored back as one fixed entry.
            ICommand cmd = GetCommands(true);
            if (cmd != null)
            {
                // The merged list is stored as one entry and is emitted first by the next
                // GetCommands.
                _fixedOutCmdBLocks.Add(cmd);
            }
        }

        /// <summary>
        /// if possible, move all outstanding internal command blocks to the Device commands!
        /// </summary>
        private void _target_PreSaveCommandBlockst(object sender, EventArgs e)
        {
            // Raised by the device before it saves its command blocks, so frontend commands are
            // included in that save.
            TransferCmdsToOutBuffer();
        }

        /// <summary>
        /// Only has an effect when the frontend is bound to a device; with the editor constructor
        /// the pending commands stay where they are.
        /// </summary>
        internal void TransferCmdsToOutBuffer()
        {
            if (Device != null)
            {
                // Clears the frontend's buffers as it collects them, so a second call without new
                // changes adds nothing.
                ICommandList cmds = GetCommands();
                if (cmds.Count > 0)
                {
                    Device.Commands.CommandList.Add(cmds);
                }
            }
        }

        //------------------------------------------------
        //FSC (Format Save Commands)
        //------------------------------------------------
        public static void WriteHeader(FileStream writer)
        {
            // Writes the magic key and then one version byte; CheckHeader expects exactly this
            // layout.
            writer.Write(FORM_RESSOURCE_KEY, 0, FORM_RESSOURCE_KEY.Length);
            writer.WriteByte(FORM_RESSOURCE_VERSION);
        }

        /// <summary>
        /// Returns the offset where the command blocks start, which is 5, and throws
        /// NotSupportedException for short data, a wrong key or a wrong version.
        /// </summary>
        private static int CheckHeader(byte[] buff)
        {
            // Needs at least the key plus the version byte; a buffer of 4 bytes or fewer is
            // rejected before any byte is compared.
            if (buff.Length < FORM_RESSOURCE_KEY.Length + 1)
            {
                throw new NotSupportedException("The specified data package does not have enough bytes!");
            }

            for (int i = 0; i < FORM_RESSOURCE_KEY.Length; i++)
            {
                if (buff[i] != FORM_RESSOURCE_KEY[i])
                {
                    throw new NotSupportedException("The specified data package does not have a valid format. (wrong magic key");
                }
            }

            if (buff[FORM_RESSOURCE_KEY.Length] != FORM_RESSOURCE_VERSION)
            {
                throw new NotSupportedException("The specified data package does not have a valid format. (wrong version)");
            }
            // ParseForm starts reading command blocks at this offset.
            return FORM_RESSOURCE_KEY.Length + 1;
        }

        /// <summary>
        /// Taken from the resources object; null when no resources were given.
        /// </summary>
        private IIDProvider IDProvider
        {
            get
            {
                if (_resources != null)
                {
                    if (_resources is ResourcesImpl)
                    {
                        return ((ResourcesImpl)_resources).IDProvider;
                    }
                    else
                    {
                        // Any IResources that is not ResourcesImpl is cast to
                        // ResourcesImpl.TempResources, so another implementation makes this cast
                        // throw InvalidCastException.
                        return ((ResourcesImpl.TempResources)_resources).IDProvider;
                    }
                }
                return null;
            }
        }

        /// <include file='Help/help.docu' path='HELP/FSC' />
        /// <param name="f"></param>
        public void SaveForm(FileStream writer, Form f)
        {
            // Only attached forms can be saved, because the output uses the form's registered ID.
            if (this[f.ID] == null)
            {
                throw new Exception("The form with ID " + f.ID + " is not attached to the current frontend service --> so saving it is not possible.");
            }

            //WriteHeader
            WriteHeader(writer);

            // The create command is wrapped with widget ID 0, so on loading it is read by
            // ParseServiceCommands and recreates the form first.
            byte[] buff = HermesCommandBuilder.CreateCMDBlock(ServiceType, 0, (ICommand)f.CreateCmd).RawData;
            writer.Write(buff, 0, buff.Length);

            // The non-clearing call writes the form's current state without emptying its buffers.
            buff = f.GetCommands(false).RawData;
            writer.Write(buff, 0, buff.Length);
        }

        /// <include file='Help/help.docu' path='HELP/FSC' />
        /// <param name="formPath"></param>
        /// <param name="res"></param>
        /// <param name="parseErrors"></param>
        /// <returns></returns>

        public static Form LoadFormResource(String formPath, IResources res, ref String parseErrors)
        {
            // FileShare.Read lets other readers open the file while it is being parsed.
            using (FileStream reader = File.Open(formPath, FileMode.Open, FileAccess.Read, FileShare.Read))
            {
                // A temporary frontend without a device; only its parser and the given resources
                // are used.
                Frontend frontService = new Frontend(res);
                Form form = frontService.LoadFormResource(reader, ref parseErrors);
                // Throws NullReferenceException when parsing produced no form, because the path is
                // set on a null result.
                form.RessourcePath = formPath;
                return form;
            }
        }

        /// <include file='Help/help.docu' path='HELP/FSC' />
        /// <param name="reader"></param>
        /// <param name="parseErrors"></param>
        /// <returns></returns>
        public Form LoadFormResource(FileStream reader, ref String parseErrors)
        {

            // Checked before reading so that a missing provider fails without consuming the
            // stream.
            if (IDProvider == null)
            {
                throw new Exception("No IDProvider set.");
            }

            List<byte> resources = new List<byte>();
            // The stream is read in 65535-byte chunks until Read returns 0, so files of any size
            // are read in full.
            byte[] buffer = new byte[65535];

            int cnt = 0;
            do
            {
                cnt = reader.Read(buffer, 0, buffer.Length);
                for (int i = 0; i < cnt; i++)
                {
                    resources.Add(buffer[i]);
                }
            } while (cnt > 0);

            byte[] resourcesData = new byte[resources.Count];
            resources.CopyTo(resourcesData);

            return LoadFormResource(resourcesData, ref parseErrors);
        }


        /// <include file='Help/help.docu' path='HELP/FSC' />
        /// <param name="resources"></param>
        /// <param name="parseErrors"></param>
        /// <returns></returns>
        public Form LoadFormResource(byte[] resources, ref String parseErrors)
        {
            // Parsing allocates IDs for the forms it recreates, so a provider is required.
            if (IDProvider == null)
            {
                throw new Exception("No IDProvider set.");
            }
            
            // Validates the key and version and skips past them.
            int index = CheckHeader(resources);

            return ParseForm(resources, index, ref parseErrors);
        }

        /// <summary>
        /// Splits the data into command blocks and applies each one in order; a
        /// ParseWidgetException is added to parseErrors, and any other exception ends the load.
        /// </summary>
        private Form ParseForm(byte[] data, int index, ref String parseErrors)
        {
            if (IDProvider == null)
            {
                throw new Exception("No IDProvider set.");
            }

            // Reset so that a stream with no create-form command returns null rather than an
            // earlier form.
            _lastParsedForm = null;
            // parseErrors is overwritten, not appended to, so each call reports only its own
            // errors.
            parseErrors = String.Empty;

            // Copied into a list first so that all blocks are built before any of them is applied.
            IList<ICommandBlock> cmdBlocks = new List<ICommandBlock>(CommandBlock.BuildCmdBlocks(data, index));

            foreach (ICommandBlock block in cmdBlocks)
            {
                try
                {
                    // Blocks run in file order, so the create-form block has to come before the
                    // blocks of that form's widgets.
                    ProcessCmdBlock(block);

                    //release ids from form; because we loaded only a stupid resource form, where all ids were marked
                    //through the frontend calls. We need this call to cleanse the resource again.
                    if (_resources is ResourcesImpl.TempResources)
                    {
                        ((ResourcesImpl.TempResources)_resources).IDProvider.ReleaseMarkedIDs();
                    }
                }
                catch (ParseWidgetException ex)
                {
                    // Each failed block adds its message and any inner message on separate lines,
                    // and parsing continues with the next block.
                    parseErrors += ex.Message + "\n";
                    if (ex.InnerException != null)
                    {
                        parseErrors += ex.InnerException.Message + "\n";
                    }
                }
            }

            //Setup the form when all widgets are processed.
            if (_lastParsedForm != null)
            {
                // Runs once, after every block has been applied; if the stream created several
                // forms, only the last one is set up and returned.
                _lastParsedForm.SetFromResources();
            }

            return _lastParsedForm;
        }

        /// <summary>
        /// When true, every List widget found during parsing gets the same flag before it parses
        /// its data.
        /// </summary>
        internal bool AllowScreenDesignerFix
        {
            get { return _allowScreenDesignerFix; }
            set { _allowScreenDesignerFix = value; }
        }
        private bool _allowScreenDesignerFix = false;

        /// <summary>
        /// Sends ID 0 to the service-level parser and any other ID to the attached widget with that
        /// ID; an unknown ID throws ParseWidgetException.
        /// </summary>
        private void ProcessCmdBlock(ICommandBlock block)
        {
            // ID 0 is the service itself, which matches the create-forms block GetCommands and
            // SaveForm write.
            if (block.ID == 0)
            {
                ParseServiceCommands(block.CommandData);
                return;
            }

            Widget w = this[block.ID];

            // The flag is set before Parse is called so that it affects how the list reads its
            // data.
            if (AllowScreenDesignerFix && w is List)
            {
                ((List)w).AllowScreenDesignerFix = true;
            }

            // The widget parses with this frontend's resources, so resource lookups go through the
            // same object.
            if (w != null)
            {
                w.Parse(block.CommandData, _resources);
                return;
            }

            // Usually means the create-form block for this ID was missing or failed; ParseForm
            // records the message.
            throw new ParseWidgetException(null, "The ID " + block.ID + " is not created at this position.");
        }

        /// <summary>
        /// Reads service commands one after another until the data is used up; CREATE_FORM is the
        /// only command accepted.
        /// </summary>
        private void ParseServiceCommands(DataPackageView data)
        {
            int i = 0;
            while (i < data.Count)
            {
                // The index moves past the command byte here, so the operands below start at i.
                HermesFrontendCommand serviceCmd = (HermesFrontendCommand)data[i++];

                if (serviceCmd == HermesFrontendCommand.CREATE_FORM)
                {
                    // Layout after the command byte: a 2-byte form ID, one type byte, then the
                    // name text, whose end GetText returns through i.
                    int frmId = CommandBlock.GetUShort(data, i);
                    i += 2;
                    byte frmType = data[i++];
                    // GetText reports the next index through out i, so the loop goes on right
                    // after the name.
                    string frmName = CommandBlock.GetText(data, i, out i);

                    // The as-cast gives null for PopupForm, which derives from Widget; ParseForm
                    // then returns the last plain Form that was created.
                    _lastParsedForm = CreateForm(frmId, frmName, (FormType)frmType) as Form;
                }
                else
                {
                    // Reports the command byte, which sits at i - 1 because i was already
                    // advanced; this is a plain Exception and so ends the whole load.
                    throw new Exception("The command " + data[i - 1].ToString("X2") + " is unknown.");   
                }
            }
        }

        /// <summary>
        /// The frontend is the root of the widget tree and so has no parent.
        /// </summary>
        IWidgetContainer IWidget.Parent
        {
            get
            {
                return null;
            }
        }

        /// <summary>
        /// The frontend cannot be destroyed the way a widget is; Dispose is used instead.
        /// </summary>
        public void Destroy()
        {
            throw new NotSupportedException();
        }

        /// <summary>
        /// Unsubscribing with a new delegate works because delegates for the same method and target
        /// compare equal.
        /// </summary>
        public override void Dispose()
        {
            ((HermesDevice)Device).PreSaveCommandBlocks -= new EventHandler(_target_PreSaveCommandBlockst);
            
            // Owned resources are disposed with the frontend, so a resources object passed to the
            // editor constructor must not be used afterwards.
            if (_resources is IDisposable)
            {
                ((IDisposable)_resources).Dispose();
            }
            // Clears the ReceivedCommandBlock subscribers, which also detaches the handler added
            // in Init.
            base.Dispose();
        }
    }
}

/*
 * Keeps the child widgets of one container together with the protocol commands their creation and
 * removal need. AddChild assigns an ID from the shared IIDProvider, indexes the widget by name,
 * queues a create command built by BuildCreateWidgetCmdDelegate, and attaches the widget to its
 * form. RemoveChild undoes this and either drops a still-queued create command or queues a destroy
 * block. GetCommands collects pending blocks for this level and then recurses into the children,
 * optionally clearing what it returned. BuildCreateWidgetCmdDelegate must be set before the first
 * AddChild.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Hermes;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.Data;
using GALVONIA.WelraNor.Hermes.Resources;

namespace GALVONIA.WelraNor.Hermes {
   namespace Forms {
      internal class SimpleContainer : IWidgetContainer {

         internal Widget GetChild(String name) {
            // Returns null for an unknown name instead of throwing.
            if (!_childsPerName.ContainsKey(name)) return null;

            return _childsPerName[name];
         }

         internal List<Widget> ChildWidgets {
            get { return _childs; }
         }

         internal void SetFromResources() {
            foreach (Widget widget in ChildWidgets)
               widget.SetFromResources();
         }

         internal SimpleContainer (IWidgetContainer parent, IIDProvider idProvider) {
            _idProvider = idProvider;
            _parent = parent;
         }

         internal delegate ICommand BuildCreateWidgetCommand(Widget w);

         internal BuildCreateWidgetCommand BuildCreateWidgetCmdDelegate {
            get { return _createWidgetCmdBuilder; }
            set { _createWidgetCmdBuilder = value; }
         }

         private BuildCreateWidgetCommand _createWidgetCmdBuilder;
         private IIDProvider _idProvider;

         internal IIDProvider IDProvider {
            get { return _idProvider; }
         }

         #region IWidgetContainer Members
         private object _tag;

         public object Tag {
            get { return _tag; }
            set { _tag = value; }
         }

         /// <summary>
         /// Holds create commands for children that have not been sent yet. They are flushed inside
         /// one block addressed to the parent widget's ID.
         /// </summary>
         internal ICommandList _commands = ProtocolFactory.CreateCommandList();

         private List<Widget> _childs = new List<Widget>();
         /// <summary>
         /// This name index is kept in step with _childs, including renames through w_NameChanged,
         /// so names must be unique within the container.
         /// </summary>
         private IDictionary<String, Widget> _childsPerName = new Dictionary<String, Widget>();

         public virtual void AddChild(Widget w) {
            if (_childs.Contains(w)) {
               throw new Exception("The widget " + w.ToString() + " can not be added to the container " + this.ToString()
                                   + " because the widget IS ALREADY A CHILD of this container.");
            }

            w.IDProvider = IDProvider;
            // An ID outside 1..0x8FFF, such as the -1 of a removed widget, gets a fresh ID. An ID
            // in range is reserved as given, and the add throws if the provider refuses it.
            if (w.ID < 1 || w.ID > 0x8FFF) {
               w.ID = IDProvider.AllocateID();
            } else {
               if (!IDProvider.AllocateID(w.ID))
                  throw new Exception("Not able to attach widget with the predefined ID of " + w.ID);
            }

            // A duplicate name throws. The message lists both widgets and the parent's ID, which
            // casts Parent to Widget.
            if (_childsPerName.ContainsKey(w.Name)) {
               Widget oldWidget = _childsPerName[w.Name];
               string otherInfo = "OldWidget.ID=" + oldWidget.ID + " OldWidget.Type=" + oldWidget.ToString()
                                  + " - NewWidget.ID=" + w.ID + " NewWidget.Type=" + w.ToString()
                                  + " - Parent.ID=" + ((Widget)Parent).ID + " Parent.Type=" + this.ToString();
               throw new Exception("You are not allowed to use 2 widgets in the same container with the same .Name property! "
                                   + otherInfo);
            }
            _childsPerName.Add(w.Name, w);
            w.NameChanged += new Widget.NameChangedEventHandler(w_NameChanged);

            // The create command is built here after the ID step. Parent is set just afterwards so
            // GetForm can walk up from the widget.
            _commands.Add(_createWidgetCmdBuilder(w));
            _childs.Add(w);
            w.Parent = this;

            GetForm(w).AttachToFrontend(w);
         }

         /// <summary>
         /// Returns the parent if it is a Form, otherwise the nearest Form further up, or null when
         /// none is found.
         /// </summary>
         internal static Form GetForm(IWidget w) {
            IWidgetContainer c = w.Parent;
            if (c != null) {
               if (c is Form)
                  return (Form)c;
               while (c.Parent != null) {
                  c = c.Parent;
                  if (c is Form)
                     return (Form)c;
               }
            }
            return null;
         }

         /// <summary>
         /// Unlike GetForm, the direct parent is never tested, so the search starts with the
         /// grandparent.
         /// </summary>
         internal static Frontend GetFrontend(IWidget w) {
            IWidgetContainer c = w.Parent;
            if (c != null) {
               while (c.Parent != null) {
                  c = c.Parent;
                  if (c is Frontend)
                     return (Frontend)c;
               }
            }
            return null;
         }

         /// <summary>
         /// Dictionary.Add throws ArgumentException if the new name is already used by another
         /// child.
         /// </summary>
         void w_NameChanged(object sender, Widget.NameChangedEventArgs e) {
            _childsPerName.Remove(e.OldName);
            Widget w = (Widget)sender;
            _childsPerName.Add(w.Name, w);
         }

         public virtual void RemoveChild(Widget widget) {
            if (widget.Parent != null)
               widget.Destroy();

            // A negative ID marks a widget that was already removed, since the ID is set to -1 at
            // the end, so a second removal stops here.
            if (widget.ID < 0) return;
            ICommand deleteCmd = widget.BuildDestroyCommand();
            bool createWasNotSent = false;
            // If the create command is still queued, the frontend never received the widget, so
            // that command is dropped and no destroy is sent.
            for (int i = 0; i < _commands.Count; i++) {
               ICreateWidgetCommand createCmd = _commands[i] as ICreateWidgetCommand;
               if (createCmd != null && createCmd.Widget == widget) {
                  _commands.RemoveAt(i);
                  createWasNotSent = true;
                  break;
               }
            }
            if (deleteCmd != null && !createWasNotSent) {
               // Destroy blocks go to a separate list because the widget is about to leave _childs
               // and would no longer be reached by the recursion in GetCommands.
               _fixedOutCmdBLocks.Add(HermesCommandBuilder.CreateCMDBlock(HermesService.FRONTEND, widget.ID, deleteCmd));
            }

            _childs.Remove(widget);
            _childsPerName.Remove(widget.Name);
            Form form = GetForm(this);
            if (form != null) {
               form.DetachFromFrontend (widget);  
            }
            if (IDProvider != null) {
               // IDs of widgets from resources stay reserved unless
               // Frontend.IdsOfWidgetsFromResourcesMayBeReleased allows releasing them.
               if (!widget.IsResourcesWidget || Frontend.IdsOfWidgetsFromResourcesMayBeReleased) {
                  IDProvider.MarkID(widget.ID);   
               }
               
            }
            widget.ID = -1;
         }

         private ICommandList _fixedOutCmdBLocks = ProtocolFactory.CreateCommandList();

         private IWidgetContainer _parent;

         /// <summary>
         /// The parent is fixed at construction, and assigning it throws NotSupportedException.
         /// </summary>
         public IWidgetContainer Parent {
            get {
               return _parent as IWidgetContainer;
            }
            set {
               throw new NotSupportedException();
            }
         }

         internal ICommand GetCommands(bool clear) {
            ICommandList cmd = ProtocolFactory.CreateCommandList();

            // The output order is destroy blocks first, then this level's create block, then each
            // child's commands. When clear is true, each queue is emptied once it has been added.
            if (_fixedOutCmdBLocks.Count > 0) {
               cmd.Add(_fixedOutCmdBLocks);
               if (clear) _fixedOutCmdBLocks.Clear();
            }

            if (_commands.Count > 0) {
               ICommandList list = ProtocolFactory.CreateCommandList();
               list.Add(_commands);
               // All pending creates share one FRONTEND block addressed to the parent's ID, so
               // Parent must be a Widget here.
               cmd.Add(HermesCommandBuilder.CreateCMDBlock(HermesService.FRONTEND, ((Widget)Parent).ID, list));
               if (clear) _commands.Clear();
            }

            foreach (Widget element in _childs) {
               ICommand act = element.GetCommands (clear);
               if (act != null) {
                  cmd.Add(act);
               }
            }
            return cmd;
         }

         /// <summary>
         /// Only forwards to the children; this level adds nothing of its own.
         /// </summary>
         internal ICommand GetLastCommands(bool clear) {
            ICommandList cmd = ProtocolFactory.CreateCommandList();

            foreach (Widget element in _childs) {
               ICommand act = element.GetLastCommands(clear);
               if (act != null) {
                  cmd.Add(act);
               }
            }
            return cmd;
         }

         #endregion
         public virtual void Destroy () {
            // Walking from the end keeps indices valid if destroying a child removes it from the
            // list.
            for (int i = ChildWidgets.Count - 1; i >= 0; i--) {
               ChildWidgets[i].Destroy();
            }
         }
      }
   }

}

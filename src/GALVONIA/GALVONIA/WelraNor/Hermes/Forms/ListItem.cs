/*
 * A list row that wraps its own Record, tracks which parts of it changed and owns a child
 * ListGroup for nested rows. Cell edits, template name changes and record changes in the child
 * group all end in OnRecordChanged, which sets IsChanged and raises Changed. Committed clears
 * every change flag and stores the new committed template. Ensure-visible and set-top requests,
 * from the item itself or from its child group, are raised again with this item as sender so the
 * owning group can act on them. A small event args type carrying a rect id follows.
 */
using System;
using System.Collections.Generic;
using System.Text;
using GALVONIA.WelraNor.Hermes.Data;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    public class ListItem : IRecord
    {
        /// <summary>
        /// Built fresh or cloned in the constructor; each of its cells is subscribed to
        /// cell_Changed.
        /// </summary>
        private readonly Record _record;
        /// <summary>
        /// Created with the item and never reassigned; it is released whenever the item moves to a
        /// different group.
        /// </summary>
        private readonly ListGroup _childGroup = new ListGroup(-1);
        private ListGroup _group = null;
        /// <summary>
        /// Stays -1 until an id is assigned; the Id setter accepts -1 alongside 0..65535.
        /// </summary>
        private int _recordId = -1;
        private bool _isChanged = false;
        private bool _templateChanged = false;
        private bool _cellChanged = false;
        /// <summary>
        /// Template in effect at the last commit; null for items made by the public constructors
        /// until Committed runs.
        /// </summary>
        private RecordTemplate _committedTemplate;
        private bool _childGroupChanged;
        private bool _isExpanded = false;
        private RecordSet _set;
        /// <summary>
        /// True only for items built from a RecordSet whose Id is not -1; Committed clears it.
        /// </summary>
        private bool _addingFromSet;
        internal event EventHandler Changed;
        internal event EventHandler<ListGroup.EnsureVisibleInternalEventArgs> InternalEnsureVisible;
        internal event EventHandler<ListGroup.EnsureVisibleInternalEventArgs> InternalSetTop;
        public event EventHandler Collapsed;
        public event EventHandler Expanded;

        /// <summary>
        /// A null definition throws NullReferenceException before any Record is built.
        /// </summary>
        public ListItem(RecordDataDefinition dataDefinition)
        {
            if (dataDefinition == null) throw new NullReferenceException();
            _record = new Record(dataDefinition);
            foreach (RecordCell cell in _record.Cells)
            {
                cell.Changed += new EventHandler(cell_Changed);
            }
            _addingFromSet = false;
            Init();
        }
        /// <summary>
        /// Every constructor calls this so that events from the child group reach this item's
        /// handlers.
        /// </summary>
        private void Init()
        {
            _childGroup.RecordsChanged += new EventHandler(_childGroup_RecordsChanged);
            _childGroup.EnsureVisibleInternal += new EventHandler<ListGroup.EnsureVisibleInternalEventArgs>(_childGroup_EnsureVisibleInternal);
            _childGroup.SetTopInternal += new EventHandler<ListGroup.EnsureVisibleInternalEventArgs>(_childGroup_SetTopInternal);
        }

        /// <summary>
        /// The incoming args are passed on unchanged, so they still name the item that first asked,
        /// even when it sits deep in the child group.
        /// </summary>
        private void _childGroup_SetTopInternal(object sender, ListGroup.EnsureVisibleInternalEventArgs e)
        {
            if (InternalSetTop != null)
            {
                InternalSetTop(this, e);
            }
        }

        private void _childGroup_EnsureVisibleInternal(object sender, ListGroup.EnsureVisibleInternalEventArgs e)
        {
            if (InternalEnsureVisible != null)
            {
                InternalEnsureVisible(this, e);
            }
        }

        /// <summary>
        /// A change among the child rows marks this item changed too, so edits bubble up through
        /// each parent.
        /// </summary>
        private void _childGroup_RecordsChanged(object sender, EventArgs e)
        {
            _childGroupChanged = true;
            OnRecordChanged();
        }

        /// <summary>
        /// A null recordDefinition fails on the property access, before the null check in the other
        /// constructor.
        /// </summary>
        public ListItem(RecordDefinition recordDefinition) : this(recordDefinition.DataDefinition)
        {
        }

        internal ListItem(ListGroup recordCollection, RecordSet set, Record data, RecordTemplate committedTemplate)
        {
            // Works on a clone, so edits to this item's cells leave the caller's Record untouched.
            _record = data.Clone();
            foreach (RecordCell cell in _record.Cells)
            {
                cell.Changed += new EventHandler(cell_Changed);
            }
            _committedTemplate = committedTemplate;
            _set = set;
            _addingFromSet = set.Id != -1;
            Init();
        }
        /// <summary>
        /// Does nothing while no handler is attached, for example before the item has been added to
        /// a group.
        /// </summary>
        public void EnsureVisible()
        {
            if (InternalEnsureVisible != null)
            {
                InternalEnsureVisible(this, new ListGroup.EnsureVisibleInternalEventArgs(this));
            }
        }
        public void FirstVisibleItem()
        {
            if (InternalSetTop != null)
            {
                InternalSetTop(this, new ListGroup.EnsureVisibleInternalEventArgs(this));
            }
        }
        private void cell_Changed(object sender, EventArgs e)
        {
            OnCellChanged();
        }

        private void OnCellChanged()
        {
            _cellChanged = true;
            OnRecordChanged();
        }

        /// <summary>
        /// Every change path ends here; the flag stays set until Committed.
        /// </summary>
        private void OnRecordChanged()
        {
            _isChanged = true;
            if (Changed != null)
            {
                Changed(this, new EventArgs());
            }
        }
        public ListGroup ChildGroup { get { return _childGroup; } }
        public bool IsExpanded { get { return _isExpanded; } }

        /// <summary>
        /// Resets the dirty state after a save: all flags are cleared and each cell is told to
        /// commit its own state.
        /// </summary>
        internal void Committed(RecordTemplate committedTemplate)
        {
            _isChanged = false;
            _templateChanged = false;
            _cellChanged = false;
            _committedTemplate = committedTemplate;
            _addingFromSet = false;
            _childGroupChanged = false;
            foreach (RecordCell cell in _record.Cells)
            {
                cell.Committed();
            }
        }

        internal bool IsAddingFromSet { get { return _addingFromSet; } }

        internal bool IsChanged { get { return _isChanged; } }

        internal bool IsTemplateChanged { get { return _templateChanged; } }

        internal bool IsCellChanged { get { return _cellChanged; } }

        internal bool IsChildGroupChanged { get { return _childGroupChanged; } }

        internal RecordSet Set { get { return _set; } }

        public object Tag
        {
            get { return _record.Tag; }
            set { _record.Tag = value; }
        }

        public string TemplateName
        {
            get { return _record.TemplateName; }
            set
            {
                // Assigning the current name again changes nothing and raises no event.
                if (_record.TemplateName != value)
                {
                    _record.TemplateName = value;
                    OnTemplateChanged();
                }
            }
        }
        public int Height
        {
            get
            {
                if (_group == null)
                {
                    // Height depends on the group's definition, so an item not yet in a group has
                    // no height.
                    throw new System.InvalidOperationException(string.Format("To access Height property of the ListItem {0} it must belong to a ListGroup", this));
                }
                return _group.Definition.GetTemplate(TemplateName).Height;
            }
        }

        internal RecordTemplate CommittedTemplate
        {
            get
            {
                return _committedTemplate;
            }
        }
        /// <summary>
        /// The group checks the new template before the item is flagged and Changed is raised.
        /// </summary>
        void OnTemplateChanged()
        {
            if (_group != null)
            {
                _group.VerifyTemplate(this);
            }
            _templateChanged = true;
            OnRecordChanged();
        }


        internal int Id
        {
            get { return _recordId; }
            set
            {
                // For example, 70000 and -5 throw, while -1 is accepted as the unassigned value.
                if (value > 65535 || value < 0)
                {
                    if (value != -1)
                    {
                        throw new InvalidOperationException("The record id must be an unsigned 16 bit integer (0 <= x <= 0xffff)");
                    }
                }
                _recordId = value;
            }
        }
        public ListGroup Group
        {
            get { return _group; }
            internal set
            {
                // Moving to a different group, including the first assignment from null, releases
                // the child group; setting the same group keeps it.
                if (_group != value)  //we're leaving the previous group
                {
                    OnCollectionChange();
                }
                _group = value;
            }
        }

        private void OnCollectionChange()
        {
            _childGroup.Release();
        }
        public IList<RecordCell> Cells { get { return _record.Cells; } }
        internal RecordDataDefinition Definition
        {
            get { return _record.Definition; }
        }
        /// <summary>
        /// Layout is one byte for the template index followed by each cell's bytes in cell order;
        /// an index above 255 wraps, so 256 is written as 0.
        /// </summary>
        internal IList<byte> ToBytes(int templateIndex)
        {
            // Only an initial capacity guess, 56 for three cells; the list grows if the cells need
            // more.
            List<byte> result = new List<byte>(Cells.Count * 16 + 8);
            result.Add((byte)templateIndex);
            foreach (RecordCell cell in Cells)
            {
                cell.AppendAsBytes(result);
            }
            return result;
        }

        public override string ToString()
        {
            StringBuilder sb = new StringBuilder();
            sb.Append("Id=");
            sb.Append(_recordId);
            sb.Append("; ");
            sb.Append(_record);

            return sb.ToString();
        }

        /// <summary>
        /// Sets the flag and raises Expanded; Expand below does not raise this event itself.
        /// </summary>
        internal void OnExpanded()
        {
            _isExpanded = true;
            if (Expanded != null)
            {
                Expanded(this, EventArgs.Empty);
            }
        }

        /// <summary>
        /// Counterpart of OnExpanded: clears the flag and raises Collapsed.
        /// </summary>
        internal void OnCollapsed()
        {
            _isExpanded = false;
            if (Collapsed != null)
            {
                Collapsed(this, EventArgs.Empty);
            }
        }

        /// <summary>
        /// Marks this item expanded and passes the request and mode on to the child rows.
        /// </summary>
        public void Expand(ExpandCollapseMode mode)
        {
            _isExpanded = true;
            if (_childGroup != null)
            {
                _childGroup.ExpandCollapse(true, mode);
            }
       }

        /// <summary>
        /// Marks this item collapsed and passes the request and mode on to the child rows.
        /// </summary>
        public void Collapse(ExpandCollapseMode mode)
        {
            _isExpanded = false;
            if (_childGroup != null)
            {
                _childGroup.ExpandCollapse(false, mode);
            }
        }

    }

    /// <summary>
    /// Carries a single rect id set at construction; it is read-only afterwards.
    /// </summary>
    internal class PaintTouchClickEventArgs : EventArgs
    {
        private int _rectID;
        internal PaintTouchClickEventArgs(int rectID)
        {
            _rectID = rectID;
        }

        public int RectID { get { return _rectID; } }
    }
}

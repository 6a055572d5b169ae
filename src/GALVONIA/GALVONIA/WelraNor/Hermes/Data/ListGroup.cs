/*
 * Keeps an ordered, observable collection of ListItems that share one RecordDefinition, and
 * records every insert, removal and edit since the last commit. Each collection change first
 * checks and hooks up or unhooks the item, then calls the base Collection, then notifies the
 * ListGroupCommandBuilder and RecordsChanged listeners. The builder reads AddedRecords,
 * RemovedRecords and ChangedRecords through CommitChanges, and Committed then moves newly numbered
 * items into the id lookup and empties the three logs. Uncommit resets this group and every nested
 * ChildGroup so that all items count as newly added again.
 */
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Text;
using GALVONIA.WelraNor.Hermes.Forms;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.Hermes.Data {
    public class ListGroup : Collection<ListItem> {
        /// <summary>
        /// The command builder of this group, with internal visibility so that children can reference it in commit contexts.
        /// </summary>
        internal ListGroupCommandBuilder Group {
            get { return _commandBuilder; }
        }

        /// <summary>
        /// Holds the record definition, column count and group id; it is created in the constructor
        /// with a back reference to this group, so it is never null after construction.
        /// </summary>
        private readonly ListGroupCommandBuilder _commandBuilder;

        /// <summary>
        /// The RecordDefinition that defines the format of all contained ListItems. 
        /// This must be assigned before any items are added (and all added items are checked to have this definition). It can not be modified while it contains items.
        /// </summary>
        public RecordDefinition Definition {
            get { 
                return _commandBuilder.RecordDefinition; 
            }

            set {
                if (Count != 0) {
                    throw new InvalidOperationException(
                            "Can not change record definition for ListGroup, while the collection contains items");
                }

                _commandBuilder.RecordDefinition = value;
            }
        }

        public int ItemsPerRow {
            get { return _commandBuilder.NumberOfColumns; }
            set { _commandBuilder.NumberOfColumns = value; }
        }

        // Lists all items that were added since the last commit
        private List<ListItem> _addedRecords = new List<ListItem>();

        // Stores the parent group and id of each item removed since the last commit
        private List<ItemSnapshotEntry> _removedRecords = new List<ItemSnapshotEntry>();
        /// <summary>
        /// Used as a set: the value stored is always null, and the indexer assignment in
        /// item_Changed means an item edited several times appears only once.
        /// </summary>
        private Dictionary<ListItem, object> _changedRecords = new Dictionary<ListItem, object>();

        /// <summary>
        /// Maps committed record ids to items; it is filled only in Committed, for items whose Id
        /// is not -1, and entries leave it on removal or Uncommit.
        /// </summary>
        private Dictionary<int, ListItem> _recordMap = new Dictionary<int, ListItem>();

        internal ListGroup(int groupId) {
            _commandBuilder = new ListGroupCommandBuilder(this, groupId);
        }

        /// <param name="recordId">The Record.ID to look for</param>
        /// <returns>The ListItem with the corresponding Record.ID, or null if none exists</returns>
        internal ListItem GetById(int recordId) {
            ListItem result;
            _recordMap.TryGetValue(recordId, out result);
            return result;
        }

        /// <summary>
        /// Validation runs before base.InsertItem, so an item that fails any check never enters the
        /// list and no RecordsChanged is raised.
        /// </summary>
        protected override void InsertItem(int index, ListItem item) {
            InsertItemInternal(item);
            base.InsertItem(index, item);
            OnRecordsChanged();
        }

        internal bool IsChanged {
            get { return _commandBuilder.IsChanged; }
        }

        internal ICommandList CommitChanges(ListItem parent, List.CommitContext context,
                ListGroupCommandBuilder.ManualExpandCollapseMode manualExpandCollapseMode) {

            return _commandBuilder.CommitChanges(parent, context, manualExpandCollapseMode);
        }

        internal event EventHandler RecordsChanged;

        /// <summary>
        /// The builder is notified before external listeners, so handlers of RecordsChanged see the
        /// builder already updated.
        /// </summary>
        private void OnRecordsChanged() {
            _commandBuilder.RecordsChanged();
            if (RecordsChanged != null) {
                RecordsChanged(this, EventArgs.Empty);
            }
        }

        /// <summary>
        /// Checks run in this order: the item has no owner, the group has a definition, the data
        /// definitions are the same instance, and the group's definition knows the item's template;
        /// only then is the item claimed and subscribed.
        /// </summary>
        private void InsertItemInternal(ListItem item) {
            if (item.Group != null) {
                throw new InvalidOperationException("Record does already belong to a collection");
            }

            if (_commandBuilder.RecordDefinition == null) {
                throw new InvalidOperationException(
                        string.Format("ListGroup {0} does not have assigned a recordDefinition when adding item {1}", this, item));
            }

            // Compares references, which is stricter than the IsCompatible check Append uses for
            // whole sets.
            if (item.Definition != _commandBuilder.RecordDefinition.DataDefinition) {
                throw new InvalidOperationException(
                        string.Format("Record definition of item {0} is not compatible with the one of the list group {1}", item,
                                this));
            }

            VerifyTemplate(item);

            item.Group = this;
            item.Changed += item_Changed;
            item.InternalEnsureVisible += item_InternalEnsureVisible;

            item.InternalSetTop += item_InternalSetTop;
            _addedRecords.Add(item);
        }

        /// <summary>
        /// Re-raises the item's request with the group as sender and the same event arguments, so
        /// the target record stays available to the listener.
        /// </summary>
        void item_InternalEnsureVisible(object sender, EnsureVisibleInternalEventArgs e) {
            if (EnsureVisibleInternal != null) {
                EnsureVisibleInternal(this, e);
            }
        }

        void item_InternalSetTop(object sender, EnsureVisibleInternalEventArgs e) {
            if (SetTopInternal != null) {
                SetTopInternal(this, e);
            }
        }

        /// <summary>
        /// Items with Id -1 have not been committed and already sit in _addedRecords, so an edit is
        /// logged only for committed items or items still being added from a set.
        /// </summary>
        void item_Changed(object sender, EventArgs e) {
            var item = (ListItem) sender;
            if (item.Id != -1 || item.IsAddingFromSet) {
                _changedRecords[item] = null;
                OnRecordsChanged();
            }
        }

        protected override void RemoveItem(int index) {
            RemoveItemInternal(index);
            base.RemoveItem(index);
            OnRecordsChanged();
        }

        private void RemoveItemInternal(int index) {
            ListItem item = Items[index];
            int addedIndex = _addedRecords.IndexOf(item);
            // An item goes into the removal log when it was committed before, or when its set is
            // registered with the builder; an item added and removed between commits only leaves
            // _addedRecords and never reaches a commit.
            if (addedIndex == -1 || _commandBuilder.IsAddedSet(item.Set)) {
                // this was not a recently added record
                _removedRecords.Add(new ItemSnapshotEntry(item));

            } else {
                _addedRecords.RemoveAt(addedIndex);
            }

            // The snapshot above must be taken before this point, because its constructor reads
            // item.Group and the current Id.
            item.Group = null;
            item.Changed -= item_Changed;
            item.InternalEnsureVisible -= item_InternalEnsureVisible;
            item.InternalSetTop -= item_InternalSetTop;
            _changedRecords.Remove(item);
            if (item.Id != -1) {
                _recordMap.Remove(item.Id);
            }
            // Resetting Id to -1 marks the item as uncommitted, so inserting it again is handled
            // as a new addition.
            item.Id = -1;

            // Resets the whole subtree, so after a later reinsert its children are sent again as
            // additions.
            item.ChildGroup.Uncommit();
        }

        /// <summary>
        /// Captures an item's owner, group id, item id and committed template at the moment of
        /// removal, so a commit can address the record after the item itself has been detached and
        /// renumbered.
        /// </summary>
        internal class ItemSnapshotEntry {
            private readonly ListGroup _group;
            private readonly ListItem _item;
            private int _groupId;
            private int _itemId;
            private readonly RecordTemplate _committedTemplate;

            public RecordTemplate CommittedTemplate {
                get { return _committedTemplate; }
            }

            public ListGroup Group {
                get { return _group; }
            }

            public ListItem Item {
                get { return _item; }
            }

            public int GroupId {
                get { return _groupId; }
                set { _groupId = value; }
            }

            public int ItemId {
                get { return _itemId; }
                set { _itemId = value; }
            }

            /// <summary>
            /// Saves the item's parent Group (of type ListGroup) and number of Id as it was when
            /// first removed. This information is used by ListGroup.CommitChanges
            /// </summary>
            /// <param name="item">The item that should be removed</param>
            public ItemSnapshotEntry(ListItem item) {
                this._item = item;
                this._group = item.Group;
                this._itemId = item.Id;
                // Requires the item to still belong to a group; a detached item would make this
                // line throw.
                this._groupId = _group.Group.GroupId;
                this._committedTemplate = item.CommittedTemplate;
            }
        }

        /// <summary>
        /// Puts all current items back into the added log and clears every other log and the id
        /// map, recursing through children, so the next commit rebuilds the whole tree.
        /// </summary>
        private void Uncommit() {
            Group.Uncommit();
            _addedRecords.Clear();
            _addedRecords.AddRange(Items);
            _removedRecords.Clear();
            _changedRecords.Clear();
            _recordMap.Clear();
            foreach (ListItem item in Items) {
                item.Id = -1;
                item.ChildGroup.Uncommit();
            }
        }

        /// <summary>
        /// Detaches each item one at a time, then clears the list with one base call and raises
        /// RecordsChanged once, not once per item.
        /// </summary>
        protected override void ClearItems() {
            for (int i = 0; i < Items.Count; i++) {
                RemoveItemInternal(i);
            }
            base.ClearItems();
            OnRecordsChanged();
        }

        /// <summary>
        /// The old item is detached and logged before the new one is checked, so each replacement
        /// counts as one removal plus one addition.
        /// </summary>
        protected override void SetItem(int index, ListItem item) {
            RemoveItemInternal(index);
            InsertItemInternal(item);
            base.SetItem(index, item);
            OnRecordsChanged();
        }

        internal IList<ListItem> AddedRecords {
            get { return _addedRecords; }
        }

        internal IList<ItemSnapshotEntry> RemovedRecords {
            get { return _removedRecords; }
        }

        internal IDictionary<ListItem, object> ChangedRecords {
            get { return _changedRecords; }
        }

        /// <summary>
        /// Called once a commit has finished; Dictionary.Add throws if two added items carry the
        /// same Id.
        /// </summary>
        internal void Committed() {
            foreach (ListItem item in _addedRecords) {
                if (item.Id != -1)
                    _recordMap.Add(item.Id, item);
            }
            _addedRecords.Clear();
            _removedRecords.Clear();
            _changedRecords.Clear();
        }

        /// <summary>
        /// Registers the set with the builder before its records become items, then wraps each
        /// record with its resolved template; each Add raises RecordsChanged, and a record with an
        /// unknown template throws after the records before it were added.
        /// </summary>
        public void Append(RecordSet set) {
            if (_commandBuilder.RecordDefinition == null) {
                throw new InvalidOperationException(
                        string.Format("ListGroup {0} does not have assigned a recordDefinition when appending RecordSet {1}", this, set));
            }

            if (!Definition.IsCompatible(set.Definition)) {
                throw new InvalidOperationException(
                        string.Format(
                                "Can not add RecordSet {0} to the ListGroup {1}.\nRecordSet uses data definition {2} that is not compatible with the data definition {3} used by the group", set, this, set.Definition, _commandBuilder.RecordDefinition.DataDefinition));
            }

            _commandBuilder.AddSet(set);
            foreach (Record r in set) {
                RecordTemplate template = _commandBuilder.RecordDefinition.GetTemplate(r.TemplateName);
                if (template == null) {
                    throw new InvalidOperationException(
                            string.Format(
                                    "Can not add record {0} from set {1} to the ListGroup {2}.\nRecord uses template \"{3}\" that is not part of the used RecordDefinition {4}", r, set, this, r.TemplateName, _commandBuilder.RecordDefinition));
                }
                Add(new ListItem(this, set, r, template));
            }
        }

        /// <summary>
        /// Adds up heights recursively over expanded children; for example, a template height of 20
        /// with two collapsed children of height 15 gives 50. Any missing template anywhere in the
        /// subtree returns -1.
        /// </summary>
        public int GetExpectedListItemHeight(ListItem item) {
            RecordTemplate template = Definition.GetTemplate(item.TemplateName);
            if (template == null) {
                return -1;
            }
            int childHeight = 0;
            if (item.IsExpanded) {
                foreach (ListItem childItem in item.ChildGroup) {
                    int c = item.ChildGroup.GetExpectedListItemHeight(childItem);
                    if (c == -1) {
                        return -1;
                    }
                    childHeight += c;
                }
            }
            return template.Height + childHeight;
        }

        /// <summary>
        /// Does nothing while no definition is assigned; otherwise it rejects items whose template
        /// name is unknown to the definition.
        /// </summary>
        internal void VerifyTemplate(ListItem item) {
            if (_commandBuilder != null && Definition != null
                    && Definition.GetTemplate(item.TemplateName) == null) {
                throw new InvalidOperationException(
                        string.Format("The template \"{0}\" of the ListItem {1} can not be used by the ListGroup {2}",
                                item.TemplateName, item, this));
            }
        }

        public override string ToString() {
            StringBuilder result = new StringBuilder();

            result.Append("Definition={ ");
            result.Append(Definition);
            result.Append(" }; Count=");
            // The count comes from the builder's Records, not from this collection's Count.
            result.Append(_commandBuilder.Records.Count);

            return result.ToString();
        }

        /// <summary>
        /// Releases children depth-first, before this group gives up its own id.
        /// </summary>
        internal void Release() {
            foreach (ListItem item in (ICollection<ListItem>) this) {
                item.ChildGroup.Release();
            }
            _commandBuilder.ReleaseId();
        }

        internal class EnsureVisibleInternalEventArgs : EventArgs {
            private readonly ListItem _record;

            public ListItem Record {
                get { return _record; }
            }

            public EnsureVisibleInternalEventArgs(ListItem record) {
                this._record = record;
            }
        }

        internal event EventHandler<EnsureVisibleInternalEventArgs> EnsureVisibleInternal;
        internal event EventHandler<EnsureVisibleInternalEventArgs> SetTopInternal;

        /// <summary>
        /// RecordsChanged is raised after the builder has applied the new state.
        /// </summary>
        internal void ExpandCollapse(bool expand, ExpandCollapseMode mode) {
            _commandBuilder.ExpandCollapse(expand, mode);
            OnRecordsChanged();
        }


        internal void UpdateExpandCollapseState() {
            _commandBuilder.UpdateExpandCollapseState();
        }
    }
}

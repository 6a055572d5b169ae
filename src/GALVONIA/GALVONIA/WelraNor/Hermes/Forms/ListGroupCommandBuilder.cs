/*
 * Turns the pending changes of one list group into protocol commands that bring the client's copy
 * of the group up to date. A group keeps UNCOMMITTED_GROUP_ID until it is first committed with
 * records. At that point CommitChanges takes an ID from the commit context's ID manager and emits
 * commands in this order: create group, column count, expand or collapse, clear all, record
 * definition, added records with their child groups, changed records' child groups, removals, then
 * record updates. Per-template usage counts are updated as records are committed, changed or
 * removed, and record IDs are handed out as 16-bit values that wrap around. Changes to the record
 * definition or column count set IsChanged, and only a transmitting commit clears it.
 */
using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Hermes.Data;
using GALVONIA.Utils;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    /// <summary>
    /// Contains all parameters for the initializiation of list.GroupInfo, which are defined by the hermes message - protocol 
    /// </summary>
    internal class ListGroupCommandBuilder
    {
        /// <summary>
        /// A group with this ID has no client-side counterpart; CommitChanges returns an empty
        /// command list for it while it has no records, and ReleaseId resets the ID to this value.
        /// </summary>
        public const int UNCOMMITTED_GROUP_ID = -1;

        private int _groupId;
        private List.IGroupManager _groupManager;
        /// <summary>
        /// Number of records using each template. UsingTemplate raises a count and
        /// ReleasingTemplate lowers it, so each committed record should appear under exactly one
        /// template.
        /// </summary>
        private readonly Dictionary<RecordTemplate, TemplateInfo> _usedTemplates = new Dictionary<RecordTemplate, TemplateInfo>();
        /// <summary>
        /// Next record ID to try; AllocRecordId keeps it in 0..65535.
        /// </summary>
        private int _nextRecordId;
        /// <summary>
        /// Both monitors call RecordsChanged when their value is modified. Their own IsChanged
        /// flags are cleared only by AcceptChanges during a transmitting commit. The definition
        /// starts as null and the column count as 1.
        /// </summary>
        private ObjectChangeMonitor<RecordDefinition> _recordDefinition;
        private ObjectChangeMonitor<int> _numberOfColumns;
        private RecordDefinition _committedRecordDefinition;
        private readonly ListGroup _group;
        private bool _isChanged;
        /// <summary>
        /// Used as a set of record sets registered through AddSet; the values are always null. It
        /// is emptied at the end of each CommitAddedRecords.
        /// </summary>
        private Dictionary<RecordSet, object> _addedSets = new System.Collections.Generic.Dictionary<RecordSet, object>();
        /// <summary>
        /// Pending explicit expand or collapse for this group, set by ExpandCollapse and reset to
        /// None after a transmitting commit.
        /// </summary>
        private ManualExpandCollapseMode _manualExpandCollapseMode;
        /// <summary>
        /// The mode shared by all child groups, computed by UpdateExpandCollapseState; None when
        /// they disagree.
        /// </summary>
        private ManualExpandCollapseMode _childrenManualExpandCollapseMode;

        internal ListGroupCommandBuilder(ListGroup group, int groupId)
        {
           _groupId = groupId;
            _group = group;
            _recordDefinition = new ObjectChangeMonitor<RecordDefinition>(new ObjectChangeMonitor<RecordDefinition>.ModifiedDelegate(RecordsChanged), null);
            _numberOfColumns = new ObjectChangeMonitor<int>(new ObjectChangeMonitor<int>.ModifiedDelegate(RecordsChanged), 1);
        }


        public ListGroup Records
        {
            get { return _group; }
        }

        internal int GroupId
        {
            get { return _groupId; }
            set { _groupId = value; }
        }

        public RecordDefinition RecordDefinition
        {
            get
            {
                return _recordDefinition.Value;
            }
            set
            {
                // Once the group holds records, only the same definition instance may be assigned
                // again; any other value throws, even null.
                if (_group.Count > 0 && _recordDefinition.Value != value)
                {
                    throw new System.InvalidOperationException("RecordDefinition of the group must not be changed when records have been assigned");
                }
                _recordDefinition.Value = value;
            }
        }

        public int NumberOfColumns
        {
            get
            {
                return _numberOfColumns.Value;
            }
            set
            {
                // Accepts 0 to 255 inclusive; for example, 256 or -1 throws before the monitor
                // sees the value.
                if (value > 255 || value < 0)
                {
                    throw new ArgumentOutOfRangeException("ItemsPerRow", "min = 0; max = 255");
                }

                _numberOfColumns.Value = value;
            }
        }

        /// <summary>
        /// Check if there are any uncommitted changes since last commit.
        /// </summary>
        public bool IsChanged
        {
            get
            {
                return _isChanged;
            }
        }

        internal void UsingTemplate(ListItem record, RecordTemplate template)
        {
            if (template == null)
            {
                throw new System.InvalidOperationException("template must not be null");
            }
            TemplateInfo templInfo;
            // A TemplateInfo is created on first use, and each call counts the record once more,
            // so a record that switches templates must release the old one first.
            if (!_usedTemplates.TryGetValue(template, out templInfo))
            {
                templInfo = new TemplateInfo(template);
                _usedTemplates.Add(template, templInfo);
            }

            templInfo.AddRecord(record);
        }

        internal void ReleasingTemplate(ListItem record, RecordTemplate template)
        {
            // A null template means the record has not yet been committed with one, so there is
            // nothing to release. A template never passed to UsingTemplate makes the dictionary
            // indexer throw KeyNotFoundException.
            if (template == null)
                return;
            _usedTemplates[template].RemoveRecord(record);
        }

        /// <summary>
        /// The manualExpandCollapseMode argument is the mode already being applied by the parent
        /// group; it may be replaced below and is then passed on to child group commits.
        /// </summary>
        internal ICommandList CommitChanges(ListItem parent, List.CommitContext context, ManualExpandCollapseMode manualExpandCollapseMode)
        {

            ICommandList updateCommands = ProtocolFactory.CreateCommandList();
            ICommandList groupCommands = ProtocolFactory.CreateCommandList();
            ICommandList removeCommands = ProtocolFactory.CreateCommandList();
            ICommandList changeCommands = ProtocolFactory.CreateCommandList();
            ICommandList commands = ProtocolFactory.CreateCommandList();
            bool allocateGroup = false;

            // The create-group command names the parent record's group ID and the parent record's
            // ID, so the parent must be committed before its child group is.
            if (_groupId == UNCOMMITTED_GROUP_ID && _group.Count > 0)
            {
                //If trying to add a group with no records, the cause of an error will be a missing table index within the record set
                context.IdManager.AssignGroupId(_group);
                // The manager is kept so that ReleaseId can later return this group's ID to it.
                _groupManager = context.IdManager;
                commands.Add(ProtocolFactory.CreateCommand(List.CreateCreateGroupCommand((ushort)parent.Group.Group.GroupId, parent.Id, (ushort)_groupId)));
                allocateGroup = true;
            }

            //no real group to manage (no records), thus ignore groups that have no records, yet
            if (_groupId == UNCOMMITTED_GROUP_ID) return commands;

            // The column count is sent whenever it has changed. A non-transmitting commit leaves
            // it marked as changed, so it is sent again by the next transmitting commit.
            if (_numberOfColumns.IsChanged)
            {
                commands.Add(ProtocolFactory.CreateCommand(List.CreateSetNumberOfColumnsCommand((ushort)_groupId, _numberOfColumns.Value)));
                if (context.IsTransmitting)
                    _numberOfColumns.AcceptChanges();
            }

            // A commit that does not transmit can only handle an empty group; any records make it
            // throw.
            if (!context.IsTransmitting)
            {
                if (_group.Count > 0)
                {
                    throw new System.NotSupportedException("No support for persisting the whole record set.");
                }
            }

            // A command is sent only for an explicit request that differs from the inherited mode.
            // If all child groups agree on the same mode, HANDLE_CHILDREN is sent and children
            // inherit the mode, so they send nothing. Otherwise IGNORE_CHILDREN is sent and
            // children inherit None, so each sends its own command. Example: this group Expand
            // with all children Expand leads to one command, and each child sees an inherited
            // Expand equal to its own.
            if (_manualExpandCollapseMode != ManualExpandCollapseMode.None &&
                manualExpandCollapseMode != _manualExpandCollapseMode)
            {
                ExpandCollapseMode ecm;
                if (_manualExpandCollapseMode == _childrenManualExpandCollapseMode)
                {
                    manualExpandCollapseMode = _manualExpandCollapseMode;
                    ecm = ExpandCollapseMode.HANDLE_CHILDREN;
                }
                else
                {
                    manualExpandCollapseMode = ManualExpandCollapseMode.None;
                    ecm = ExpandCollapseMode.IGNORE_CHILDREN;
                }
                switch (_manualExpandCollapseMode)
                {
                    case ManualExpandCollapseMode.Expand:
                        commands.Add(ProtocolFactory.CreateCommand(List.CreateExpandCommand(
                        		(ushort)_groupId, _groupId == 0 ? (byte) 0 : (byte)ecm)));
                        break;
                    case ManualExpandCollapseMode.Collapse:
                        commands.Add(ProtocolFactory.CreateCommand(List.CreateCollapseCommand(
                        		(ushort)_groupId, _groupId == 0 ? (byte) 0 : (byte)ecm)));
                        break;
                }
            }

            // The clear command, if any, is added before the definition and add commands, so the
            // client empties the group before it is rebuilt.
            bool removeAll = HandleRemoveAllRecords(commands, context);


            if (_recordDefinition.IsChanged || allocateGroup)
            {
                // A new definition is only valid if every record left in the group was added in
                // this commit, or if a clear was just sent. Any older record still uses the
                // previous definition, so the commit throws.
                if (!removeAll && _group.AddedRecords.Count != _group.Count)
                {
                    foreach (ListItem item in _group)
                    {
                        if (!_group.AddedRecords.Contains(item))
                        {
                            throw new System.InvalidOperationException(
                                string.Format("Internal error: Can not change record definition for group {0}: Not all existing records (based on the prevoius definition) have been removed" +
                                    "\nAt least the record {1} violates this rule.", _group, item));
                        }
                    }
                }
                if (context.IsTransmitting)
                    _recordDefinition.AcceptChanges();

                // A null definition sends no command, although it is still accepted when
                // transmitting.
                if (_recordDefinition.Value != null)
                {
                    changeCommands.Add(ProtocolFactory.CreateCommand(List.CreateSetRecordDefinitionCommand((ushort)_groupId, _recordDefinition.Value.ID)));
                }
            }

            // changeCommands is added as one nested block, so the definition command precedes
            // every add and update that depends on it.
            commands.Add(changeCommands);

            // This also assigns IDs to the new records, which the removal and update commands
            // below rely on.
            CommitAddedRecords(context, groupCommands, manualExpandCollapseMode);

            CommitRemovedRecords(removeCommands, removeAll, context);

            //Release templates of records that are changed (Release old template)
            foreach (ListItem record in _group.ChangedRecords.Keys)
                ReleasingTemplate(record, record.CommittedTemplate);

            RecordTemplate bestDefaultTemplate = null;
            bool defaultTemplateUsed = false;
            foreach (ListItem record in _group.ChangedRecords.Keys)
            {
                bool usesDefaultTemplate;
                // The old template was released in the loop above. The new one is counted after
                // the update command is built, and the record is marked as committed with it last.
                ICommand updateCommand = CreateUpdateRecordCommand(record, bestDefaultTemplate, out usesDefaultTemplate);
                defaultTemplateUsed |= usesDefaultTemplate;
                if (updateCommand != null)
                    updateCommands.Add(updateCommand);
                RecordTemplate usedTemplate = GetRecordTemplate(record);
                UsingTemplate(record, usedTemplate);
                
                // Child group commits go into groupCommands, after the added records and before
                // the removals.
                groupCommands.Add(record.ChildGroup.CommitChanges(record, context, manualExpandCollapseMode));
                record.Committed(usedTemplate);

            }

            commands.Add(groupCommands);
            commands.Add(removeCommands);

            if (defaultTemplateUsed && bestDefaultTemplate != null)
            {
                UpdateGroupTemplate(commands, updateCommands, bestDefaultTemplate);
            }
            commands.Add(updateCommands);
            // Records with no set, or a set with ID -1, are counted here under the template they
            // were just committed with. Records loaded from an added set were counted in
            // CommitAddedRecords.
            foreach (ListItem record in _group.AddedRecords)
            {
                if (record.Set == null || record.Set.Id == -1)
                {
                    RecordTemplate template = record.CommittedTemplate;
                    UsingTemplate(record, template);
                }
            }
            // The group's own commit is called only after every list of added, removed and changed
            // records has been read above.
            _group.Committed();
            _committedRecordDefinition = _recordDefinition.Value;
            // Only a transmitting commit clears the change flag and the pending expand or
            // collapse, so a commit that does not transmit leaves them to be sent later.
            if (context.IsTransmitting)
            {
                _isChanged = false;
                _manualExpandCollapseMode = ManualExpandCollapseMode.None;
            }

            return commands;
        }

        private RecordTemplate GetRecordTemplate(ListItem record)
        {
            // Requires a record definition; with none set, this throws NullReferenceException.
            return _recordDefinition.Value.GetTemplate(record.TemplateName);
        }

        /// <summary>
        /// When a clear was sent, records removed one by one are only those from added sets, since
        /// the client still has them after loading the set. Ensure-visible and top-record commands
        /// use the removed entry's group and record IDs and are placed before its remove command.
        /// After a clear, a matching ensure-visible or top record is only flagged in the context,
        /// with no command sent.
        /// </summary>
        private void CommitRemovedRecords(ICommandList addAndRemoveCommands, bool removedAll, List.CommitContext context)
        {
            foreach (ListGroup.ItemSnapshotEntry entry in _group.RemovedRecords)
            {
                if (!removedAll || IsAddedSet(entry.Item.Set))
                {
                    if (context.EnsureVisibleRecord != null && context.EnsureVisibleRecord.Item == entry.Item)
                    {
                        addAndRemoveCommands.Add(ProtocolFactory.CreateCommand(
                            List.CreateEnsureVisibleCommand(entry.GroupId, entry.ItemId)
                        ));
                        context.EnsuredVisible = true;
                    }
                    if (context.NewTopRecord != null && context.NewTopRecord.Item == entry.Item)
                    {
                        addAndRemoveCommands.Add(ProtocolFactory.CreateCommand(
                            List.CreateSetTopRecordCommand(entry.GroupId, entry.ItemId)
                        ));
                        context.SetTopRecord = true;
                    }

                    addAndRemoveCommands.Add(ProtocolFactory.CreateCommand(List.CreateRemoveRecordCommand((ushort)entry.GroupId, entry.ItemId)));
                }
                else if (removedAll)
                {
                    if (context.EnsureVisibleRecord != null && context.EnsureVisibleRecord.Item == entry.Item)
                    {
                        context.EnsuredVisible = true;
                    }
                    if (context.NewTopRecord != null && context.NewTopRecord.Item == entry.Item)
                    {
                        context.SetTopRecord = true;
                    }
                }
                // Every removed entry releases the template it was committed with, whether or not
                // a command was sent for it.
                ReleasingTemplate(entry.Item, entry.CommittedTemplate);
            }
        }

        /// <summary>
        /// This runs before CommitAddedRecords, so new records still have ID -1 here. A clear is
        /// sent only when something was removed, every remaining record has ID -1, none of them is
        /// the new top record, and at least one removed record is not a set-loaded record of an
        /// added set. Example: three committed records are all removed and two new ones are added;
        /// both remaining IDs are -1, so one clear replaces three remove commands.
        /// </summary>
        private bool HandleRemoveAllRecords(ICommandList commands, List.CommitContext context)
        {
            bool removedAll;
            if (_group.RemovedRecords.Count > 0)
            {
                removedAll = true;
                foreach (ListItem record in _group)
                {
                    if (record.Id != -1 || (context.NewTopRecord != null && record == context.NewTopRecord.Item))
                    {
                        removedAll = false;
                        break;
                    }
                }
                if (removedAll)
                {
                    removedAll = false;
                    foreach (ListGroup.ItemSnapshotEntry pair in _group.RemovedRecords)
                    {
                        if (!IsAddedSet(pair.Item.Set) || !pair.Item.IsAddingFromSet)
                        {
                            removedAll = true;
                            break;
                        }
                    }
                    if (removedAll)
                    {
                        commands.Add(ProtocolFactory.CreateCommand(List.CreateClearRecordsCommand((ushort)_groupId)));
                    }
                }
            }
            else
            {
                removedAll = false;
            }

            return removedAll;
        }

        /// <summary>
        /// The group template index is sent first. Each committed, unchanged record whose template
        /// differs from the new default is then sent again, with updates appended to
        /// changeCommands.
        /// </summary>
        private void UpdateGroupTemplate(ICommandList commands, ICommandList changeCommands, RecordTemplate defaultTemplate)
        {
            commands.Add(ProtocolFactory.CreateCommand(List.CreateUpdateGroupTemplateCommand((ushort)_groupId, _recordDefinition.Value.RecordTemplates.IndexOf(defaultTemplate))));
            //Update all records except the changed records and the records doesn't use the defaultTemplate
            foreach (ListItem record in Records)
            {
                if (record.Id != -1 && !record.IsChanged && GetRecordTemplate(record) != defaultTemplate && !_group.ChangedRecords.ContainsKey(record))
                {
                    bool usesDefaultTemplate;
                    ICommand updateCommand = CreateUpdateRecordCommand(record, defaultTemplate, out usesDefaultTemplate);
                    if (updateCommand != null)
                        changeCommands.Add(updateCommand);
                }
            }
        }

        /// <summary>
        /// Holds the usage count for one template. It also holds two scratch counters, which
        /// GetBestDefaultTemplate resets and fills on each call. AddRecord and RemoveRecord ignore
        /// the record and only change the count.
        /// </summary>
        private class TemplateInfo
        {
            private readonly RecordTemplate _template;
            private int _usageCount;
            private int _onlyTemplateModifiedCount;
            private int _templateAndSingleCellModifiedCount;

            public TemplateInfo(RecordTemplate template)
            {
                _template = template;
                _usageCount = 0;
            }

            public int UsageCount
            {
                get { return _usageCount; }
            }

            public RecordTemplate Template
            {
                get { return _template; }
            }

            public int TemplateAndSingleCellModifiedCount
            {
                get { return _templateAndSingleCellModifiedCount; }
                set { _templateAndSingleCellModifiedCount = value; }
            }

            public int OnlyTemplateModifiedCount
            {
                get { return _onlyTemplateModifiedCount; }
                set { _onlyTemplateModifiedCount = value; }
            }

            public void AddRecord(ListItem record)
            {
                _usageCount++;
            }

            public void RemoveRecord(ListItem record)
            {
                _usageCount--;
            }
        }

        /// <summary>
        /// Picks the template that, as the group default, would need the fewest bytes of commands,
        /// or null if none is cheaper than sending each change. The baseline costs 4 per record
        /// with only its template changed and 10 per record with its template and exactly one cell
        /// changed. A candidate costs 2, plus 4 per record using another template, plus the
        /// baseline costs of changed records not using it. Example: of 10 records, 8 use A and 2
        /// use B, and 3 records changed only to A. The baseline is 12. A costs 2+4*2+0+0=10, and B
        /// costs 2+32+12=46, so A is chosen.
        /// </summary>
        private RecordTemplate GetBestDefaultTemplate()
        {
            if (_group.Count == 0)
                return null;
            if (_group.ChangedRecords.Count == 0)
                return null;
            int recordsUsage = 0;
            foreach (TemplateInfo info in _usedTemplates.Values)
            {
                info.TemplateAndSingleCellModifiedCount = 0;
                info.OnlyTemplateModifiedCount = 0;
                // Total number of records across all templates.
                recordsUsage += info.UsageCount;
            }
            int onlyTemplateModified = 0;
            int templateAndSingleCellModified = 0;
            int bestCost;
            foreach (ListItem record in _group.ChangedRecords.Keys)
            {
                RecordTemplate recordTempl = GetRecordTemplate(record);
                if (recordTempl != null)
                {
                    TemplateInfo recordTemplInfo;
                    if (!_usedTemplates.TryGetValue(recordTempl, out recordTemplInfo))
                    {
                        recordTemplInfo = new TemplateInfo(recordTempl);
                        _usedTemplates.Add(recordTempl, recordTemplInfo);
                    }
                    if (record.IsTemplateChanged)
                    {
                        if (record.IsCellChanged)
                        {
                            // Counting stops at 2; a record with its template and two or more
                            // cells changed is counted in neither class.
                            int count = 0;
                            foreach (RecordCell cell in record.Cells)
                            {
                                if (cell.IsChanged)
                                {
                                    count++;
                                    if (count > 1)
                                        break;
                                }
                            }
                            if (count == 1)
                            {
                                recordTemplInfo.TemplateAndSingleCellModifiedCount++;
                                templateAndSingleCellModified++;
                            }
                        }
                        else
                        {
                            recordTemplInfo.OnlyTemplateModifiedCount++;
                            onlyTemplateModified++;
                        }
                    }
                }
            }
            bestCost = 4 * onlyTemplateModified + 10 * templateAndSingleCellModified;
            RecordTemplate result = null;
            foreach (TemplateInfo info in _usedTemplates.Values)
            {
                int expectedChangedRecords = recordsUsage - info.UsageCount;
                int costs = 2 + 4 * expectedChangedRecords + 4 * (onlyTemplateModified - info.OnlyTemplateModifiedCount) + 10 * (templateAndSingleCellModified - info.TemplateAndSingleCellModifiedCount);
                if (costs < bestCost)
                {
                    bestCost = costs;
                    result = info.Template;
                }
            }
            return result;
        }

        private void CommitAddedRecords(List.CommitContext context, ICommandList addAndRemoveCommands, ManualExpandCollapseMode manualExpandCollapseMode)
        {

            // Set-loaded records of added sets are grouped by set ID, so that each set is loaded
            // at most once.
            Dictionary<int, RecordSetInfo> addedSets = new Dictionary<int, RecordSetInfo>();

            RecordSet set = null;


            foreach (ListItem record in _group.AddedRecords)
            {
                if (IsAddedSet(record.Set) && record.IsAddingFromSet)
                {
                    RecordSetInfo info;
                    if (!addedSets.TryGetValue(record.Set.Id, out info))
                    {
                        info = new RecordSetInfo();
                        info._set = record.Set;
                        addedSets.Add(record.Set.Id, info);
                    }
                    info._records.Add(record);
                    // A set whose records all have a null Group leads to no load command; its
                    // records are only dropped from the removed list.
                    if (record.Group != null)
                        info._containsUsedRecord = true;
                    set = record.Set;
                }
            }

            foreach (RecordSetInfo info in addedSets.Values)
            {
                if (info._containsUsedRecord)
                {
                    addAndRemoveCommands.Add(ProtocolFactory.CreateCommand(List.CreateLoadRecordSetCommand((ushort)_groupId, info._set.Id)));
                    foreach (ListItem record in info._records)
                    {
                        RecordTemplate recordTemplate;
                        try
                        {
                            // Each set record takes one ID, even if it was also removed in this
                            // commit. In that case the ID and group ID go to its removed entry, so
                            // that CommitRemovedRecords can address it.
                            int id = AllocRecordId();
                            bool recordIsRemoved = false;
                            for (int a = 0 ; a < _group.RemovedRecords.Count ; a++)
                            {
                                if (_group.RemovedRecords[a].Item == record)
                                {
                                    _group.RemovedRecords[a].ItemId = id;
                                    _group.RemovedRecords[a].GroupId = GroupId;
                                    recordIsRemoved = true;
                                    break;
                                }
                            }
                            if (!recordIsRemoved)
                            {
                                record.Id = id;
                            }
                        }
                        catch (System.InvalidOperationException exc)
                        {
                            throw new System.InvalidOperationException(
                                "Can not get a free id when trying to add record from client side set:\n" +
                                record.ToString(), exc);
                        }
                        recordTemplate = record.CommittedTemplate;
                        if (record.Group != null)
                        {
                            // An unchanged record commits its child group now. A changed one is
                            // added to ChangedRecords, so the main commit loop sends its update
                            // and child group.
                            if (!record.IsChanged)
                            {
                                addAndRemoveCommands.Add(record.ChildGroup.CommitChanges(record, context, manualExpandCollapseMode));
                                record.Committed(recordTemplate);
                            }
                            else
                            {
                                Records.ChangedRecords[record] = null;
                            }
                        }
                        // The record is counted under its committed template, which may be null.
                        UsingTemplate(record, recordTemplate);

                    }
                }
                else
                {
                    foreach (ListItem record in info._records)
                    {
                        for (int a = 0 ; a < _group.RemovedRecords.Count ; a++)
                        {
                            if (_group.RemovedRecords[a].Item == record)
                            {
                                _group.RemovedRecords.RemoveAt(a);
                                break;
                            }
                        }
                    }
                }
            }


            foreach (ListItem record in _group.AddedRecords)
            {
                if (!IsAddedSet(record.Set))
                {
                    try
                    {
                        record.Id = AllocRecordId();
                    }
                    catch (System.InvalidOperationException exc)
                    {
                        throw new System.InvalidOperationException(
                            "Can not get a free id when trying to add record:\n" +
                            record.ToString(), exc);
                    }
                    int index = _group.IndexOf(record);
                    IList<byte> cmd = null;

                    // Position decides the command. Index 0 inserts first, and the last index
                    // appends. Otherwise the record is inserted before the next record that
                    // already has an ID, or appended if there is none. Example: in [A(5), N,
                    // M(-1), B(7)], N at index 1 skips M and is inserted before 7.
                    if (index == 0)
                    {
                        cmd = List.CreateInsertFirstRecordCommand((ushort)_groupId, record.ToBytes(GetTemplateIndex(record)));
                    }
                    else if (index == _group.Count - 1)
                    {
                        cmd = List.CreateAppendRecordCommand((ushort)_groupId, record.ToBytes(GetTemplateIndex(record)));
                    }
                    else
                    {
                        bool found = false;
                        for (int a = index + 1 ; a < _group.Count ; a++)
                        {
                            if (_group[a].Id != -1)
                            {
                                cmd = List.CreateInsertRecordBeforeCommand((ushort)_groupId, _group[a].Id, record.ToBytes(GetTemplateIndex(record)));
                                found = true;
                                break;
                            }
                        }
                        if (!found)
                        {
                            cmd = List.CreateAppendRecordCommand((ushort)_groupId, record.ToBytes(GetTemplateIndex(record)));
                        }
                    }

                    addAndRemoveCommands.Add(ProtocolFactory.CreateCommand(cmd));
                    addAndRemoveCommands.Add(record.ChildGroup.CommitChanges(record, context, manualExpandCollapseMode));
                    // The new template is counted later in CommitChanges, not here.
                    record.Committed(_recordDefinition.Value.GetTemplate(record.TemplateName));
                }
            }
            // Sets are used up by one commit; a later commit treats their records like any other
            // added records.
            _addedSets.Clear();
        }

        private sealed class RecordSetInfo
        {
            public bool _containsUsedRecord = false;
            public RecordSet _set;
            public List<ListItem> _records = new List<ListItem>();
        }

        internal bool IsAddedSet(RecordSet recordSet)
        {
            // A null set or one with a negative ID never counts as added.
            if (recordSet == null || recordSet.Id < 0)
                return false;
            return _addedSets.ContainsKey(recordSet);
        }

        internal void AddSet(RecordSet recordSet)
        {
            _addedSets[recordSet] = null;
        }

        private int GetTemplateIndex(ListItem record)
        {
            return _recordDefinition.Value.GetTemplateIndex(record.TemplateName);
        }

        /// <summary>
        /// IDs run 0, 1, ..., 65535, then 0 again. If the next ID still belongs to a record in the
        /// group, this throws without advancing, so every later call fails as well until that
        /// record is gone.
        /// </summary>
        private int AllocRecordId()
        {
            int result = _nextRecordId;
            ListItem itemWithId = _group.GetById(result);
            if (itemWithId != null)
            {
                throw new System.InvalidOperationException(string.Format(
                    "Record id {0} is already in use by another record.\n" +
                    "This usually happens when you have added more than 65536 records in total and not cleared the list in between.\n" +
                    "Or you may have too many records in your list.\n" +
                    "Existing Record:\n{1}", result, itemWithId));
            }
            _nextRecordId = (_nextRecordId + 1) & 0xFFFF;
            return result;
        }

        /// <summary>
        /// Chooses the smallest command for a changed record. Several changed cells, or one changed
        /// cell plus a template change to a non-default template, resend the whole record. Exactly
        /// one changed cell sends only that cell, and usesDefaultTemplate reports a switch to the
        /// default template. A template change alone sends the template index, unless the new
        /// template is the default, which the group template already covers. Example: with three
        /// cells, only cell 1 changed and the template unchanged, a cell update for index 1 is
        /// sent.
        /// </summary>
        private ICommand CreateUpdateRecordCommand(ListItem record, RecordTemplate defaultTemplate, out bool usesDefaultTemplate)
        {
            int numChangedLists = 0;
            int index = 0;
            int changedListIndex = -1;
            usesDefaultTemplate = false;
            foreach (RecordCell cell in record.Cells)
            {
                if (cell.IsChanged)
                {
                    changedListIndex = index;
                    numChangedLists++;
                }
                index++;
            }

            if (numChangedLists > 1 || (numChangedLists > 0 && record.IsTemplateChanged && !GetRecordTemplate(record).Equals(defaultTemplate)))
            {
                System.Collections.Generic.List<byte> serialized = new System.Collections.Generic.List<byte>(record.ToBytes(GetTemplateIndex(record)));
                return ProtocolFactory.CreateCommand(List.CreateUpdateRecordCommand(
                    (ushort)_groupId,
                    record.Id,
                    serialized
                ));
            }
            else if (numChangedLists == 1)
            {
                usesDefaultTemplate = record.IsTemplateChanged && GetRecordTemplate(record) == defaultTemplate;
                System.Collections.Generic.List<byte> serializedCell = new System.Collections.Generic.List<byte>();
                record.Cells[changedListIndex].AppendAsBytes(serializedCell);
                return ProtocolFactory.CreateCommand(List.CreateUpdateRecordCellCommand(
                    (ushort)_groupId,
                    record.Id,
                    changedListIndex,
                    serializedCell
                ));
            }
            else if (record.IsTemplateChanged || (GetRecordTemplate(record) != defaultTemplate))
            {
                usesDefaultTemplate = GetRecordTemplate(record) == defaultTemplate;
                //Hermes hat UPDATE_RECORD_TEMPLATE eingebaut
                if (usesDefaultTemplate)
                {
                    return null;
                }
                else
                {
                    return ProtocolFactory.CreateCommand(List.CreateUpdateRecordTemplateCommand(
                        (ushort)_groupId,
                        record.Id,
                        GetTemplateIndex(record)));
                }
            }
            else if (record.IsChildGroupChanged && numChangedLists == 0)
            {
                return null;
            }
            else
            {
                throw new Exception("The method or operation is not implemented.");
            }
        }

        /// <summary>
        /// Adapter with the monitor's delegate signature; old and new values are ignored.
        /// </summary>
        private void RecordsChanged(object sender, object oldValue, object newValue)
        {
            RecordsChanged();
        }

        internal void RecordsChanged()
        {
            _isChanged = true;
        }

        /// <summary>
        /// The ID goes back to the manager only if one was assigned through CommitChanges, so
        /// calling this twice is harmless.
        /// </summary>
        internal void ReleaseId()
        {
            if (_groupManager != null)
            {
                _groupManager.ReleaseGroupId(_group);
                _groupManager = null;
                _groupId = UNCOMMITTED_GROUP_ID;
            }
        }

        /// <summary>
        /// The group is marked changed so that the next commit recreates it on the client with a
        /// new ID.
        /// </summary>
        internal void Uncommit()
        {
            ReleaseId();
            RecordsChanged();
        }

        /// <summary>
        /// The request is stored and sent on the next commit; the mode argument is not used here.
        /// </summary>
        internal void ExpandCollapse(bool expand, ExpandCollapseMode mode)
        {
            if (expand)
            {
                _manualExpandCollapseMode = ManualExpandCollapseMode.Expand;
            }
            else
            {
                _manualExpandCollapseMode = ManualExpandCollapseMode.Collapse;
            }
            RecordsChanged();
        }

        /// <summary>
        /// Works bottom-up: each child group is refreshed first. The result is the first child's
        /// shared mode, changed to None as soon as another child differs. With no child groups it
        /// is this group's own pending mode. Example: two leaf children with Expand give Expand,
        /// and if one has Collapse, the result is None.
        /// </summary>
        internal void UpdateExpandCollapseState()
        {
            ManualExpandCollapseMode mode = _manualExpandCollapseMode;
            bool isFirst = false;
            foreach (ListItem item in Records)
            {
                if (item.ChildGroup != null)
                {
                    item.ChildGroup.UpdateExpandCollapseState();
                    item.ChildGroup.UpdateExpandCollapseState();
                    if (!isFirst)
                    {
                        isFirst = true;
                        mode = item.ChildGroup.Group._childrenManualExpandCollapseMode;
                    }
                    else if (mode != item.ChildGroup.Group._childrenManualExpandCollapseMode)
                    {
                        mode = ManualExpandCollapseMode.None;
                    }
                }
            }
            _childrenManualExpandCollapseMode = mode;
        }

        internal delegate void GroupChanged(ListGroupCommandBuilder group);

        /// <summary>
        /// None means no pending request; Expand and Collapse are sent once by the next
        /// transmitting commit.
        /// </summary>
        internal enum ManualExpandCollapseMode
        {
            None = 0,
            Expand = 1,
            Collapse = 2
        }
    }
}

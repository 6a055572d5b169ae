/*
 * Holds Records that share one RecordDataDefinition and serializes them to a binary form for
 * transfer. Insert, set and remove operations keep each record's Set back reference in step with
 * membership, and they reject records that are already owned by another set or that use a
 * different definition. Save writes a header block that contains a table of distinct template
 * names, then writes every record with a length prefix and its index into that table. SourceStream
 * and DeviceDataPath expose this output and a relative file path derived from the id through
 * IDataObject.
 */
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.IO;
using System.Text;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Data;

namespace GALVONIA.WelraNor.Hermes.Data {
    /// <summary>
    /// A set of records.
    /// 
    /// All items must have and share the same RecordDefinition. This constraint is verified when an item is added.
    /// </summary>
    public sealed class RecordSet : Collection<Record>, IDataObject {
        /// <summary>
        /// Assigned at construction, and changeable only while the set is empty.
        /// </summary>
        private RecordDataDefinition _recordDefinition;
        private readonly int _id;
        private string _name;
        private string _description;

        /// <summary>
        /// The name of this, or null if none is specified
        /// </summary>
        public string Name {
            get { return _name; }
        }

        internal int Id {
            get { return _id; }
        }

        /// <summary>
        /// The shared record definition for all items. This must be assigned at construction. It can not be modified while the collection contains items.
        /// </summary>
        public RecordDataDefinition Definition {
            get { return _recordDefinition; }
            internal set {
                if (Count != 0) {
                    throw new InvalidOperationException(
                            "Can not change record definition for RecordCollection, while the collection contains items");
                }

                _recordDefinition = value;
            }
        }

        public string Description {
            get { return _description; }
            set { _description = value; }
        }

        /// <param name="id">The unique identifier for this set.</param>
        /// <param name="definition">The RecordDataDefinition for this set.</param>
        /// <param name="name">Optional name</param>
        public RecordSet(int id, RecordDataDefinition definition, string name) {
            _id = id;
            _recordDefinition = definition;
            _name = name;
        }

        /// <param name="id">The unique identifier for this set.</param>
        /// <param name="definition">The RecordDefinition for this set.</param>
        /// <param name="name">Optional name</param>
        public RecordSet(int id, RecordDefinition definition, string name)
            : this(id, definition.DataDefinition, name) {
        }

        protected override void InsertItem(int index, Record item) {
            InsertItemInternal(item);
            base.InsertItem(index, item);
        }

        /// <summary>
        /// The definition check runs before the ownership check, so a record that fails both
        /// reports the definition mismatch.
        /// </summary>
        private void InsertItemInternal(Record item) {
            VerifyDefinition(item);
            if (item.Set != null) {
                throw new InvalidOperationException("Record does already belong to a set");
            }
            if (item.Definition != _recordDefinition) {
                throw new InvalidOperationException(
                        "All items of a RecordCollection must share the same RecordDefinition");
            }

            item.Set = this;
        }

        private void VerifyDefinition(Record item) {
            if (item.Definition != _recordDefinition) {
                throw new InvalidOperationException(
                        string.Format(
                                "RecordDataDefinition of record {0} is not compatible with the one of the RecordSet {1}", item, this));
            }
        }

        protected override void RemoveItem(int index) {
            RemoveItemInternal(index);
            base.RemoveItem(index);
        }

        /// <summary>
        /// Clears only the back reference; base.RemoveItem then takes the record out of the list.
        /// </summary>
        private void RemoveItemInternal(int index) {
            Items [index].Set = null;
        }

        /// <summary>
        /// Frees every record for reuse in another set before the list is emptied.
        /// </summary>
        protected override void ClearItems() {
            for (int i = 0; i < Items.Count; i++) {
                RemoveItemInternal(i);
            }
            base.ClearItems();
        }

        /// <summary>
        /// Detaches the old record before the new one is checked and claimed.
        /// </summary>
        protected override void SetItem(int index, Record item) {
            RemoveItemInternal(index);
            InsertItemInternal(item);
            base.SetItem(index, item);
        }

        /// <summary>
        /// The header holds the record count as a short, the count and types of the cells, the
        /// name, the distinct template names and the description, and all of it is written in a
        /// single Write. Each record then follows as a one-byte length and its bytes.
        /// </summary>
        internal void Save(Stream stream) {
            List<byte> data = new List<byte>();

            // Add the header
            data.AddRange(new byte [] { 0xC3, 0xE5, 0xCC, 0x69, 0x01 });

            // Add the number of records
            Commands.CommandBlock.AddShort((ushort) Count, data);

            // Add cell definitions
            data.Add((byte) _recordDefinition.Cells.Count);
            // Writes one type byte per cell, in definition order, after the one-byte cell count.
            foreach (CellDefinition cd in _recordDefinition.Cells) {
                data.Add((byte) cd.Type);
            }

            // Name
            if (string.IsNullOrEmpty(_name)) {
                // Writes a single zero byte when the name is null or empty.
                data.Add(0);
            } else {
                Commands.CommandBlock.AddText(data, _name);
            }

            // Templates are numbered in first-seen order; with records using A, B and A, the table
            // is A, B and the records refer to indices 0, 1 and 0.
            List<string> templates = new List<string>();
            // Collect the distinct template names
            foreach (Record r in Items) {
                string tmpl = r.TemplateName;
                if (!templates.Contains(tmpl)) {
                    templates.Add(tmpl);
                }
            }
            data.Add((byte) templates.Count);
            // Add the template names
            foreach (string name in templates) {
                CommandBlock.AddText(data, name);
            }

            // Description
            if (string.IsNullOrEmpty(_description)) {
                data.Add(0);
            } else {
                Commands.CommandBlock.AddText(data, _description);
            }

            byte [] array = new byte [data.Count];
            data.CopyTo(array, 0);
            stream.Write(array, 0, data.Count);

            // Write all of the records
            foreach (Record r in Items) {
                // Each record is encoded with its template's index in the table above rather than
                // with the full name.
                IList<byte> rawRecord = r.ToBytes(templates.IndexOf(r.TemplateName));

                array = new byte [rawRecord.Count];

                rawRecord.CopyTo(array, 0);
                stream.WriteByte((byte) rawRecord.Count);
                stream.Write(array, 0, rawRecord.Count);
            }
        }

        public override string ToString() {
            StringBuilder result = new StringBuilder();

            result.Append("Id=");
            result.Append(_id);

            result.Append("; Name=\"");
            result.Append(_name);

            result.Append("\"; Description=\"");
            result.Append(_description);

            result.Append("\"; Definition={ ");

            result.Append(_recordDefinition);

            result.Append(" }");

            return result.ToString();
        }

        #region IDataObject Members

        /// <summary>
        /// Serializes the whole set again on every access into a new MemoryStream and rewinds it to
        /// the start for the reader.
        /// </summary>
        public Stream SourceStream {
            get {
                MemoryStream stream = new MemoryStream();
                Save(stream);

                // Make sure the position is in beginning
                stream.Position = 0;

                return stream;
            }
        }

        public string DeviceDataPath {
            get {
                // Returns a relative path inside the recsets folder, with a file name built from
                // this set's id.
                return Path.Combine("recsets", DataPath.GetRecordSetFileName(Id));
            }
        }

        #endregion
    }
}

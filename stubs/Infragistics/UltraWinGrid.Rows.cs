// Stand-in for the Infragistics WinForms controls: the grid's rows and cells. A row stands
// for one item of the bound list (its ListObject); a cell reads and writes that item's
// property through the list's property descriptors, or holds the value of an unbound column.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Globalization;
using Infragistics.Win;

namespace Infragistics.Win.UltraWinGrid
{
    public class UltraGridCell
    {
        private object unboundValue;
        private AppearanceBase appearance;

        internal UltraGridCell(UltraGridRow row, UltraGridColumn column) { Row = row; Column = column; }

        public UltraGridRow Row { get; }
        public UltraGridColumn Column { get; }
        public UltraGridBand Band { get { return Column.Band; } }
        public object Tag { get; set; }
        public Activation Activation { get; set; }
        /// <summary>The input mask of this cell alone (its column keeps its own).</summary>
        public string MaskInput { get; set; }
        public AppearanceBase Appearance { get { return appearance ?? (appearance = new Appearance()); } set { appearance = value; Row.Grid?.InvalidateRow(Row); } }
        public AppearanceBase ButtonAppearance { get; set; } = new Appearance();
        public bool HasAppearance { get { return appearance != null; } }
        public bool Selected { get; set; }
        public object OriginalValue { get; private set; }
        public bool DataChanged { get; private set; }
        public object ValueList { get; set; }
        public EmbeddableEditorBase Editor { get; set; }
        public EmbeddableEditorBase EditorResolved { get { return Editor ?? Column.Editor; } }
        public System.Windows.Forms.Control EditorControlResolved { get { return Column.EditorControl; } }
        public bool IsInEditMode { get { return Row.Grid != null && Row.Grid.ActiveCell == this && Row.Grid.IsInEditMode; } }
        public bool Activated { get { return Row.Grid != null && Row.Grid.ActiveCell == this; } }
        /// <summary>True once the cell's row has left the grid's rows.</summary>
        public bool Disposed { get { return Row.ParentCollection == null || !Row.ParentCollection.Contains(Row); } }
        private System.Windows.Forms.TextBoxBase EditBox { get { return IsInEditMode ? (Row.Grid as UltraGrid)?.EditingTextBox : null; } }
        public int SelStart { get { var b = EditBox; return b == null ? 0 : b.SelectionStart; } set { var b = EditBox; if (b != null) b.SelectionStart = value; } }
        public string SelText { get { var b = EditBox; return b == null ? string.Empty : b.SelectedText; } set { var b = EditBox; if (b != null) b.SelectedText = value; else Value = value; } }
        public void SelectAll() { EditBox?.SelectAll(); }

        /// <summary>True when the cell can be edited: neither it, its column nor the grid forbid it.</summary>
        public bool CanEnterEditMode
        {
            get
            {
                if (Activation == Activation.NoEdit || Activation == Activation.Disabled || Activation == Activation.ActivateOnly) return false;
                if (Column.CellActivation == Activation.NoEdit || Column.CellActivation == Activation.Disabled || Column.CellActivation == Activation.ActivateOnly) return false;
                if (Row.Activation != Activation.AllowEdit) return false;
                if (Column.Band.Setting(o => o.AllowUpdate, DefaultableBoolean.Default) == DefaultableBoolean.False) return false;
                return !Column.IsReadOnly;
            }
        }

        public object Value
        {
            get
            {
                if (Column.Descriptor != null && Row.ListObject != null) return Column.Descriptor.GetValue(Row.ListObject);
                return unboundValue ?? Column.DefaultCellValue;
            }
            set
            {
                if (!DataChanged) OriginalValue = Value;
                if (Column.Descriptor != null && Row.ListObject != null)
                {
                    object v = value;
                    if (v == null) v = DBNull.Value;
                    Type t = Nullable.GetUnderlyingType(Column.Descriptor.PropertyType) ?? Column.Descriptor.PropertyType;
                    if (!(v is DBNull) && t != typeof(object) && !t.IsInstanceOfType(v) && v is IConvertible)
                        v = Convert.ChangeType(v, t, CultureInfo.CurrentCulture);
                    if (v is DBNull && Column.Descriptor.PropertyType.IsValueType && Nullable.GetUnderlyingType(Column.Descriptor.PropertyType) == null && !IsDataRowView(Row.ListObject))
                        v = null;
                    Column.Descriptor.SetValue(Row.ListObject, v);
                    Row.DataChanged = true;
                }
                else unboundValue = value;
                DataChanged = true;
                Row.Grid?.InvalidateRow(Row);
            }
        }

        private static bool IsDataRowView(object o) { return o is System.Data.DataRowView; }

        /// <summary>The value as shown: through the column's data filter, value list and format.</summary>
        public string Text
        {
            get
            {
                object v = Value;
                IEditorDataFilter filter = EditorResolved?.DataFilter;
                if (filter != null)
                {
                    v = EditorDataFilterConvertArgs.Run(filter, v, ConversionDirection.OwnerToEditor, typeof(object));
                    v = EditorDataFilterConvertArgs.Run(filter, v, ConversionDirection.EditorToDisplay, typeof(string));
                }
                IValueList list = (ValueList ?? Column.ValueList) as IValueList;
                if (list != null)
                {
                    int i = -1;
                    string t = list.GetText(v, ref i);
                    if (t != null) return t;
                }
                if (v == null || v is DBNull) return Column.NullText ?? string.Empty;
                if (!string.IsNullOrEmpty(Column.Format) && v is IFormattable)
                    return ((IFormattable)v).ToString(Column.Format, Column.FormatInfo ?? CultureInfo.CurrentCulture);
                if (v is Array) return string.Empty;
                return Convert.ToString(v, CultureInfo.CurrentCulture);
            }
        }

        /// <summary>
        /// The mask mode is ignored: this stub always returns Text, whereas Infragistics applies
        /// the given mask mode, for example leaving out literals or prompt characters.
        /// </summary>
        public string GetText(Infragistics.Win.UltraWinMaskedEdit.MaskMode maskMode) { return Text; }

        public void Activate() { if (Row.Grid != null) Row.Grid.ActiveCell = this; }
        public void Refresh() { Row.Grid?.InvalidateRow(Row); }
        public void CancelUpdate() { if (DataChanged) { Value = OriginalValue; DataChanged = false; } }
        internal void AcceptChanges() { DataChanged = false; }

        public override string ToString() { return Text; }
    }

    public class CellsCollection : IEnumerable
    {
        private readonly UltraGridRow row;
        private readonly Dictionary<UltraGridColumn, UltraGridCell> cells = new Dictionary<UltraGridColumn, UltraGridCell>();
        internal CellsCollection(UltraGridRow row) { this.row = row; }

        public int Count { get { return row.Band.Columns.Count; } }
        public UltraGridCell this[UltraGridColumn column]
        {
            get
            {
                UltraGridCell c;
                if (!cells.TryGetValue(column, out c)) { c = new UltraGridCell(row, column); cells[column] = c; }
                return c;
            }
        }
        public UltraGridCell this[string key] { get { return this[row.Band.Columns[key]]; } }
        public UltraGridCell this[int index] { get { return this[row.Band.Columns[index]]; } }
        public bool Exists(string key) { return row.Band.Columns.Exists(key); }
        internal IEnumerable<UltraGridCell> Created { get { return cells.Values; } }
        public IEnumerator GetEnumerator()
        {
            foreach (UltraGridColumn c in row.Band.Columns) yield return this[c];
        }
    }

    public class UltraGridRow
    {
        private CellsCollection cells;
        private ChildBandsCollection childBands;
        private AppearanceBase appearance;
        private bool hidden, expanded;

        internal UltraGridRow(UltraGridBase grid, UltraGridBand band, object listObject, RowsCollection parentCollection)
        {
            Grid = grid; Band = band; ListObject = listObject; ParentCollection = parentCollection;
        }

        internal UltraGridBase Grid { get; }
        internal RowsCollection ParentCollection { get; }
        public UltraGridBand Band { get; }
        public object ListObject { get; internal set; }
        public CellsCollection Cells { get { return cells ?? (cells = new CellsCollection(this)); } }
        public UltraGridRow ParentRow { get { return ParentCollection?.ParentRow; } }
        /// <summary>A row holds nothing to release: its data stays in the grid's source.</summary>
        public void Dispose() { }
        /// <summary>Expands every row above this one, so it can be seen.</summary>
        public void ExpandAncestors() { for (var p = ParentRow; p != null; p = p.ParentRow) p.Expanded = true; }
        public int Index { get { return ParentCollection == null ? -1 : ParentCollection.IndexOf(this); } }
        /// <summary>
        /// Returns the row's display position, so after Move or a sort it can differ from the
        /// item's index in the bound list, which is what Infragistics reports as ListIndex.
        /// </summary>
        public int ListIndex { get { return Index; } }
        public int VisibleIndex { get { return ParentCollection == null ? -1 : ParentCollection.VisibleIndexOf(this); } }
        public bool Hidden { get { return hidden; } set { hidden = value; Grid?.OnRowsChanged(); } }
        public bool IsFilteredOut { get { return ParentCollection != null && !ParentCollection.PassesFilters(this); } }
        public bool Selected
        {
            get { return Grid != null && Grid.Selected.Rows.Contains(this); }
            set { if (Grid != null) Grid.Selected.Rows.Set(this, value); }
        }
        public bool Activated
        {
            get { return Grid != null && Grid.ActiveRow == this; }
            set { if (value && Grid != null) Grid.ActiveRow = this; }
        }
        /// <summary>Fits the row's height to its contents.</summary>
        public void PerformAutoSize() { (Grid as UltraGrid)?.AutoSizeRow(this); }
        public bool IsActiveRow { get { return Activated; } }
        public Activation Activation { get; set; }
        public AppearanceBase Appearance { get { return appearance ?? (appearance = new Appearance()); } set { appearance = value; Grid?.InvalidateRow(this); } }
        /// <summary>The row's place in the grid (client coordinates), or null when it is not shown.</summary>
        public RowUIElement GetUIElement(RowScrollRegion rowScrollRegion, ColScrollRegion colScrollRegion)
        {
            var g = Grid as UltraGrid;
            int i = g == null ? -1 : g.ViewIndexOf(this);
            if (i < 0) return null;
            var r = g.View.GetRowDisplayRectangle(i, false);
            r.Offset(g.View.Location);
            return new RowUIElement { Rect = r };
        }
        public bool HasAppearance { get { return appearance != null; } }
        public AppearanceBase CellAppearance { get; set; } = new Appearance();
        public bool DataChanged { get; internal set; }
        /// <summary>
        /// Fixed at false, even for an UltraGridGroupByRow, which does not override it; in
        /// Infragistics a group-by row reports true.
        /// </summary>
        public bool IsGroupByRow { get { return false; } }
        /// <summary>
        /// Fixed at true, even for an UltraGridGroupByRow; in Infragistics a group-by row is not a
        /// data row and reports false.
        /// </summary>
        public bool IsDataRow { get { return true; } }
        public bool IsAddRow { get; internal set; }
        /// <summary>
        /// Fixed at false, so no row here is ever a template add-row; Infragistics reports true for
        /// the add-row template shown at the top or bottom of a band.
        /// </summary>
        public bool IsTemplateAddRow { get { return false; } }
        public bool Expanded { get { return expanded; } set { if (expanded == value) return; expanded = value; Grid?.OnRowsChanged(); } }
        public bool HasChild() { return ChildBands.Count > 0; }
        public int Height { get; set; }
        public string Description { get; set; }
        public object Tag { get; set; }

        public ChildBandsCollection ChildBands { get { return childBands ?? (childBands = new ChildBandsCollection(this)); } }
        /// <summary>The row's data was read again: its child rows are read again when next asked for.</summary>
        internal void ChildListsChanged() { if (childBands != null) childBands.Stale = true; }

        public object GetCellValue(UltraGridColumn column) { return Cells[column].Value; }
        public object GetCellValue(string key) { return Cells[key].Value; }
        public string GetCellText(UltraGridColumn column) { return Cells[column].Text; }

        public void Activate() { if (Grid != null) Grid.ActiveRow = this; }
        /// <summary>
        /// Only sets this row's Expanded; its child rows keep their state, whereas Infragistics
        /// expands every descendant row as well.
        /// </summary>
        public void ExpandAll() { Expanded = true; }
        /// <summary>
        /// Only clears this row's Expanded; its child rows keep their state, whereas Infragistics
        /// collapses every descendant row as well.
        /// </summary>
        public void CollapseAll() { Expanded = false; }
        public void Refresh() { Grid?.InvalidateRow(this); }
        public void Refresh(RefreshRow action)
        {
            if (action == RefreshRow.FireInitializeRow) Grid?.FireInitializeRow(this, true);
            Grid?.InvalidateRow(this);
        }

        /// <summary>Writes the row's changes to its data source (ends the item's edit).</summary>
        public bool Update()
        {
            var editable = ListObject as IEditableObject;
            if (DataChanged && editable != null) editable.EndEdit();
            DataChanged = false;
            IsAddRow = false;
            if (cells != null) foreach (var c in cells.Created) c.AcceptChanges();
            // Always reports success, whereas Infragistics returns false when the update fails or
            // is cancelled.
            return true;
        }

        /// <summary>Drops the row's changes that have not been written.</summary>
        public void CancelUpdate()
        {
            var editable = ListObject as IEditableObject;
            if (editable != null) editable.CancelEdit();
            DataChanged = false;
            if (cells != null) foreach (var c in cells.Created) c.AcceptChanges();
        }

        public bool Delete() { return Delete(true); }
        public bool Delete(bool displayPrompt) { return Grid != null && Grid.DeleteRows(new[] { this }, displayPrompt); }

        public override string ToString() { return Band.Key + "[" + Index + "]"; }
    }

    public class UltraGridGroupByRow : UltraGridRow
    {
        internal UltraGridGroupByRow(UltraGridBase grid, UltraGridBand band) : base(grid, band, null, null) { }
        public object Value { get; set; }
        public RowsCollection Rows { get; internal set; }
    }

    public class UltraGridChildBand
    {
        internal UltraGridChildBand(UltraGridRow parentRow, UltraGridBand band)
        {
            ParentRow = parentRow; Band = band;
            Rows = new RowsCollection(parentRow.Grid, band, parentRow);
            Load();
        }
        internal void Load() { Rows.Load(Band.ParentColumn?.Descriptor?.GetValue(ParentRow.ListObject) as IList); }
        public UltraGridRow ParentRow { get; }
        public UltraGridBand Band { get; }
        public RowsCollection Rows { get; }
        public string Key { get { return Band.Key; } }
    }

    public class ChildBandsCollection : IEnumerable
    {
        private readonly UltraGridRow row;
        private List<UltraGridChildBand> list;
        internal bool Stale;
        internal ChildBandsCollection(UltraGridRow row) { this.row = row; }
        private List<UltraGridChildBand> List
        {
            get
            {
                if (list != null && Stale) { Stale = false; foreach (var c in list) c.Load(); }
                if (list == null)
                {
                    list = new List<UltraGridChildBand>();
                    if (row.Band.Layout != null && row.ListObject != null)
                        foreach (UltraGridBand b in row.Band.Layout.Bands)
                            if (b.ParentBand == row.Band && b.ParentColumn != null && b.ParentColumn.Descriptor != null)
                                list.Add(new UltraGridChildBand(row, b));
                }
                return list;
            }
        }
        public int Count { get { return List.Count; } }
        public UltraGridChildBand[] All { get { return List.ToArray(); } }
        public UltraGridChildBand this[int index] { get { return List[index]; } }
        public UltraGridChildBand this[string key] { get { return List.Find(c => string.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase)); } }
        public UltraGridChildBand this[UltraGridBand band] { get { return List.Find(c => c.Band == band); } }
        public bool Exists(string key) { return this[key] != null; }
        public IEnumerator GetEnumerator() { return List.GetEnumerator(); }
    }

    public class RowEnumerator : IEnumerator
    {
        private readonly List<UltraGridRow> list;
        private int position = -1;
        internal RowEnumerator(List<UltraGridRow> list) { this.list = list; }
        public UltraGridRow Current { get { return list[position]; } }
        object IEnumerator.Current { get { return Current; } }
        public bool MoveNext() { return ++position < list.Count; }
        public void Reset() { position = -1; }
    }

    public class RowUIElement : UIElement { }

    public class FilterCondition
    {
        /// <summary>A condition holds no resources; it only leaves its column.</summary>
        public void Dispose() { Column = null; }
        public FilterCondition() { }
        public FilterCondition(FilterComparisionOperator comparisionOperator, object compareValue) { ComparisionOperator = comparisionOperator; CompareValue = compareValue; }
        public FilterCondition(UltraGridColumn column, FilterComparisionOperator comparisionOperator, object compareValue) : this(comparisionOperator, compareValue) { Column = column; }
        public UltraGridColumn Column { get; set; }
        public FilterComparisionOperator ComparisionOperator { get; set; }
        public object CompareValue { get; set; }

        /// <summary>True when the row's cell meets the condition.</summary>
        public virtual bool MeetsCriteria(UltraGridRow row)
        {
            UltraGridColumn col = Column;
            object v = row.Cells[col].Value;
            string text = v == null || v is DBNull ? string.Empty : Convert.ToString(v, CultureInfo.CurrentCulture);
            string cmp = CompareValue == null || CompareValue is DBNull ? string.Empty : Convert.ToString(CompareValue, CultureInfo.CurrentCulture);
            switch (ComparisionOperator)
            {
                case FilterComparisionOperator.Equals: return ValueList.SameValue(v, CompareValue) || string.Equals(text, cmp, StringComparison.CurrentCultureIgnoreCase);
                case FilterComparisionOperator.NotEquals: return !(ValueList.SameValue(v, CompareValue) || string.Equals(text, cmp, StringComparison.CurrentCultureIgnoreCase));
                case FilterComparisionOperator.Contains: return text.IndexOf(cmp, StringComparison.CurrentCultureIgnoreCase) >= 0;
                case FilterComparisionOperator.DoesNotContain: return text.IndexOf(cmp, StringComparison.CurrentCultureIgnoreCase) < 0;
                case FilterComparisionOperator.StartsWith: return text.StartsWith(cmp, StringComparison.CurrentCultureIgnoreCase);
                case FilterComparisionOperator.DoesNotStartWith: return !text.StartsWith(cmp, StringComparison.CurrentCultureIgnoreCase);
                case FilterComparisionOperator.EndsWith: return text.EndsWith(cmp, StringComparison.CurrentCultureIgnoreCase);
                case FilterComparisionOperator.DoesNotEndWith: return !text.EndsWith(cmp, StringComparison.CurrentCultureIgnoreCase);
                case FilterComparisionOperator.Like: return Microsoft.VisualBasic.CompilerServices.LikeOperator.LikeString(text, cmp, Microsoft.VisualBasic.CompareMethod.Text);
                case FilterComparisionOperator.NotLike: return !Microsoft.VisualBasic.CompilerServices.LikeOperator.LikeString(text, cmp, Microsoft.VisualBasic.CompareMethod.Text);
                case FilterComparisionOperator.Match: return System.Text.RegularExpressions.Regex.IsMatch(text, cmp);
            }
            int c = Compare(v, CompareValue);
            switch (ComparisionOperator)
            {
                case FilterComparisionOperator.GreaterThan: return c > 0;
                case FilterComparisionOperator.GreaterThanOrEqualTo: return c >= 0;
                case FilterComparisionOperator.LessThan: return c < 0;
                case FilterComparisionOperator.LessThanOrEqualTo: return c <= 0;
            }
            return true;
        }

        internal static int Compare(object a, object b)
        {
            bool an = a == null || a is DBNull, bn = b == null || b is DBNull;
            if (an || bn) return an == bn ? 0 : (an ? -1 : 1);
            if (a is IComparable && a.GetType() == b.GetType()) return ((IComparable)a).CompareTo(b);
            try { return Convert.ToDecimal(a).CompareTo(Convert.ToDecimal(b)); }
            catch { return string.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCulture); }
        }
    }

    public class ColumnValueFilterCondition : FilterCondition
    {
        public ColumnValueFilterCondition(UltraGridColumn column, FilterComparisionOperator comparisionOperator, object compareValue) : base(column, comparisionOperator, compareValue) { }

        private readonly IEnumerable values;
        /// <summary>Met by the rows whose cell holds one of the values (FormsBasicos's payment gateway grids).</summary>
        public ColumnValueFilterCondition(UltraGridColumn column, IEnumerable values) : base(column, FilterComparisionOperator.Equals, null) { this.values = values; }

        public override bool MeetsCriteria(UltraGridRow row)
        {
            if (values == null) return base.MeetsCriteria(row);
            object v = row.Cells[Column].Value;
            foreach (object value in values)
                if (ValueList.SameValue(v, value) || Compare(v, value) == 0) return true;
            return false;
        }
    }

    public enum FilterLogicalOperator { And, Or }

    public class FilterConditionsCollection : IEnumerable
    {
        private readonly ColumnFilter owner;
        private readonly List<FilterCondition> list = new List<FilterCondition>();
        internal FilterConditionsCollection(ColumnFilter owner) { this.owner = owner; }
        public int Count { get { return list.Count; } }
        public FilterCondition this[int index] { get { return list[index]; } }
        public FilterCondition Add(FilterCondition condition) { if (condition.Column == null) condition.Column = owner.Column; list.Add(condition); owner.Changed(); return condition; }
        public FilterCondition Add(FilterComparisionOperator op, object value) { return Add(new FilterCondition(owner.Column, op, value)); }
        public bool Contains(FilterCondition condition) { return list.Contains(condition); }
        public void Remove(FilterCondition condition) { list.Remove(condition); owner.Changed(); }
        public void Clear() { list.Clear(); owner.Changed(); }
        internal List<FilterCondition> List { get { return list; } }
        public IEnumerator GetEnumerator() { return list.GetEnumerator(); }
    }

    public class ColumnFilter
    {
        private readonly RowsCollection rows;
        internal ColumnFilter(RowsCollection rows, UltraGridColumn column)
        {
            this.rows = rows; Column = column; FilterConditions = new FilterConditionsCollection(this);
        }
        public UltraGridColumn Column { get; }
        public FilterConditionsCollection FilterConditions { get; }
        public FilterLogicalOperator LogicalOperator { get; set; }
        public void ClearFilterConditions() { FilterConditions.Clear(); }
        internal void Changed() { rows.Grid?.OnRowsChanged(); }

        internal bool Passes(UltraGridRow row)
        {
            var list = FilterConditions.List;
            if (list.Count == 0) return true;
            if (LogicalOperator == FilterLogicalOperator.Or) return list.Exists(c => c.MeetsCriteria(row));
            return list.TrueForAll(c => c.MeetsCriteria(row));
        }
    }

    public class ColumnFiltersCollection : IEnumerable
    {
        private readonly RowsCollection rows;
        private readonly Dictionary<UltraGridColumn, ColumnFilter> filters = new Dictionary<UltraGridColumn, ColumnFilter>();
        internal ColumnFiltersCollection(RowsCollection rows) { this.rows = rows; }
        public ColumnFilter this[UltraGridColumn column]
        {
            get
            {
                ColumnFilter f;
                if (!filters.TryGetValue(column, out f)) { f = new ColumnFilter(rows, column); filters[column] = f; }
                return f;
            }
        }
        public ColumnFilter this[string key] { get { return this[rows.Band.Columns[key]]; } }
        public ColumnFilter this[int index] { get { return this[rows.Band.Columns[index]]; } }
        public int Count { get { return filters.Count; } }
        public void ClearAllFilters() { foreach (var f in filters.Values) f.FilterConditions.List.Clear(); rows.Grid?.OnRowsChanged(); }
        internal IEnumerable<ColumnFilter> All { get { return filters.Values; } }
        public IEnumerator GetEnumerator() { return filters.Values.GetEnumerator(); }
    }

    public class RowsCollection : IEnumerable
    {
        private List<UltraGridRow> rows = new List<UltraGridRow>();
        private ColumnFiltersCollection columnFilters;

        internal RowsCollection(UltraGridBase grid, UltraGridBand band, UltraGridRow parentRow)
        {
            Grid = grid; Band = band; ParentRow = parentRow;
            if (parentRow != null && band != null) columnFilters = band.ColumnFilters;
        }

        internal UltraGridBase Grid { get; }
        public UltraGridBand Band { get; internal set; }
        public UltraGridRow ParentRow { get; }
        public int Count { get { return rows.Count; } }
        public UltraGridRow this[int index] { get { return rows[index]; } }
        public int IndexOf(UltraGridRow row) { return rows.IndexOf(row); }
        public int IndexOf(object listObject) { return rows.FindIndex(r => Equals(r.ListObject, listObject)); }
        public bool Contains(UltraGridRow row) { return rows.Contains(row); }
        /// <summary>Moves the row to another place in the grid's display; the data source keeps its order.</summary>
        public void Move(UltraGridRow row, int index, bool fireEvents)
        {
            if (!rows.Remove(row)) return;
            rows.Insert(Math.Max(0, Math.Min(rows.Count, index)), row);
            Grid?.OnRowsChanged();
        }
        public UltraGridRow[] All { get { return rows.ToArray(); } }
        public RowEnumerator GetEnumerator() { return new RowEnumerator(rows); }
        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
        public ColumnFiltersCollection ColumnFilters { get { return columnFilters ?? (columnFilters = new ColumnFiltersCollection(this)); } }

        /// <summary>Rows that are neither hidden nor filtered out, in order.</summary>
        internal List<UltraGridRow> Visible { get { return rows.FindAll(r => !r.Hidden && PassesFilters(r)); } }
        public int VisibleRowCount { get { return Visible.Count; } }
        public int FilteredInRowCount { get { return VisibleRowCount; } }
        public UltraGridRow GetRowAtVisibleIndex(int index) { var v = Visible; return index >= 0 && index < v.Count ? v[index] : null; }
        internal int VisibleIndexOf(UltraGridRow row) { return Visible.IndexOf(row); }
        public UltraGridRow GetRowWithListIndex(int index) { return index >= 0 && index < rows.Count ? rows[index] : null; }

        internal bool PassesFilters(UltraGridRow row)
        {
            if (columnFilters == null) return true;
            foreach (var f in columnFilters.All) if (!f.Passes(row)) return false;
            return true;
        }

        /// <summary>Makes one row per item of the list, keeping the rows of items already shown (of the same
        /// data row, for a view's rows); their child rows are read again.</summary>
        internal List<UltraGridRow> Load(IList list)
        {
            var old = new Dictionary<object, UltraGridRow>();
            foreach (var r in rows) if (r.ListObject != null && !old.ContainsKey(Key(r.ListObject))) old[Key(r.ListObject)] = r;
            var fresh = new List<UltraGridRow>();
            var added = new List<UltraGridRow>();
            if (list != null)
                foreach (object item in list)
                {
                    UltraGridRow r;
                    if (item == null || !old.TryGetValue(Key(item), out r))
                    {
                        r = new UltraGridRow(Grid, Band, item, this);
                        added.Add(r);
                    }
                    else { r.ListObject = item; r.ChildListsChanged(); }
                    fresh.Add(r);
                }
            rows = fresh;
            Sort();
            return added;
        }

        private static object Key(object item) { var v = item as System.Data.DataRowView; return v != null ? v.Row : item; }

        internal void Sort()
        {
            if (Band == null || Band.SortedColumns.Count == 0) return;
            var sorted = new List<UltraGridColumn>(Band.SortedColumns.List);
            var keyed = new List<KeyValuePair<int, UltraGridRow>>();
            for (int i = 0; i < rows.Count; i++) keyed.Add(new KeyValuePair<int, UltraGridRow>(i, rows[i]));
            keyed.Sort((a, b) =>
            {
                foreach (var c in sorted)
                {
                    int r = FilterCondition.Compare(a.Value.Cells[c].Value, b.Value.Cells[c].Value);
                    if (c.SortIndicator == SortIndicator.Descending) r = -r;
                    if (r != 0) return r;
                }
                return a.Key.CompareTo(b.Key);
            });
            rows = keyed.ConvertAll(k => k.Value);
        }

        public void Refresh(RefreshRow action)
        {
            if (action == RefreshRow.ReloadData) { Grid?.Rebind(); return; }
            foreach (var r in rows) r.Refresh(action);
        }
        /// <summary>
        /// The recursive flag is ignored: only this collection's rows are refreshed, whereas
        /// Infragistics also refreshes the descendant rows when it is true.
        /// </summary>
        public void Refresh(RefreshRow action, bool recursive) { Refresh(action); }
        public void ExpandAll(bool recursive) { foreach (var r in rows) { r.Expanded = true; if (recursive) foreach (UltraGridChildBand c in r.ChildBands) c.Rows.ExpandAll(true); } }
        /// <summary>
        /// The recursive flag is ignored: child rows keep their state, unlike ExpandAll here, which
        /// recurses, and unlike Infragistics, which collapses descendants when it is true.
        /// </summary>
        public void CollapseAll(bool recursive) { foreach (var r in rows) r.Expanded = false; }
    }
}

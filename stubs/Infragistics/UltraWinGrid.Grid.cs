// Stand-in for the Infragistics WinForms controls: UltraGrid. The rows of its data source (and under
// each expanded row its child bands' rows) are shown in a DataGridView (virtual mode) whose cells
// read and write the grid's own cells; clicks, keys, activation, edits and selection raise the
// grid's events with its rows and cells.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using Infragistics.Win;

namespace Infragistics.Win.UltraWinGrid
{
    public class RowScrollRegion
    {
        private readonly UltraGrid grid;
        internal RowScrollRegion(UltraGrid grid) { this.grid = grid; }
        public UltraGridRow FirstRow
        {
            get { int i = grid.View.FirstDisplayedScrollingRowIndex; return i < 0 ? null : grid.ViewRow(i); }
            set { int i = grid.ViewIndexOf(value); if (i >= 0) grid.View.FirstDisplayedScrollingRowIndex = i; }
        }
        public int VisibleRowCount { get { return grid.View.DisplayedRowCount(false); } }
        public void ScrollRowIntoView(UltraGridRow row) { FirstRow = row; }
        public void Scroll(RowScrollAction action)
        {
            DataGridView v = grid.View;
            if (v.RowCount == 0) return;
            int first = Math.Max(0, v.FirstDisplayedScrollingRowIndex), page = Math.Max(1, v.DisplayedRowCount(false));
            int target = first;
            switch (action)
            {
                case RowScrollAction.LineDown: target = first + 1; break;
                case RowScrollAction.LineUp: target = first - 1; break;
                case RowScrollAction.PageDown: target = first + page; break;
                case RowScrollAction.PageUp: target = first - page; break;
                case RowScrollAction.Top: case RowScrollAction.First: target = 0; break;
                case RowScrollAction.Bottom: case RowScrollAction.Last: case RowScrollAction.LastRow: case RowScrollAction.LastRowInGrid: target = v.RowCount - 1; break;
            }
            v.FirstDisplayedScrollingRowIndex = Math.Max(0, Math.Min(v.RowCount - 1, target));
        }
    }

    public class RowScrollRegionsCollection
    {
        private readonly RowScrollRegion region;
        internal RowScrollRegionsCollection(RowScrollRegion region) { this.region = region; }
        /// <summary>
        /// Always reports one region and returns it whatever the index, where the library's grid
        /// can be split into several row scroll regions.
        /// </summary>
        public int Count { get { return 1; } }
        public RowScrollRegion this[int index] { get { return region; } }
    }

    public class UltraGrid : UltraGridBase, IEditorOwnerControl
    {
        private readonly DataGridView view;
        private List<UltraGridRow> shown = new List<UltraGridRow>();
        private List<UltraGridColumn> shownColumns = new List<UltraGridColumn>();
        private UltraGridCell activeCell;
        private bool syncing, keyDown, gridKey, enteringEdit;
        private readonly RowScrollRegion scrollRegion;

        public UltraGrid()
        {
            // This view always selects whole rows, where the library can also select single cells
            // and columns.
            view = new GridView
            {
                EditingKey = OnEditingKey,
                EditBegun = () => { if (enteringEdit && view.IsCurrentCellInEditMode) OnAfterEnterEditMode(); enteringEdit = false; },
                Dock = DockStyle.Fill,
                VirtualMode = true,
                AllowUserToAddRows = false,
                AllowUserToDeleteRows = false,
                AutoGenerateColumns = false,
                RowHeadersWidth = 24,
                SelectionMode = DataGridViewSelectionMode.FullRowSelect,
                BackgroundColor = SystemColors.Window,
            };
            Controls.Add(view);
            scrollRegion = new RowScrollRegion(this);
            RowScrollRegions = new RowScrollRegionsCollection(scrollRegion);
            view.CellValueNeeded += (s, e) => { var c = ViewCell(e.RowIndex, e.ColumnIndex); if (c != null) e.Value = view.Columns[e.ColumnIndex] is DataGridViewImageColumn ? c.Value as Image : c.Column.DataType == typeof(bool) ? c.Value : c.Text; };
            view.CellValuePushed += OnCellValuePushed;
            view.CellFormatting += OnCellFormatting;
            view.CurrentCellChanged += OnCurrentCellChanged;
            view.CellBeginEdit += OnCellBeginEdit;
            view.CellEndEdit += (s, e) => OnAfterExitEditMode();
            view.CellValidating += OnCellValidating;
            view.CurrentCellDirtyStateChanged += (s, e) => { if (view.IsCurrentCellDirty && activeCell != null) OnCellChange(new CellEventArgs(activeCell)); };
            view.CellClick += (s, e) => { var c = ViewCell(e.RowIndex, e.ColumnIndex); if (c != null) OnClickCell(new ClickCellEventArgs(c)); };
            view.CellContentClick += (s, e) => { var c = ViewCell(e.RowIndex, e.ColumnIndex); if (c != null && c.Column.Style == ColumnStyle.Button) OnClickCellButton(new CellEventArgs(c)); };
            view.CellDoubleClick += OnViewDoubleClick;
            view.SelectionChanged += OnViewSelectionChanged;
            view.ColumnHeaderMouseClick += OnHeaderClick;
            view.DataError += (s, e) => { e.ThrowException = false; };
            // A key whose KeyDown puts a cell into edit mode (Space adding a line) is the grid's: its character isn't typed into the cell.
            view.KeyDown += (s, e) => { keyDown = true; try { OnKeyDown(e); } finally { keyDown = false; } };
            view.EditingControlShowing += (s, e) =>
            {
                e.Control.KeyDown -= OnEditingKeyDown; e.Control.KeyDown += OnEditingKeyDown;
                e.Control.KeyPress -= OnEditingKeyPress; e.Control.KeyPress += OnEditingKeyPress;
            };
            view.KeyPress += (s, e) => OnKeyPress(e);
            view.KeyUp += (s, e) => OnKeyUp(e);
            view.MouseDown += (s, e) => OnMouseDown(e);
            // A touch on the current cell changes no cell of the view: it activates its row again when that row isn't the active one.
            view.MouseDown += (s, e) => { var h = view.HitTest(e.X, e.Y); if (view.CurrentCell != null && h.RowIndex == view.CurrentCell.RowIndex && h.ColumnIndex == view.CurrentCell.ColumnIndex && ActiveRow != ViewRow(h.RowIndex)) OnCurrentCellChanged(s, e); };
            view.MouseUp += (s, e) => OnMouseUp(e);
            view.MouseClick += (s, e) => OnMouseClick(e);
            view.MouseDoubleClick += (s, e) => OnMouseDoubleClick(e);
            view.Click += (s, e) => OnClick(e);
            view.DoubleClick += (s, e) => OnDoubleClick(e);
            view.Enter += (s, e) => OnEnter(e);
            view.Leave += (s, e) => OnLeave(e);
        }

        internal DataGridView View { get { return view; } }
        /// <summary>
        /// Only stored: this stub draws with the DataGridView's own look whatever the value, while
        /// the library follows the system theme when it is true.
        /// </summary>
        public bool SupportThemes { get; set; } = true;
        internal void AutoSizeRow(UltraGridRow row) { int i = shown.IndexOf(row); if (i >= 0) view.AutoResizeRow(i); }
        internal UltraGridRow RowAt(System.Drawing.Point p) { var hit = view.HitTest(p.X, p.Y); return ViewRow(hit.RowIndex); }
        public RowScrollRegion ActiveRowScrollRegion { get { return scrollRegion; } }
        public RowScrollRegionsCollection RowScrollRegions { get; }
        public ColScrollRegion ActiveColScrollRegion { get { return DisplayLayout.ColScrollRegions[0]; } }

        public event CancelEventHandler BeforeRowDeactivate;
        public event EventHandler AfterRowActivate;
        public event EventHandler AfterCellActivate;
        public event CancelEventHandler BeforeCellActivate;
        public event BeforeCellUpdateEventHandler BeforeCellUpdate;
        public event CellEventHandler AfterCellUpdate;
        public event CellEventHandler CellChange;
        public event ClickCellEventHandler ClickCell;
        public event CellEventHandler ClickCellButton;
        public event DoubleClickRowEventHandler DoubleClickRow;
        public event DoubleClickCellEventHandler DoubleClickCell;
        public event AfterSelectChangeEventHandler AfterSelectChange;
        /// <summary>
        /// No code here raises BeforeSelectChange, AfterRowExpanded, AfterRowCollapsed,
        /// BeforeSummaryDialog or BeforeColumnChooserDisplayed, and only this class can raise these
        /// field-like events, so their handlers never run; the library raises each one when
        /// selection is about to change, a row expands or collapses, or that dialog opens.
        /// </summary>
        public event BeforeSelectChangeEventHandler BeforeSelectChange;
        public event BeforeRowsDeletedEventHandler BeforeRowsDeleted;
        public event EventHandler AfterRowsDeleted;
        public event CancelEventHandler BeforeEnterEditMode;
        public event EventHandler AfterEnterEditMode;
        public event BeforeExitEditModeEventHandler BeforeExitEditMode;
        public event EventHandler AfterExitEditMode;
        public event BeforeUltraGridPerformActionEventHandler BeforePerformAction;
        public event CancelableCellEventHandler BeforeCellListDropDown;
        public event RowEventHandler AfterRowExpanded;
        public event RowEventHandler AfterRowCollapsed;
        public event RowEventHandler AfterRowUpdate;
        public event RowEventHandler AfterRowInsert;
        public event BandEventHandler AfterSortChange;
        public event BeforeSummaryDialogEventHandler BeforeSummaryDialog;
        public event BeforeColumnChooserDisplayedEventHandler BeforeColumnChooserDisplayed;

        protected override void OnBeforeRowDeactivate(CancelEventArgs e) { BeforeRowDeactivate?.Invoke(this, e); }
        protected override void OnAfterRowActivate() { AfterRowActivate?.Invoke(this, EventArgs.Empty); }
        protected virtual void OnAfterCellActivate() { AfterCellActivate?.Invoke(this, EventArgs.Empty); }
        protected virtual void OnBeforeCellUpdate(BeforeCellUpdateEventArgs e) { BeforeCellUpdate?.Invoke(this, e); }
        protected virtual void OnAfterCellUpdate(CellEventArgs e) { AfterCellUpdate?.Invoke(this, e); }
        protected virtual void OnCellChange(CellEventArgs e) { CellChange?.Invoke(this, e); }
        protected virtual void OnClickCell(ClickCellEventArgs e) { ClickCell?.Invoke(this, e); }
        protected virtual void OnClickCellButton(CellEventArgs e) { ClickCellButton?.Invoke(this, e); }
        protected virtual void OnDoubleClickRow(DoubleClickRowEventArgs e) { DoubleClickRow?.Invoke(this, e); }
        protected virtual void OnDoubleClickCell(DoubleClickCellEventArgs e) { DoubleClickCell?.Invoke(this, e); }
        protected virtual void OnAfterSelectChange(AfterSelectChangeEventArgs e) { AfterSelectChange?.Invoke(this, e); }
        protected virtual void OnBeforeRowsDeleted(BeforeRowsDeletedEventArgs e) { BeforeRowsDeleted?.Invoke(this, e); }
        protected virtual void OnBeforeEnterEditMode(CancelEventArgs e) { BeforeEnterEditMode?.Invoke(this, e); }
        protected virtual void OnAfterEnterEditMode() { AfterEnterEditMode?.Invoke(this, EventArgs.Empty); }
        protected virtual void OnBeforeExitEditMode(BeforeExitEditModeEventArgs e) { BeforeExitEditMode?.Invoke(this, e); }
        protected virtual void OnAfterExitEditMode() { AfterExitEditMode?.Invoke(this, EventArgs.Empty); }
        protected virtual void OnBeforePerformAction(BeforeUltraGridPerformActionEventArgs e) { BeforePerformAction?.Invoke(this, e); }
        protected virtual void OnBeforeCellListDropDown(CancelableCellEventArgs e) { BeforeCellListDropDown?.Invoke(this, e); }
        protected virtual void OnAfterSortChange(BandEventArgs e) { AfterSortChange?.Invoke(this, e); }

        public override bool IsInEditMode { get { return view.IsCurrentCellInEditMode; } }

        public override UltraGridCell ActiveCell
        {
            get { return activeCell; }
            set
            {
                if (value == activeCell) return;
                if (value != null && value.Row != ActiveRow) { ActiveRow = value.Row; if (ActiveRow != value.Row) return; }
                activeCell = value;
                SyncCurrentCell();
                if (activeCell != null) OnAfterCellActivate();
            }
        }

        internal override void OnActiveRowChanged()
        {
            if (activeCell != null && activeCell.Row != ActiveRow) activeCell = null;
            SyncCurrentCell();
        }

        private void SyncCurrentCell()
        {
            if (syncing) return;
            int r = ViewIndexOf(ActiveRow);
            if (r < 0 || view.ColumnCount == 0) return;
            int c = activeCell != null ? shownColumns.IndexOf(activeCell.Column) : (view.CurrentCell != null ? view.CurrentCell.ColumnIndex : FirstVisibleColumn());
            if (c < 0) c = FirstVisibleColumn();
            if (c < 0) return;
            syncing = true;
            try { view.CurrentCell = view[c, r]; } catch (InvalidOperationException) { } finally { syncing = false; }
        }

        private int FirstVisibleColumn()
        {
            for (int i = 0; i < view.ColumnCount; i++) if (view.Columns[i].Visible) return i;
            return -1;
        }

        /// <summary>Scrolls the view so the column's cells show.</summary>
        internal void ScrollColumnIntoView(UltraGridColumn column)
        {
            int c = shownColumns.IndexOf(column);
            if (c >= 0 && c < view.ColumnCount && view.Columns[c].Visible && !view.Columns[c].Frozen)
                try { view.FirstDisplayedScrollingColumnIndex = c; } catch (InvalidOperationException) { }
        }
        /// <summary>The text box of the cell being edited, if the view shows one.</summary>
        internal TextBoxBase EditingTextBox { get { return view.EditingControl as TextBoxBase; } }
        /// <summary>The bounds of the cell being edited, in the grid.</summary>
        internal Rectangle EditingCellBounds
        {
            get { var c = view.CurrentCell; var r = c == null ? Rectangle.Empty : view.GetCellDisplayRectangle(c.ColumnIndex, c.RowIndex, false); r.Offset(view.Location); return r; }
        }

        // What the editor of the column whose cell edits does for that cell: its text box's text and selection.
        bool IEditorOwnerControl.SupportsDropDown { get { return false; } }
        bool IEditorOwnerControl.IsDroppedDown { get { return false; } }
        void IEditorOwnerControl.ShowDropDown(bool show) { }
        bool IEditorOwnerControl.IsInEditMode { get { return IsInEditMode; } }
        object IEditorOwnerControl.Value
        {
            get { var b = EditingTextBox; return b == null ? activeCell?.Value : b.Text.Length == 0 ? DBNull.Value : (object)b.Text; }
            set { var b = EditingTextBox; if (b != null) b.Text = Convert.ToString(value); else if (activeCell != null) activeCell.Value = value; }
        }
        string IEditorOwnerControl.EditText { get { return EditingTextBox?.Text ?? activeCell?.Text; } }
        int IEditorOwnerControl.SelectionStart { get { return EditingTextBox?.SelectionStart ?? 0; } set { var b = EditingTextBox; if (b != null) b.SelectionStart = Math.Min(value, b.TextLength); } }
        int IEditorOwnerControl.SelectionLength { get { return EditingTextBox?.SelectionLength ?? 0; } set { var b = EditingTextBox; if (b != null) b.SelectionLength = Math.Min(value, b.TextLength - b.SelectionStart); } }
        void IEditorOwnerControl.SelectAll() { EditingTextBox?.SelectAll(); }
        bool IEditorOwnerControl.ExitEditMode(bool forceExit, bool applyChanges) { return !IsInEditMode || view.EndEdit(); }
        internal UltraGridRow ViewRow(int index) { return index >= 0 && index < shown.Count ? shown[index] : null; }
        internal int ViewIndexOf(UltraGridRow row) { return row == null ? -1 : shown.IndexOf(row); }
        /// <summary>The cell shown at a point of the grid, if any.</summary>
        internal UltraGridCell CellAt(System.Drawing.Point point)
        {
            var hit = view.HitTest(point.X, point.Y);
            return ViewCell(hit.RowIndex, hit.ColumnIndex);
        }

        /// <summary>Stops and restarts the grid's painting around a batch of changes.</summary>
        public void BeginUpdate() { view.SuspendLayout(); SuspendLayout(); }
        /// <summary>
        /// BeginUpdate and EndUpdate only suspend and resume layout, and WinForms keeps painting
        /// while layout is suspended, so unlike the library this pair does not stop the grid from
        /// repainting during the batch.
        /// </summary>
        public void EndUpdate() { ResumeLayout(); view.ResumeLayout(); view.Invalidate(); }

        private UltraGridCell ViewCell(int row, int column)
        {
            UltraGridRow r = ViewRow(row);
            if (r == null || column < 0 || column >= shownColumns.Count) return null;
            // Child rows get no column headers of their own: they fill the root band's view
            // columns, where the library draws each child band with its own headers.
            if (r.Band == Rows.Band) return r.Cells[shownColumns[column]];
            // A child band's row shows its own visible columns in header order, one in each visible column.
            var own = r.Band.Columns.InDisplayOrder().FindAll(c => !c.IsChaptered && !c.Hidden);
            int k = shownColumns.GetRange(0, column).FindAll(c => !c.Hidden).Count;
            return shownColumns[column].Hidden || k >= own.Count ? null : r.Cells[own[k]];
        }

        /// <summary>The rows given and, under each expanded one, the visible rows of its shown child bands.</summary>
        private static void AddShown(List<UltraGridRow> list, List<UltraGridRow> rows)
        {
            foreach (UltraGridRow r in rows)
            {
                list.Add(r);
                if (r.Expanded) foreach (UltraGridChildBand b in r.ChildBands) if (!b.Band.Hidden) AddShown(list, b.Rows.Visible);
            }
        }

        /// <summary>Shows the visible rows of the root band (with their expanded child rows), with its visible columns in header order.</summary>
        internal override void OnRowsChanged()
        {
            UltraGridBand band = Rows.Band;
            var columns = band == null ? new List<UltraGridColumn>() : band.Columns.InDisplayOrder().FindAll(c => !c.IsChaptered);
            bool sameColumns = columns.Count == shownColumns.Count && columns.TrueForAll(c => shownColumns.IndexOf(c) == columns.IndexOf(c));
            syncing = true;
            try
            {
                if (!sameColumns)
                {
                    view.Columns.Clear();
                    shownColumns = columns;
                    foreach (UltraGridColumn c in columns)
                    {
                        DataGridViewColumn vc;
                        if (c.DataType == typeof(bool)) vc = new DataGridViewCheckBoxColumn();
                        else if (c.Style == ColumnStyle.Button) vc = new DataGridViewButtonColumn();
                        else if (c.Style == ColumnStyle.Image || c.DataType == typeof(byte[]) || typeof(Image).IsAssignableFrom(c.DataType)) vc = new DataGridViewImageColumn();
                        else vc = new DataGridViewTextBoxColumn();
                        vc.Name = c.Key;
                        view.Columns.Add(vc);
                    }
                }
                for (int i = 0; i < shownColumns.Count; i++)
                {
                    UltraGridColumn c = shownColumns[i];
                    DataGridViewColumn vc = view.Columns[i];
                    vc.HeaderText = c.Header.Caption;
                    vc.Visible = !c.Hidden;
                    vc.Width = Math.Max(c.Width, 5);
                    vc.ReadOnly = !(c.CellActivation == Activation.AllowEdit);
                    vc.SortMode = DataGridViewColumnSortMode.Programmatic;
                    vc.HeaderCell.SortGlyphDirection = c.SortIndicator == SortIndicator.Ascending ? SortOrder.Ascending : c.SortIndicator == SortIndicator.Descending ? SortOrder.Descending : SortOrder.None;
                }
                view.ColumnHeadersVisible = band == null || band.ColHeadersVisible;
                view.RowHeadersVisible = DisplayLayout.Override.RowSelectors != DefaultableBoolean.False;
                view.MultiSelect = DisplayLayout.Override.SelectTypeRow != SelectType.Single && DisplayLayout.Override.SelectTypeRow != SelectType.SingleAutoDrag;
                Color back = DisplayLayout.Appearance.BackColor;
                if (!back.IsEmpty) view.BackgroundColor = back;
                shown = new List<UltraGridRow>();
                if (band != null && !band.Hidden) AddShown(shown, Rows.Visible);
                // A row is as tall as the largest font of its shown cells needs (22 px fit the grid's own font).
                Font rowFont = DisplayLayout.Override.RowAppearance.GetFont(view.Font);
                foreach (UltraGridColumn c in shownColumns) if (!c.Hidden) view.RowTemplate.Height = Math.Max(view.RowTemplate.Height, c.CellAppearance.GetFont(rowFont).Height + 9);
                view.RowCount = 0;
                view.RowCount = shown.Count;
                foreach (UltraGridRow r in Selected.Rows) { int i = shown.IndexOf(r); if (i >= 0) view.Rows[i].Selected = true; }
            }
            finally { syncing = false; }
            SyncCurrentCell();
            view.Invalidate();
        }

        internal override void InvalidateRow(UltraGridRow row)
        {
            int i = ViewIndexOf(row);
            if (i >= 0 && i < view.RowCount) view.InvalidateRow(i);
        }

        private void OnCellFormatting(object sender, DataGridViewCellFormattingEventArgs e)
        {
            UltraGridRow r = ViewRow(e.RowIndex);
            UltraGridCell c = ViewCell(e.RowIndex, e.ColumnIndex);
            if (c == null) return;
            UltraGridOverride o = DisplayLayout.Override;
            AppearanceBase rowLook = e.RowIndex % 2 == 1 && !o.RowAlternateAppearance.BackColor.IsEmpty ? o.RowAlternateAppearance : o.RowAppearance;
            ApplyStyle(e.CellStyle, rowLook);
            ApplyStyle(e.CellStyle, c.Column.CellAppearance);
            if (r.HasAppearance) ApplyStyle(e.CellStyle, r.Appearance);
            if (c.HasAppearance) ApplyStyle(e.CellStyle, c.Appearance);
            if (r == ActiveRow && !o.ActiveRowAppearance.BackColor.IsEmpty) { e.CellStyle.SelectionBackColor = o.ActiveRowAppearance.BackColor; }
            if (r == ActiveRow && !o.ActiveRowAppearance.ForeColor.IsEmpty) { e.CellStyle.SelectionForeColor = o.ActiveRowAppearance.ForeColor; }
        }

        private static void ApplyStyle(DataGridViewCellStyle style, AppearanceBase look)
        {
            if (look == null) return;
            if (!look.BackColor.IsEmpty) style.BackColor = look.BackColor;
            if (!look.ForeColor.IsEmpty) style.ForeColor = look.ForeColor;
            if (look.FontData.Bold != DefaultableBoolean.Default || !string.IsNullOrEmpty(look.FontData.Name) || look.FontData.SizeInPoints > 0)
                style.Font = look.GetFont(style.Font);
            if (look.TextHAlign == HAlign.Right) style.Alignment = DataGridViewContentAlignment.MiddleRight;
            else if (look.TextHAlign == HAlign.Center) style.Alignment = DataGridViewContentAlignment.MiddleCenter;
            else if (look.TextHAlign == HAlign.Left) style.Alignment = DataGridViewContentAlignment.MiddleLeft;
        }

        private void OnCellValuePushed(object sender, DataGridViewCellValueEventArgs e)
        {
            UltraGridCell c = ViewCell(e.RowIndex, e.ColumnIndex);
            if (c == null) return;
            object v = e.Value;
            IValueList list = c.Column.ValueList as IValueList;
            if (list != null && v is string)
            {
                int i = -1;
                object found = list.GetValue((string)v, ref i);
                if (i >= 0) v = found;
            }
            if (v is string && string.IsNullOrEmpty((string)v) && c.Column.DataType != typeof(string)) v = DBNull.Value;
            var before = new BeforeCellUpdateEventArgs(c, v);
            OnBeforeCellUpdate(before);
            if (before.Cancel) return;
            try { c.Value = v; }
            catch (Exception ex) when (ex is FormatException || ex is InvalidCastException || ex is ArgumentException || ex is OverflowException) { return; }
            OnAfterCellUpdate(new CellEventArgs(c));
        }

        private void OnCurrentCellChanged(object sender, EventArgs e)
        {
            if (syncing || view.CurrentCell == null) return;
            UltraGridRow r = ViewRow(view.CurrentCell.RowIndex);
            syncing = true;
            try { ActiveRow = r; }
            finally { syncing = false; }
            if (ActiveRow != r) { SyncCurrentCell(); return; }
            UltraGridCell c = ViewCell(view.CurrentCell.RowIndex, view.CurrentCell.ColumnIndex);
            if (c != activeCell) { activeCell = c; if (c != null) OnAfterCellActivate(); }
        }

        /// <summary>A key typed in a cell being edited raises the grid's KeyDown, as on the control; true when the grid took it.</summary>
        private bool OnEditingKey(Keys keyData)
        {
            var e = new KeyEventArgs(keyData);
            OnKeyDown(e);
            return e.Handled;
        }

        /// <summary>
        /// The view: a key typed in its editing control is previewed by the form (the view keeps it from its parents'
        /// key preview), then goes to the grid's KeyDown, before the view's own keys (Enter, Tab, Escape, arrows) take it.
        /// </summary>
        private sealed class GridView : DataGridView
        {
            internal Func<Keys, bool> EditingKey;
            internal Action EditBegun;
            /// <summary>A cell that enters edit mode raises AfterEnterEditMode once its editing control holds its text, before a key that began the edit types into it.</summary>
            public override bool BeginEdit(bool selectAll)
            {
                bool ok = base.BeginEdit(selectAll);
                EditBegun();
                return ok;
            }
            protected override bool ProcessCmdKey(ref Message msg, Keys keyData)
            {
                if ((msg.Msg == 0x100 || msg.Msg == 0x104) && EditingControl != null && EditingControl.ContainsFocus && (((UltraGrid)Parent).ProcessKeyPreview(ref msg) || EditingKey(keyData))) return true;
                return base.ProcessCmdKey(ref msg, keyData);
            }
        }

        private void OnEditingKeyDown(object sender, KeyEventArgs e) { gridKey = false; }
        private void OnEditingKeyPress(object sender, KeyPressEventArgs e) { if (gridKey) e.Handled = true; gridKey = false; }

        private void OnCellBeginEdit(object sender, DataGridViewCellCancelEventArgs e)
        {
            UltraGridCell c = ViewCell(e.RowIndex, e.ColumnIndex);
            if (c == null || !c.CanEnterEditMode) { e.Cancel = true; return; }
            var args = new CancelEventArgs();
            OnBeforeEnterEditMode(args);
            if (args.Cancel) { e.Cancel = true; return; }
            gridKey = keyDown;
            if (!(c.Column.Editor.Owner is Control) || c.Column.Editor.Owner is UltraGrid) c.Column.Editor.Owner = this;
            enteringEdit = true;
        }

        private void OnCellValidating(object sender, DataGridViewCellValidatingEventArgs e)
        {
            if (!view.IsCurrentCellInEditMode) return;
            var args = new BeforeExitEditModeEventArgs(false, false);
            OnBeforeExitEditMode(args);
            if (args.Cancel) e.Cancel = true;
        }

        private void OnViewDoubleClick(object sender, DataGridViewCellEventArgs e)
        {
            UltraGridRow r = ViewRow(e.RowIndex);
            if (r == null) return;
            UltraGridCell c = ViewCell(e.RowIndex, e.ColumnIndex);
            if (c != null) OnDoubleClickCell(new DoubleClickCellEventArgs(c));
            OnDoubleClickRow(new DoubleClickRowEventArgs(r));
        }

        private void OnViewSelectionChanged(object sender, EventArgs e)
        {
            if (syncing) return;
            syncing = true;
            try
            {
                Selected.Rows.Prune(r => true);
                foreach (DataGridViewRow vr in view.SelectedRows) { UltraGridRow r = ViewRow(vr.Index); if (r != null && !Selected.Rows.Contains(r)) Selected.Rows.Set(r, true); }
            }
            finally { syncing = false; }
            OnAfterSelectChange(new AfterSelectChangeEventArgs(typeof(UltraGridRow)));
        }

        internal override void OnSelectionChanged()
        {
            if (syncing) return;
            syncing = true;
            try
            {
                for (int i = 0; i < view.RowCount && i < shown.Count; i++) view.Rows[i].Selected = Selected.Rows.Contains(shown[i]);
            }
            finally { syncing = false; }
            OnAfterSelectChange(new AfterSelectChangeEventArgs(typeof(UltraGridRow)));
        }

        private void OnHeaderClick(object sender, DataGridViewCellMouseEventArgs e)
        {
            HeaderClickAction action = DisplayLayout.Override.HeaderClickAction;
            if (e.ColumnIndex < 0 || e.ColumnIndex >= shownColumns.Count) return;
            if (action != HeaderClickAction.SortSingle && action != HeaderClickAction.SortMulti) return;
            UltraGridColumn c = shownColumns[e.ColumnIndex];
            bool descending = c.SortIndicator == SortIndicator.Ascending;
            if (action == HeaderClickAction.SortSingle || (ModifierKeys & Keys.Control) == 0) foreach (UltraGridColumn o in c.Band.SortedColumns) if (o != c) o.SortIndicator = SortIndicator.None;
            if (action == HeaderClickAction.SortSingle || (ModifierKeys & Keys.Control) == 0) c.Band.SortedColumns.List.Clear();
            c.Band.SortedColumns.Add(c, descending);
        }

        internal override void OnSortChanged(UltraGridBand band)
        {
            base.OnSortChanged(band);
            OnAfterSortChange(new BandEventArgs(band));
        }

        internal override bool DeleteRows(UltraGridRow[] rows, bool displayPrompt)
        {
            if (rows.Length == 0) return false;
            if (rows[0].Band.Setting(o => o.AllowDelete, DefaultableBoolean.Default) == DefaultableBoolean.False) return false;
            var args = new BeforeRowsDeletedEventArgs(rows, displayPrompt);
            OnBeforeRowsDeleted(args);
            if (args.Cancel) return false;
            if (args.DisplayPromptMsg && MessageBox.Show(this, "Delete " + rows.Length + " row(s)?", Text, MessageBoxButtons.YesNo) != DialogResult.Yes) return false;
            foreach (UltraGridRow r in rows)
            {
                var owner = r.ParentCollection;
                System.Collections.IList list = owner == Rows ? (System.Collections.IList)ListBindingHelper.GetList(DataSource, DataMember) : (r.ParentRow != null ? r.Band.ParentColumn?.Descriptor?.GetValue(r.ParentRow.ListObject) as System.Collections.IList : null);
                if (r.ListObject is System.Data.DataRowView) ((System.Data.DataRowView)r.ListObject).Delete();
                else if (list != null) list.Remove(r.ListObject);
            }
            AfterRowsDeleted?.Invoke(this, EventArgs.Empty);
            return true;
        }

        public void DeleteSelectedRows() { DeleteSelectedRows(true); }
        public void DeleteSelectedRows(bool displayPrompt) { DeleteRows(Selected.Rows.All, displayPrompt); }

        /// <summary>Carries out one of the keyboard actions, unless BeforePerformAction cancels it.</summary>
        public bool PerformAction(UltraGridAction action) { return PerformAction(action, false, false); }
        /// <summary>
        /// Only the actions in the switch below do anything; any other UltraGridAction returns
        /// false with nothing done, whereas the library carries out each of them.
        /// </summary>
        public bool PerformAction(UltraGridAction action, bool shift, bool control)
        {
            var args = new BeforeUltraGridPerformActionEventArgs(action);
            OnBeforePerformAction(args);
            if (args.Cancel) return false;
            int row = ViewIndexOf(ActiveRow);
            int col = activeCell == null ? FirstVisibleColumn() : shownColumns.IndexOf(activeCell.Column);
            switch (action)
            {
                case UltraGridAction.EnterEditMode:
                    if (activeCell == null && ActiveRow != null && col >= 0) ActiveCell = ActiveRow.Cells[shownColumns[col]];
                    return view.BeginEdit(true);
                case UltraGridAction.ExitEditMode:
                case UltraGridAction.DeactivateCell:
                    bool ok = view.EndEdit();
                    if (action == UltraGridAction.DeactivateCell) activeCell = null;
                    return ok;
                case UltraGridAction.CommitRow:
                    view.EndEdit();
                    if (ActiveRow != null) ActiveRow.Update();
                    if (ActiveRow != null) AfterRowUpdate?.Invoke(this, new RowEventArgs(ActiveRow));
                    return true;
                case UltraGridAction.UndoRow:
                    view.CancelEdit();
                    ActiveRow?.CancelUpdate();
                    return true;
                case UltraGridAction.FirstCellInGrid: return MoveTo(0, FirstVisibleColumn());
                case UltraGridAction.BelowCell: case UltraGridAction.BelowRow: return MoveTo(row + 1, col);
                case UltraGridAction.AboveCell: case UltraGridAction.AboveRow: return MoveTo(row - 1, col);
                case UltraGridAction.NextCell: case UltraGridAction.NextCellByTabAcrossRows: return MoveBy(row, col, +1);
                case UltraGridAction.PrevCellByTabAcrossRows: return MoveBy(row, col, -1);
                case UltraGridAction.DeleteRows: case UltraGridAction.DeleteSelectedRows:
                    return DeleteRows(Selected.Rows.Count > 0 ? Selected.Rows.All : (ActiveRow == null ? new UltraGridRow[0] : new[] { ActiveRow }), true);
                case UltraGridAction.AddNewRow:
                    var list = ListBindingHelper.GetList(DataSource, DataMember) as IBindingList;
                    if (list == null || !list.AllowNew) return false;
                    object item = list.AddNew();
                    int i = Rows.IndexOf(item);
                    if (i >= 0) { Rows[i].IsAddRow = true; ActiveRow = Rows[i]; AfterRowInsert?.Invoke(this, new RowEventArgs(Rows[i])); }
                    return true;
            }
            return false;
        }

        private bool MoveTo(int row, int col)
        {
            if (row < 0 || row >= shown.Count || col < 0) return false;
            ActiveCell = ViewCell(row, col);
            return true;
        }

        private bool MoveBy(int row, int col, int step)
        {
            if (row < 0) return MoveTo(0, FirstVisibleColumn());
            int c = col;
            do
            {
                c += step;
                if (c >= shownColumns.Count) { c = 0; row++; }
                if (c < 0) { c = shownColumns.Count - 1; row--; }
                if (row < 0 || row >= shown.Count) return false;
            } while (!view.Columns[c].Visible);
            return MoveTo(row, c);
        }

        public void Refresh(RefreshRow action) { Rows.Refresh(action); }
        public override void Refresh() { view.Invalidate(); base.Refresh(); }
    }

    /// <summary>
    /// Nothing is drawn: this stub adds no page printing, so the Grid, PrintColorStyle and Header
    /// set here go unused, whereas the library's print document prints the grid's rows with that
    /// header.
    /// </summary>
    public class UltraGridPrintDocument : System.Drawing.Printing.PrintDocument
    {
        public UltraGridPrintDocument() { }
        public UltraGridPrintDocument(IContainer container) { container?.Add(this); }
        public UltraGrid Grid { get; set; }
        public ColorRenderMode PrintColorStyle { get; set; }
        public PrintHeader Header { get; } = new PrintHeader();
    }

    /// <summary>The page header the print document is given (text, border, margins).</summary>
    public class PrintHeader
    {
        public string TextLeft { get; set; }
        public string TextCenter { get; set; }
        public UIElementBorderStyle BorderStyle { get; set; }
        public System.Drawing.Printing.Margins Margins { get; } = new System.Drawing.Printing.Margins(0, 0, 0, 0);
    }
    /// <summary>A grid's element: the element under a point carries the grid cell shown there.</summary>
    public class GridUIElement : Infragistics.Win.UIElement
    {
        private readonly UltraGrid grid;
        internal GridUIElement(UltraGrid grid) { this.grid = grid; if (grid != null) Rect = grid.ClientRectangle; }
        /// <summary>
        /// The element that carries the cell gets the whole grid's rectangle, not the cell's,
        /// unlike the library, where the element found is bounded by the cell itself.
        /// </summary>
        public override Infragistics.Win.UIElement ElementFromPoint(System.Drawing.Point point)
        {
            if (grid == null || !Rect.Contains(point)) return null;
            var cell = grid.CellAt(point);
            return cell == null ? this : new Infragistics.Win.UIElement { Rect = Rect, Context = cell };
        }
        /// <summary>The element at a point carries the row shown there as its context.</summary>
        public override Infragistics.Win.UIElement ElementFromPoint(System.Drawing.Point point, Infragistics.Win.UIElementInputType inputType)
        {
            return new Infragistics.Win.UIElement { Context = grid?.RowAt(point), Rect = Rect };
        }
    }
}

namespace Infragistics.Win.UltraWinGrid.ExcelExport
{
    /// <summary>Writes a grid's visible rows and columns to a file (tab-separated text the spreadsheet opens).</summary>
    public class UltraGridExcelExporter : Component
    {
        public UltraGridExcelExporter() { }
        public UltraGridExcelExporter(IContainer container) { container?.Add(this); }

        /// <summary>
        /// Only the root band's visible rows and its visible columns in header order are written,
        /// as plain text whatever the file name's extension; the library writes an Excel workbook
        /// that also holds child bands and cell formatting.
        /// </summary>
        public void Export(UltraGrid grid, string fileName)
        {
            using (var w = new System.IO.StreamWriter(fileName, false, System.Text.Encoding.UTF8))
            {
                var band = grid.Rows.Band;
                if (band == null) return;
                var columns = band.Columns.InDisplayOrder().FindAll(c => !c.Hidden && !c.IsChaptered);
                w.WriteLine(string.Join("\t", columns.ConvertAll(c => c.Header.Caption).ToArray()));
                foreach (UltraGridRow r in grid.Rows.Visible)
                    w.WriteLine(string.Join("\t", columns.ConvertAll(c => r.Cells[c].Text.Replace('\t', ' ').Replace("\r", " ").Replace("\n", " ")).ToArray()));
            }
        }
    }

    /// <summary>A column about to be exported: its grid column and the spreadsheet number format it takes.</summary>
    public class InitializeColumnEventArgs : EventArgs
    {
        public InitializeColumnEventArgs(UltraGridColumn column) { Column = column; }
        public UltraGridColumn Column { get; }
        /// <summary>
        /// This exporter raises no event with these arguments, so a format set here is never
        /// applied; the library's exporter raises InitializeColumn so that handlers can set each
        /// column's format.
        /// </summary>
        public string ExcelFormatStr { get; set; }
    }
}

// Stand-in for the Infragistics WinForms controls: what UltraGrid and UltraCombo share, a
// control bound to a data source (DataSource/DataMember, as WinForms binding resolves them)
// whose layout, rows and cells follow the list, raising InitializeLayout and InitializeRow.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Windows.Forms;
using Infragistics.Win;
using Infragistics.Win.UltraWinCalcManager;

namespace Infragistics.Win.UltraWinGrid
{
    public class SelectedRowsCollection : IEnumerable
    {
        private readonly UltraGridBase grid;
        private readonly List<UltraGridRow> list = new List<UltraGridRow>();
        internal SelectedRowsCollection(UltraGridBase grid) { this.grid = grid; }
        public int Count { get { return list.Count; } }
        public UltraGridRow this[int index] { get { return list[index]; } }
        public bool Contains(UltraGridRow row) { return list.Contains(row); }
        public void Add(UltraGridRow row) { Set(row, true); }
        public void AddRange(UltraGridRow[] rows) { foreach (var r in rows) Set(r, true); }
        public void Remove(UltraGridRow row) { Set(row, false); }
        public void Clear() { if (list.Count == 0) return; list.Clear(); grid.OnSelectionChanged(); }
        public UltraGridRow[] All { get { return list.ToArray(); } }
        internal void Set(UltraGridRow row, bool selected)
        {
            if (selected == list.Contains(row)) return;
            if (selected) list.Add(row); else list.Remove(row);
            grid.OnSelectionChanged();
        }
        internal void Prune(Predicate<UltraGridRow> gone) { list.RemoveAll(gone); }
        public IEnumerator GetEnumerator() { return list.GetEnumerator(); }
    }

    public class SelectedCellsCollection : IEnumerable
    {
        private readonly List<UltraGridCell> list = new List<UltraGridCell>();
        public int Count { get { return list.Count; } }
        public UltraGridCell this[int index] { get { return list[index]; } }
        public void Add(UltraGridCell cell) { if (!list.Contains(cell)) list.Add(cell); cell.Selected = true; }
        public void Clear() { foreach (var c in list) c.Selected = false; list.Clear(); }
        public IEnumerator GetEnumerator() { return list.GetEnumerator(); }
    }

    public class SelectedColsCollection : IEnumerable
    {
        private readonly List<ColumnHeader> list = new List<ColumnHeader>();
        public int Count { get { return list.Count; } }
        public ColumnHeader this[int index] { get { return list[index]; } }
        public void Clear() { list.Clear(); }
        public IEnumerator GetEnumerator() { return list.GetEnumerator(); }
    }

    public class Selected
    {
        internal Selected(UltraGridBase grid) { Rows = new SelectedRowsCollection(grid); }
        public SelectedRowsCollection Rows { get; }
        public SelectedCellsCollection Cells { get; } = new SelectedCellsCollection();
        public SelectedColsCollection Columns { get; } = new SelectedColsCollection();
    }

    public abstract class UltraGridBase : Control, ISupportInitialize
    {
        private object dataSource;
        private string dataMember = string.Empty;
        private IList list;
        private IBindingList bindingList;
        private bool initializing, layoutInitialized;
        private UltraGridRow activeRow;
        private readonly AppearanceHolder appearance;

        protected UltraGridBase()
        {
            DisplayLayout = new UltraGridLayout(this);
            Rows = new RowsCollection(this, null, null);
            Selected = new Selected(this);
            appearance = new AppearanceHolder(this);
        }

        public event InitializeLayoutEventHandler InitializeLayout;
        public event InitializeRowEventHandler InitializeRow;

        public UltraGridLayout DisplayLayout { get; }
        public RowsCollection Rows { get; }
        public Selected Selected { get; }
        public AppearanceBase Appearance { get { return appearance.Value; } set { appearance.Value = value; } }
        public void ResetAppearance() { appearance.Value = new Appearance(); }
        public UltraCalcManager CalcManager { get; set; }
        public TextRenderingMode TextRenderingMode { get; set; }
        public bool UseAppStyling { get; set; }
        public bool UseFlatMode { get; set; }
        public DefaultableBoolean UseOsThemes { get; set; }
        /// <summary>
        /// UpdateMode is only stored in this stub. A changed row is written back whenever the
        /// active row changes (see ActiveRow) and by UpdateData, whereas the library uses this
        /// setting to decide when edits are committed.
        /// </summary>
        public UpdateMode UpdateMode { get; set; }
        public bool SyncWithCurrencyManager { get; set; } = true;

        public object DataSource { get { return dataSource; } set { SetDataBinding(value, dataMember); } }
        public string DataMember { get { return dataMember; } set { SetDataBinding(dataSource, value); } }

        public void SetDataBinding(object dataSource, string dataMember)
        {
            this.dataSource = dataSource;
            this.dataMember = dataMember ?? string.Empty;
            layoutInitialized = false;
            if (!initializing) Rebind();
        }
        /// <summary>
        /// hideNewColumns is ignored in this stub, so the rebind hides columns only according to
        /// DisplayLayout.NewColumnLoadStyle. In the library, passing true hides the columns that
        /// the new source adds.
        /// </summary>
        public void SetDataBinding(object dataSource, string dataMember, bool hideNewColumns) { SetDataBinding(dataSource, dataMember); }

        public virtual void BeginInit() { initializing = true; }
        public virtual void EndInit() { initializing = false; if (dataSource != null) Rebind(); }

        /// <summary>Reads the list and its properties again and rebuilds bands, columns and rows.</summary>
        internal void Rebind()
        {
            if (bindingList != null) bindingList.ListChanged -= OnListChanged;
            list = dataSource == null ? null : ListBindingHelper.GetList(dataSource, dataMember) as IList;
            bindingList = list as IBindingList;
            if (bindingList != null) bindingList.ListChanged += OnListChanged;

            UltraGridBand band = BindBands();
            Rows.Band = band;
            Selected.Rows.Clear();
            var added = Rows.Load(band == null ? null : list);
            if (!layoutInitialized && band != null)
            {
                layoutInitialized = true;
                OnInitializeLayout(new InitializeLayoutEventArgs(DisplayLayout));
            }
            foreach (var r in added) FireInitializeRow(r, false);
            if (activeRow != null && !Rows.Contains(activeRow)) activeRow = null;
            OnRowsChanged();
        }

        /// <summary>Matches the bands the designer described to the list and its child lists.</summary>
        private UltraGridBand BindBands()
        {
            if (list == null) return DisplayLayout.Bands.Count > 0 ? DisplayLayout.Bands[0] : null;
            string name = ListBindingHelper.GetListName(list, null);
            UltraGridBand root = DisplayLayout.Bands.Count > 0 ? DisplayLayout.Bands[0] : null;
            if (root == null) { root = new UltraGridBand(name, -1); DisplayLayout.Bands.Add(root); }
            // A BindingSource over a relation of a source without a current row has, under Mono, no
            // child list to show its shape: the relation's columns are read through the source it relates to.
            object shape = list;
            var path = new PropertyDescriptor[0];
            var bs = list as BindingSource;
            if (bs != null && !string.IsNullOrEmpty(bs.DataMember) && bs.DataSource != null)
            {
                object parent = ListBindingHelper.GetList(bs.DataSource);
                PropertyDescriptor relation = ListBindingHelper.GetListItemProperties(parent).Find(bs.DataMember, true);
                if (relation != null) { shape = parent; path = new[] { relation }; }
            }
            BindBand(root, ListBindingHelper.GetListItemProperties(shape, path), shape, path);
            return root;
        }

        private void BindBand(UltraGridBand band, PropertyDescriptorCollection props, object shape, PropertyDescriptor[] path)
        {
            foreach (UltraGridColumn c in band.Columns) c.Descriptor = null;
            foreach (PropertyDescriptor p in props)
            {
                UltraGridColumn c;
                if (band.Columns.Exists(p.Name)) c = band.Columns[p.Name];
                else
                {
                    c = band.Columns.Add(p.Name);
                    c.Hidden = DisplayLayout.NewColumnLoadStyle == NewColumnLoadStyle.Hide;
                }
                c.Descriptor = p;
                if (c.IsChaptered)
                {
                    c.Hidden = true;
                    UltraGridBand child = DisplayLayout.Bands[p.Name];
                    if (child == null)
                    {
                        child = new UltraGridBand(p.Name, band.Index);
                        child.Hidden = DisplayLayout.NewBandLoadStyle == NewBandLoadStyle.Hide;
                        DisplayLayout.Bands.Add(child);
                    }
                    else child.ParentIndex = band.Index;
                    PropertyDescriptorCollection childProps = null;
                    var childPath = new List<PropertyDescriptor>(path) { p }.ToArray();
                    try { childProps = ListBindingHelper.GetListItemProperties(shape, childPath); } catch { }
                    if (childProps != null && child.Index > band.Index) BindBand(child, childProps, shape, childPath);
                }
            }
        }

        private void OnListChanged(object sender, ListChangedEventArgs e)
        {
            if (e.ListChangedType == ListChangedType.ItemChanged && e.NewIndex >= 0 && e.NewIndex < list.Count)
            {
                int i = Rows.IndexOf(list[e.NewIndex]);
                if (i >= 0) { FireInitializeRow(Rows[i], true); InvalidateRow(Rows[i]); }
                return;
            }
            if (e.ListChangedType == ListChangedType.PropertyDescriptorAdded || e.ListChangedType == ListChangedType.PropertyDescriptorDeleted || e.ListChangedType == ListChangedType.PropertyDescriptorChanged)
            {
                Rebind();
                return;
            }
            var added = Rows.Load(list);
            Selected.Rows.Prune(r => !Rows.Contains(r));
            foreach (var r in added) FireInitializeRow(r, false);
            if (activeRow != null && !Rows.Contains(activeRow)) activeRow = null;
            OnRowsChanged();
        }

        internal void FireInitializeRow(UltraGridRow row, bool reInitialize) { OnInitializeRow(new InitializeRowEventArgs(row, reInitialize)); }

        protected virtual void OnInitializeLayout(InitializeLayoutEventArgs e) { InitializeLayout?.Invoke(this, e); }
        protected virtual void OnInitializeRow(InitializeRowEventArgs e) { InitializeRow?.Invoke(this, e); }

        /// <summary>The active row; changing it writes the old row's changes first.</summary>
        public virtual UltraGridRow ActiveRow
        {
            get { return activeRow; }
            set
            {
                if (value == activeRow) return;
                if (activeRow != null)
                {
                    var args = new CancelEventArgs();
                    OnBeforeRowDeactivate(args);
                    if (args.Cancel) return;
                    if (activeRow.DataChanged) activeRow.Update();
                }
                activeRow = value;
                // The source's current item follows the active row of the grid's own list.
                if (SyncWithCurrencyManager && activeRow != null && activeRow.ParentCollection == Rows && list != null && BindingContext != null)
                {
                    CurrencyManager cm = BindingContext[dataSource, dataMember] as CurrencyManager;
                    int i = list.IndexOf(activeRow.ListObject);
                    if (cm != null && i >= 0 && i < cm.Count && cm.Position != i) cm.Position = i;
                }
                OnActiveRowChanged();
                if (activeRow != null) OnAfterRowActivate();
            }
        }

        internal virtual void OnActiveRowChanged() { }
        protected virtual void OnBeforeRowDeactivate(CancelEventArgs e) { }
        protected virtual void OnAfterRowActivate() { }

        /// <summary>Writes every changed row to the data source.</summary>
        public void UpdateData()
        {
            foreach (UltraGridRow r in Rows) if (r.DataChanged) r.Update();
        }

        internal virtual bool DeleteRows(UltraGridRow[] rows, bool displayPrompt) { return false; }
        internal virtual void OnRowsChanged() { }
        internal virtual void InvalidateRow(UltraGridRow row) { }
        internal virtual void OnSelectionChanged() { }
        internal virtual void OnSortChanged(UltraGridBand band) { Rows.Sort(); OnRowsChanged(); }
        /// <summary>
        /// At this level ActiveCell is always null, assignments to it are dropped, and IsInEditMode
        /// is always false, whereas the library's grid tracks an active cell and its edit state.
        /// </summary>
        public virtual UltraGridCell ActiveCell { get { return null; } set { } }
        public virtual bool IsInEditMode { get { return false; } }
    }
}

// Stand-in for the Infragistics WinForms controls: the list editors, UltraComboEditor (a
// drop-down of ValueListItems or of a data source's rows) and UltraOptionSet (one choice out
// of its items, drawn as radio buttons).
using System;
using System.Collections;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;
using Infragistics.Win;

namespace Infragistics.Win.UltraWinEditors
{
    /// <summary>Fills a ValueListItemsCollection from a data source's DisplayMember and ValueMember.</summary>
    internal static class ListItemsFiller
    {
        public static void Fill(ValueListItemsCollection items, object dataSource, string dataMember, string displayMember, string valueMember)
        {
            items.Clear();
            if (dataSource == null) return;
            IList list = ListBindingHelper.GetList(dataSource, dataMember) as IList;
            if (list == null) return;
            PropertyDescriptorCollection props = ListBindingHelper.GetListItemProperties(list);
            PropertyDescriptor display = string.IsNullOrEmpty(displayMember) ? null : props.Find(displayMember, true);
            PropertyDescriptor value = string.IsNullOrEmpty(valueMember) ? null : props.Find(valueMember, true);
            var range = new ValueListItem[list.Count];
            for (int i = 0; i < list.Count; i++)
            {
                object row = list[i];
                object v = value != null ? value.GetValue(row) : row;
                object d = display != null ? display.GetValue(row) : (value != null ? v : row);
                range[i] = new ValueListItem(v, d == null || d is DBNull ? string.Empty : Convert.ToString(d)) { Tag = row };
            }
            items.AddRange(range);
        }
    }

    [DefaultBindingProperty("Value")]
    public class UltraComboEditor : ComboBox, ISupportInitialize, IEditorOwnerControl
    {
        private readonly AppearanceHolder appearance;
        private readonly EmbeddableEditorBase editor = new EditorWithCombo();
        private ValueListItemsCollection items = new ValueListItemsCollection();
        private ValueList valueList;
        private object dataSource;
        private string displayMember, valueMember;
        private object value;
        private bool syncing;

        public UltraComboEditor()
        {
            appearance = new AppearanceHolder(this);
            editor.Owner = this;
            items.Changed += OnItemsChanged;
        }

        public event EventHandler ValueChanged;
        public event EventHandler SelectionChanged;

        public AppearanceBase Appearance { get { return appearance.Value; } set { appearance.Value = value; } }
        public void ResetAppearance() { appearance.Reset(); }
        /// <summary>
        /// ItemAppearance, BorderStyle and DropDownButtonDisplayStyle are only stored here and do
        /// not change how the underlying ComboBox draws, unlike the library's editor.
        /// </summary>
        public AppearanceBase ItemAppearance { get; set; }
        public EmbeddableEditorBase Editor { get { return editor; } }
        public new UIElementBorderStyle BorderStyle { get; set; }
        public ButtonDisplayStyle DropDownButtonDisplayStyle { get; set; }
        public bool ReadOnly { get; set; }
        /// <summary>
        /// Nullable and NullText are only stored; a null Value leaves the box empty instead of
        /// showing NullText as the library's editor does.
        /// </summary>
        public bool Nullable { get; set; } = true;
        public string NullText { get; set; }

        public new Infragistics.Win.DropDownStyle DropDownStyle
        {
            get { return base.DropDownStyle == ComboBoxStyle.DropDownList ? Infragistics.Win.DropDownStyle.DropDownList : Infragistics.Win.DropDownStyle.DropDown; }
            set { base.DropDownStyle = value == Infragistics.Win.DropDownStyle.DropDownList ? ComboBoxStyle.DropDownList : ComboBoxStyle.DropDown; }
        }

        /// <summary>The items listed; from ValueList or DataSource when one is given.</summary>
        public new ValueListItemsCollection Items { get { return items; } }

        public ValueList ValueList
        {
            get { return valueList; }
            set
            {
                valueList = value;
                SetItems(value == null ? new ValueListItemsCollection() : value.ValueListItems);
            }
        }

        public new object DataSource { get { return dataSource; } set { dataSource = value; Refill(); } }
        public string DataMember { get; set; }
        public new string DisplayMember { get { return displayMember; } set { displayMember = value; Refill(); } }
        public new string ValueMember { get { return valueMember; } set { valueMember = value; Refill(); } }

        private void Refill()
        {
            if (dataSource == null) return;
            ListItemsFiller.Fill(items, dataSource, DataMember, displayMember, valueMember);
        }

        private void SetItems(ValueListItemsCollection newItems)
        {
            items.Changed -= OnItemsChanged;
            items = newItems;
            items.Changed += OnItemsChanged;
            OnItemsChanged(this, EventArgs.Empty);
        }

        private void OnItemsChanged(object sender, EventArgs e)
        {
            syncing = true;
            try
            {
                base.Items.Clear();
                foreach (ValueListItem item in items) base.Items.Add(item);
                int i = items.IndexOfValue(value);
                base.SelectedIndex = i;
            }
            finally { syncing = false; }
        }

        /// <summary>The selected item, or Nothing.</summary>
        public new ValueListItem SelectedItem
        {
            get { return base.SelectedIndex < 0 ? null : items[base.SelectedIndex]; }
            set { Value = value == null ? null : value.DataValue; }
        }

        [Bindable(true)]
        public object Value
        {
            get { return value; }
            set
            {
                int i = items.IndexOfValue(value);
                syncing = true;
                try
                {
                    base.SelectedIndex = i;
                    if (i < 0 && base.DropDownStyle != ComboBoxStyle.DropDownList) base.Text = value == null || value is DBNull ? string.Empty : Convert.ToString(value);
                }
                finally { syncing = false; }
                SetValue(i >= 0 ? items[i].DataValue : value);
            }
        }

        private void SetValue(object newValue)
        {
            if (Equals(value, newValue)) return;
            value = newValue;
            OnValueChanged(EventArgs.Empty);
        }

        protected virtual void OnValueChanged(EventArgs e) { ValueChanged?.Invoke(this, e); }

        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            base.OnSelectedIndexChanged(e);
            if (syncing) return;
            if (base.SelectedIndex >= 0) SetValue(items[base.SelectedIndex].DataValue);
            SelectionChanged?.Invoke(this, EventArgs.Empty);
        }

        protected override void OnTextChanged(EventArgs e)
        {
            base.OnTextChanged(e);
            if (syncing || base.DropDownStyle == ComboBoxStyle.DropDownList || base.SelectedIndex >= 0) return;
            int i = items.IndexOfText(base.Text);
            SetValue(i >= 0 ? items[i].DataValue : base.Text);
        }

        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            // ReadOnly here only swallows typed characters; picking an item from the list or
            // setting Value still changes the value, whereas the library's read-only editor keeps
            // the user from changing it.
            if (ReadOnly) e.Handled = true;
            base.OnKeyPress(e);
        }

        public void BeginInit() { }
        public void EndInit() { }

        // What the embeddable editor asks of its control.
        bool IEditorOwnerControl.SupportsDropDown { get { return true; } }
        bool IEditorOwnerControl.IsDroppedDown { get { return DroppedDown; } }
        void IEditorOwnerControl.ShowDropDown(bool show) { DroppedDown = show; }
        bool IEditorOwnerControl.IsInEditMode { get { return Focused; } }
        string IEditorOwnerControl.EditText { get { return Text; } }
        /// <summary>
        /// Leaving edit mode does nothing in this stub and always reports success, ignoring
        /// forceExit and applyChanges, where the library's editor commits or discards the edited
        /// text as it exits.
        /// </summary>
        bool IEditorOwnerControl.ExitEditMode(bool forceExit, bool applyChanges) { return true; }
    }

    /// <summary>One choice among its items; Value is the checked item's DataValue.</summary>
    [DefaultBindingProperty("Value")]
    public class UltraOptionSet : Control, ISupportInitialize
    {
        private readonly AppearanceHolder appearance;
        private ValueListItemsCollection items = new ValueListItemsCollection();
        private int checkedIndex = -1;
        private object dataSource;
        private string displayMember, valueMember;

        public UltraOptionSet()
        {
            appearance = new AppearanceHolder(this);
            items.Changed += (s, e) => Invalidate();
            SetStyle(ControlStyles.Selectable | ControlStyles.ResizeRedraw | ControlStyles.SupportsTransparentBackColor | ControlStyles.UserPaint | ControlStyles.AllPaintingInWmPaint | ControlStyles.OptimizedDoubleBuffer, true);
        }

        public event EventHandler ValueChanged;

        public AppearanceBase Appearance { get { return appearance.Value; } set { appearance.Value = value; } }
        public AppearanceBase ItemAppearance { get; set; }
        public UIElementBorderStyle BorderStyle { get; set; }
        public int ItemSpacingVertical { get; set; }
        public int ItemSpacingHorizontal { get; set; }
        public int TextIndentation { get; set; }
        public Point ItemOrigin { get; set; }
        public bool FlatMode { get; set; }
        public Color ImageTransparentColor { get; set; }
        public int MinColumnWidth { get; set; }
        public int FocusedIndex { get; set; } = -1;
        public ValueListItemsCollection Items { get { return items; } }

        public object DataSource { get { return dataSource; } set { dataSource = value; Refill(); } }
        public string DisplayMember { get { return displayMember; } set { displayMember = value; Refill(); } }
        public string ValueMember { get { return valueMember; } set { valueMember = value; Refill(); } }
        private void Refill() { if (dataSource != null) ListItemsFiller.Fill(items, dataSource, null, displayMember, valueMember); }

        public int CheckedIndex
        {
            get { return checkedIndex; }
            set
            {
                if (value >= items.Count) value = -1;
                if (checkedIndex == value) return;
                checkedIndex = value;
                Invalidate();
                OnValueChanged(EventArgs.Empty);
            }
        }

        public ValueListItem CheckedItem
        {
            get { return checkedIndex < 0 ? null : items[checkedIndex]; }
            set { CheckedIndex = value == null ? -1 : items.IndexOf(value); }
        }

        [Bindable(true)]
        public object Value
        {
            get { return CheckedItem == null ? null : CheckedItem.DataValue; }
            set { CheckedIndex = items.IndexOfValue(value); }
        }

        /// <summary>The checked item's display text; setting it checks the item with that text.</summary>
        public override string Text
        {
            get { return CheckedItem == null ? string.Empty : CheckedItem.DisplayText; }
            set { CheckedIndex = items.IndexOfText(value); }
        }

        protected virtual void OnValueChanged(EventArgs e) { ValueChanged?.Invoke(this, e); }

        /// <summary>
        /// Items are stacked in one column, each row max(font height, 13) + ItemSpacingVertical
        /// high, so font height 15 and spacing 4 give 19 pixels and item 2 starts at ItemOrigin.Y +
        /// 38; ItemSpacingHorizontal, MinColumnWidth, FlatMode and ItemAppearance are only stored
        /// and never change this layout or the drawing.
        /// </summary>
        private Rectangle ItemBounds(int index)
        {
            int h = Math.Max(Font.Height, 13) + ItemSpacingVertical;
            return new Rectangle(ItemOrigin.X, ItemOrigin.Y + index * h, Width - ItemOrigin.X, h);
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            for (int i = 0; i < items.Count; i++)
            {
                Rectangle r = ItemBounds(i);
                var state = i == checkedIndex ? (Enabled ? RadioButtonState.CheckedNormal : RadioButtonState.CheckedDisabled) : (Enabled ? RadioButtonState.UncheckedNormal : RadioButtonState.UncheckedDisabled);
                RadioButtonRenderer.DrawRadioButton(e.Graphics, new Point(r.X, r.Y + 1), state);
                TextRenderer.DrawText(e.Graphics, items[i].DisplayText, Font, new Point(r.X + 16 + TextIndentation, r.Y), Enabled ? ForeColor : SystemColors.GrayText);
            }
        }

        protected override void OnMouseDown(MouseEventArgs e)
        {
            base.OnMouseDown(e);
            if (CanFocus) Focus();
        }

        protected override void OnClick(EventArgs e)
        {
            Point p = PointToClient(MousePosition);
            for (int i = 0; i < items.Count; i++)
                if (ItemBounds(i).Contains(p)) { FocusedIndex = i; CheckedIndex = i; break; }
            base.OnClick(e);
        }

        protected override bool IsInputKey(Keys keyData)
        {
            Keys k = keyData & Keys.KeyCode;
            return k == Keys.Up || k == Keys.Down || k == Keys.Left || k == Keys.Right || base.IsInputKey(keyData);
        }

        protected override void OnKeyDown(KeyEventArgs e)
        {
            if ((e.KeyCode == Keys.Down || e.KeyCode == Keys.Right) && checkedIndex < items.Count - 1) { CheckedIndex = checkedIndex + 1; e.Handled = true; }
            else if ((e.KeyCode == Keys.Up || e.KeyCode == Keys.Left) && checkedIndex > 0) { CheckedIndex = checkedIndex - 1; e.Handled = true; }
            FocusedIndex = checkedIndex;
            base.OnKeyDown(e);
        }

        public void BeginInit() { }
        public void EndInit() { }
    }
}

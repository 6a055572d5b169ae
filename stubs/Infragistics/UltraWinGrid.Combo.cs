// Stand-in for the Infragistics WinForms controls: UltraCombo, a drop-down that lists the rows
// of its data source by DisplayMember and whose Value is the chosen row's ValueMember.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using Infragistics.Win;
using Infragistics.Win.UltraWinEditors;

namespace Infragistics.Win.UltraWinGrid
{
    [DefaultBindingProperty("Value")]
    public class UltraCombo : UltraGridBase
    {
        /// <summary>
        /// Only stored: this stub never consults the filter, whereas the library calls a creation
        /// filter as it builds the control's UI elements.
        /// </summary>
        public IUIElementCreationFilter CreationFilter { get; set; }
        private readonly ComboBox box;
        private string displayMember, valueMember;
        private object value;
        private UltraGridRow selectedRow;
        private bool syncing;
        /// <summary>
        /// The buttons added here are never drawn, and this stub's own code never raises
        /// EditorButtonClick; the library shows ButtonsRight at the control's right edge and raises
        /// that event when one is clicked.
        /// </summary>
        private readonly EditorButtonsCollection buttonsRight = new EditorButtonsCollection();
        private readonly AppearanceHolder buttonAppearance;

        public UltraCombo()
        {
            // The list drops down as a plain ComboBox with one display string for each row, where
            // the library drops down a grid showing the rows' columns.
            box = new ComboBox { Dock = DockStyle.Fill, DropDownStyle = ComboBoxStyle.DropDown };
            Controls.Add(box);
            Height = box.PreferredHeight;
            buttonAppearance = new AppearanceHolder(this);
            box.SelectedIndexChanged += OnBoxSelectedIndexChanged;
            box.TextChanged += OnBoxTextChanged;
            box.DropDown += (s, e) => { if (!FireBeforeDropDown()) FireAfterDropDown(); };
            box.DropDownClosed += (s, e) => FireAfterCloseUp();
            box.KeyDown += (s, e) => OnKeyDown(e);
            box.KeyPress += (s, e) => OnKeyPress(e);
            box.KeyUp += (s, e) => OnKeyUp(e);
            box.Enter += (s, e) => OnEnter(e);
            box.Leave += (s, e) => OnLeave(e);
            box.Click += (s, e) => OnClick(e);
        }

        public event EventHandler ValueChanged;
        public event RowSelectedEventHandler RowSelected;
        public event CancelEventHandler BeforeDropDown;
        public event EventHandler AfterDropDown;
        public event EventHandler AfterCloseUp;
        public event EditorButtonEventHandler EditorButtonClick;

        public string DisplayMember { get { return displayMember; } set { displayMember = value; FillBox(); } }
        public string ValueMember { get { return valueMember; } set { valueMember = value; FillBox(); } }
        public UltraComboStyle DropDownStyle
        {
            get { return box.DropDownStyle == ComboBoxStyle.DropDownList ? UltraComboStyle.DropDownList : UltraComboStyle.DropDown; }
            set { box.DropDownStyle = value == UltraComboStyle.DropDownList ? ComboBoxStyle.DropDownList : ComboBoxStyle.DropDown; }
        }
        public EditorButtonsCollection ButtonsRight { get { return buttonsRight; } }
        public AppearanceBase ButtonAppearance { get { return buttonAppearance.Value; } set { buttonAppearance.Value = value; } }
        /// <summary>
        /// Only stored and never passed to the inner box, so in this stub it changes nothing as the
        /// user types; the library's AutoEdit fills in the text from the list while the user types.
        /// </summary>
        public bool AutoEdit { get; set; } = true;
        public bool ReadOnly { get; set; }
        public int MaxLength { get; set; }
        public CharacterCasing CharacterCasing { get; set; }
        public int DropDownWidth { get { return box.DropDownWidth; } set { if (value > 0) box.DropDownWidth = value; } }
        public bool IsDroppedDown { get { return box.DroppedDown; } }
        public bool SupportsSelectableText { get { return box.DropDownStyle != ComboBoxStyle.DropDownList; } }
        public int SelectionStart { get { return box.SelectionStart; } set { box.SelectionStart = value; } }
        public int SelectionLength { get { return box.SelectionLength; } set { box.SelectionLength = value; } }
        public string SelectedText { get { return box.SelectedText; } set { box.SelectedText = value; } }
        public override bool IsInEditMode { get { return box.Focused; } }
        public override string Text { get { return box.Text; } set { box.Text = value; } }

        /// <summary>The row chosen; setting it shows its DisplayMember and takes its ValueMember as Value.</summary>
        public UltraGridRow SelectedRow
        {
            get { return selectedRow; }
            set
            {
                if (value == selectedRow) return;
                selectedRow = value;
                syncing = true;
                try { box.SelectedIndex = value == null ? -1 : Rows.IndexOf(value); }
                finally { syncing = false; }
                RowSelected?.Invoke(this, new RowSelectedEventArgs(value));
                SetValue(value == null ? null : CellValue(value, valueMember));
            }
        }

        [Bindable(true)]
        public object Value
        {
            get { return value; }
            set
            {
                UltraGridRow found = null;
                foreach (UltraGridRow r in Rows) if (ValueList.SameValue(CellValue(r, valueMember), value)) { found = r; break; }
                if (found != null) { SelectedRow = found; SetValue(CellValue(found, valueMember)); return; }
                selectedRow = null;
                syncing = true;
                try
                {
                    box.SelectedIndex = -1;
                    box.Text = value == null || value is DBNull ? string.Empty : Convert.ToString(value);
                }
                finally { syncing = false; }
                SetValue(value);
            }
        }

        private void SetValue(object newValue)
        {
            if (Equals(value, newValue)) return;
            value = newValue;
            OnValueChanged(EventArgs.Empty);
        }

        private object CellValue(UltraGridRow row, string key)
        {
            if (row == null) return null;
            if (string.IsNullOrEmpty(key) || !row.Band.Columns.Exists(key)) return row.ListObject;
            return row.Cells[key].Value;
        }

        private string DisplayText(UltraGridRow row)
        {
            if (string.IsNullOrEmpty(displayMember) || !row.Band.Columns.Exists(displayMember)) return Convert.ToString(CellValue(row, valueMember));
            return row.Cells[displayMember].Text;
        }

        internal override void OnRowsChanged() { FillBox(); }

        private void FillBox()
        {
            syncing = true;
            try
            {
                box.Items.Clear();
                foreach (UltraGridRow r in Rows) box.Items.Add(DisplayText(r));
                if (selectedRow != null && !Rows.Contains(selectedRow)) selectedRow = null;
                if (selectedRow == null && value != null)
                    foreach (UltraGridRow r in Rows) if (ValueList.SameValue(CellValue(r, valueMember), value)) { selectedRow = r; break; }
                box.SelectedIndex = selectedRow == null ? -1 : Rows.IndexOf(selectedRow);
            }
            finally { syncing = false; }
        }

        private void OnBoxSelectedIndexChanged(object sender, EventArgs e)
        {
            if (syncing) return;
            SelectedRow = box.SelectedIndex < 0 ? null : Rows[box.SelectedIndex];
        }

        private void OnBoxTextChanged(object sender, EventArgs e)
        {
            if (syncing || box.SelectedIndex >= 0) { OnTextChanged(e); return; }
            UltraGridRow found = null;
            foreach (UltraGridRow r in Rows) if (string.Equals(DisplayText(r), box.Text, StringComparison.CurrentCultureIgnoreCase)) { found = r; break; }
            if (found != null) SelectedRow = found;
            else { selectedRow = null; SetValue(box.Text); }
            OnTextChanged(e);
        }

        protected virtual void OnValueChanged(EventArgs e) { ValueChanged?.Invoke(this, e); }

        /// <summary>Raises BeforeDropDown; True when a handler cancelled the drop-down.</summary>
        protected virtual bool FireBeforeDropDown()
        {
            var args = new CancelEventArgs();
            BeforeDropDown?.Invoke(this, args);
            if (args.Cancel) box.DroppedDown = false;
            return args.Cancel;
        }
        protected virtual void FireAfterDropDown() { AfterDropDown?.Invoke(this, EventArgs.Empty); }
        protected virtual void FireAfterCloseUp() { AfterCloseUp?.Invoke(this, EventArgs.Empty); }
        protected virtual void OnEditorButtonClick(EditorButtonEventArgs e) { EditorButtonClick?.Invoke(this, e); }

        public bool PerformAction(UltraComboAction action)
        {
            box.DroppedDown = action == UltraComboAction.Dropdown;
            return true;
        }

        protected override void OnFontChanged(EventArgs e) { base.OnFontChanged(e); box.Font = Font; Height = box.PreferredHeight; }
        protected override void OnEnabledChanged(EventArgs e) { base.OnEnabledChanged(e); box.Enabled = Enabled; }
    }
}

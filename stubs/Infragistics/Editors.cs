// Stand-in for the Infragistics WinForms controls: the embeddable editors (the objects a
// grid column or an editor control edits through) and their data filters.
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace Infragistics.Win
{
    public interface IEditorDataFilter
    {
        object Convert(EditorDataFilterConvertArgs convertArgs);
    }

    public class EditorDataFilterConvertArgs
    {
        public EditorDataFilterConvertArgs(object value, ConversionDirection direction, Type destinationType)
        {
            Value = value; Direction = direction; DestinationType = destinationType; IsValid = true;
        }
        public object Value { get; }
        public ConversionDirection Direction { get; }
        public Type DestinationType { get; }
        public bool Handled { get; set; }
        public bool IsValid { get; set; }

        /// <summary>Runs a value through a filter; a filter that leaves it unhandled passes it on unchanged.</summary>
        internal static object Run(IEditorDataFilter filter, object value, ConversionDirection direction, Type destinationType)
        {
            if (filter == null) return value;
            var args = new EditorDataFilterConvertArgs(value, direction, destinationType);
            object result = filter.Convert(args);
            return args.Handled ? result : value;
        }
    }

    public class BeforeExitEditModeEventArgs : CancelEventArgs
    {
        public BeforeExitEditModeEventArgs(bool forceExit, bool applyChanges) { ForceExit = forceExit; ApplyChanges = applyChanges; }
        public bool ForceExit { get; }
        public bool ApplyChanges { get; set; }
    }

    /// <summary>
    /// The editor a control or grid column edits through. Owned by an editor control, or by the grid
    /// whose cell of its column edits, it hands its calls to that owner; a free one only carries its DataFilter.
    /// </summary>
    public class EmbeddableEditorBase
    {
        internal IEditorOwnerControl Owner { get; set; }

        public IEditorDataFilter DataFilter { get; set; }
        public virtual bool SupportsDropDown { get { return Owner != null && Owner.SupportsDropDown; } }
        public bool IsDroppedDown { get { return Owner != null && Owner.IsDroppedDown; } }
        public void DropDown() { Owner?.ShowDropDown(true); }
        public void CloseUp() { Owner?.ShowDropDown(false); }
        public bool IsInEditMode { get { return Owner != null && Owner.IsInEditMode; } }
        public object Value { get { return Owner?.Value; } set { if (Owner != null) Owner.Value = value; } }
        public string CurrentEditText { get { return Owner == null ? null : Owner.EditText; } }
        public int SelectionStart { get { return Owner == null ? 0 : Owner.SelectionStart; } set { if (Owner != null) Owner.SelectionStart = value; } }
        public int SelectionLength { get { return Owner == null ? 0 : Owner.SelectionLength; } set { if (Owner != null) Owner.SelectionLength = value; } }
        public void SelectAll() { Owner?.SelectAll(); }
        public bool SupportsSelectableText { get { return Owner != null; } }
        public string SelectedText
        {
            get
            {
                string t = CurrentEditText ?? string.Empty;
                int s = Math.Min(Math.Max(0, SelectionStart), t.Length);
                return t.Substring(s, Math.Min(Math.Max(0, SelectionLength), t.Length - s));
            }
        }
        /// <summary>The element being edited, while it edits: the owning control's bounds, or in a grid the cell's.</summary>
        public UIElement ElementBeingEdited
        {
            get
            {
                var c = Owner as System.Windows.Forms.Control;
                var g = Owner as UltraWinGrid.UltraGrid;
                return c != null && IsInEditMode ? new UIElement { Rect = g != null ? g.EditingCellBounds : c.Bounds } : null;
            }
        }
        public void Dispose() { Owner = null; }
        public bool ExitEditMode(bool forceExit, bool applyChanges) { return Owner == null || Owner.ExitEditMode(forceExit, applyChanges); }
    }

    public class EditorWithText : EmbeddableEditorBase { }
    public class EditorWithMask : EditorWithText { }
    public class DateTimeEditor : EditorWithMask { }
    public class ColorPickerEditor : EditorWithText { }
    public class EditorWithCombo : EditorWithText { }
    public class CheckEditor : EmbeddableEditorBase { }

    /// <summary>What an editor control does for its embeddable editor.</summary>
    internal interface IEditorOwnerControl
    {
        bool SupportsDropDown { get; }
        bool IsDroppedDown { get; }
        void ShowDropDown(bool show);
        bool IsInEditMode { get; }
        object Value { get; set; }
        string EditText { get; }
        int SelectionStart { get; set; }
        int SelectionLength { get; set; }
        void SelectAll();
        bool ExitEditMode(bool forceExit, bool applyChanges);
    }
}

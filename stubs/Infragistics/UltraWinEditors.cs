// Stand-in for the Infragistics WinForms controls: the editor controls (UltraWinEditors).
// Each holds a Value, shows it as text and raises ValueChanged and the edit-mode events the
// callers override; plain WinForms controls (TextBox, CheckBox, ComboBox) underneath.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;
using Infragistics.Win;

namespace Infragistics.Win.UltraWinEditors
{
    public class EditorButton
    {
        public EditorButton() { }
        public EditorButton(string key) { Key = key; }
        public string Key { get; set; }
        public string Text { get; set; }
        public object Tag { get; set; }
        public bool Visible { get; set; } = true;
        public bool Enabled { get; set; } = true;
        private Appearance appearance;
        public AppearanceBase Appearance { get { return appearance ?? (appearance = new Appearance()); } set { appearance = value as Appearance; } }
        public int Width { get; set; }
        public UIElementButtonStyle ButtonStyle { get; set; }
        public void Dispose() { appearance?.Dispose(); appearance = null; }
    }

    public class EditorButtonsCollection : CollectionBase
    {
        public EditorButton this[int index] { get { return (EditorButton)List[index]; } }
        public EditorButton this[string key] { get { foreach (EditorButton b in List) if (b.Key == key) return b; return null; } }
        public EditorButton Add(EditorButton button) { List.Add(button); return button; }
        public EditorButton Add(string key) { return Add(new EditorButton(key)); }
        public void AddRange(EditorButton[] buttons) { foreach (var b in buttons) List.Add(b); }
        public bool Exists(string key) { return this[key] != null; }
        public void Remove(EditorButton button) { List.Remove(button); }
    }

    public class EditorButtonEventArgs : EventArgs
    {
        public EditorButtonEventArgs(EditorButton button, object context) { Button = button; Context = context; }
        public EditorButton Button { get; }
        public object Context { get; }
    }
    public delegate void EditorButtonEventHandler(object sender, EditorButtonEventArgs e);

    /// <summary>Base of the editors with buttons: what a caller reaches through that type, the data filter.</summary>
    public abstract class EditorButtonControlBase : TextBox
    {
        public abstract IEditorDataFilter DataFilter { get; set; }
    }

    /// <summary>Base of the text-like editors: a TextBox holding a Value.</summary>
    [DefaultBindingProperty("Value")]
    public class TextEditorControlBase : EditorButtonControlBase, ISupportInitialize, IEditorOwnerControl
    {
        private readonly AppearanceHolder appearance;
        private readonly EmbeddableEditorBase editor;
        private object value;
        private bool settingText, inEditMode;
        private readonly EditorButtonsCollection buttonsLeft = new EditorButtonsCollection(), buttonsRight = new EditorButtonsCollection();

        public TextEditorControlBase()
        {
            appearance = new AppearanceHolder(this);
            editor = CreateEditor();
            editor.Owner = this;
        }

        protected virtual EmbeddableEditorBase CreateEditor() { return new EditorWithText(); }

        public event EventHandler ValueChanged;
        public event CancelEventHandler BeforeEnterEditMode;
        public event EventHandler AfterEnterEditMode;
        public event BeforeExitEditModeEventHandler BeforeExitEditMode;
        public event EventHandler AfterExitEditMode;
        public event CancelEventHandler BeforeDropDown;
        public event EditorButtonEventHandler EditorButtonClick;

        public AppearanceBase Appearance { get { return appearance.Value; } set { appearance.Value = value; } }
        public void ResetAppearance() { appearance.Reset(); }
        public EmbeddableEditorBase Editor { get { return editor; } }
        public override IEditorDataFilter DataFilter { get { return editor.DataFilter; } set { editor.DataFilter = value; ShowValue(); } }
        /// <summary>
        /// BorderStyle is only stored in this stub and leaves the TextBox border unchanged, whereas
        /// in the library it sets how the editor's border is drawn.
        /// </summary>
        public new UIElementBorderStyle BorderStyle { get; set; }
        /// <summary>
        /// ButtonsLeft and ButtonsRight only hold EditorButton objects in this stub: nothing draws
        /// them and nothing calls OnEditorButtonClick, so a click never raises EditorButtonClick.
        /// The library shows these buttons in the editor and raises that event when one is clicked.
        /// </summary>
        public EditorButtonsCollection ButtonsLeft { get { return buttonsLeft; } }
        public EditorButtonsCollection ButtonsRight { get { return buttonsRight; } }
        public System.Windows.Forms.ScrollBars Scrollbars { get { return ScrollBars; } set { ScrollBars = value; } }
        public bool SupportThemes { get; set; }
        public DefaultableBoolean UseOsThemes { get; set; }
        public bool Nullable { get; set; } = true;
        public string NullText { get; set; }
        public int ValueSharedIndex { get; set; }
        public ButtonDisplayStyle DropDownButtonDisplayStyle { get; set; }
        public ButtonDisplayStyle SpinButtonDisplayStyle { get; set; }
        public ShowInkButton ShowInkButton { get; set; }
        public TextRenderingMode TextRenderingMode { get; set; }
        public bool UseAppStyling { get; set; }
        public bool IsInEditMode { get { return inEditMode; } }

        /// <summary>The value as the text shows it, before any typing is parsed.</summary>
        protected object textValue { get { return ParseText(Text); } }

        [Bindable(true)]
        public virtual object Value
        {
            get { return value; }
            set
            {
                if (Equals(this.value, value)) { ShowValue(); return; }
                this.value = value;
                ShowValue();
                OnValueChanged(this, EventArgs.Empty);
            }
        }

        /// <summary>The value as stored, whatever its type.</summary>
        public object ValueObject { get { return Value; } set { Value = value; } }

        /// <summary>Text shown for a value: the data filter's conversions, then the editor's formatting.</summary>
        protected virtual string FormatValue(object v)
        {
            if (editor.DataFilter != null)
            {
                v = EditorDataFilterConvertArgs.Run(editor.DataFilter, v, ConversionDirection.OwnerToEditor, typeof(object));
                v = EditorDataFilterConvertArgs.Run(editor.DataFilter, v, ConversionDirection.EditorToDisplay, typeof(string));
            }
            return v == null || v is DBNull ? string.Empty : Convert.ToString(v, CultureInfo.CurrentCulture);
        }

        /// <summary>Value for a text the user typed.</summary>
        protected virtual object ParseText(string text)
        {
            object v = text;
            if (editor.DataFilter != null)
            {
                v = EditorDataFilterConvertArgs.Run(editor.DataFilter, v, ConversionDirection.DisplayToEditor, typeof(object));
                v = EditorDataFilterConvertArgs.Run(editor.DataFilter, v, ConversionDirection.EditorToOwner, typeof(object));
            }
            return v;
        }

        protected void ShowValue()
        {
            settingText = true;
            try { base.Text = FormatValue(value); } finally { settingText = false; }
        }

        protected override void OnTextChanged(EventArgs e)
        {
            if (!settingText)
            {
                object parsed = ParseText(base.Text);
                if (!Equals(parsed, value)) { value = parsed; OnValueChanged(this, EventArgs.Empty); }
            }
            base.OnTextChanged(e);
        }

        protected virtual void OnValueChanged(object sender, EventArgs args) { ValueChanged?.Invoke(this, args); }

        protected virtual void FireBeforeEnterEditMode(CancelEventArgs e) { BeforeEnterEditMode?.Invoke(this, e); }
        protected virtual void FireAfterEnterEditMode() { AfterEnterEditMode?.Invoke(this, EventArgs.Empty); }
        protected virtual void FireBeforeExitEditMode(BeforeExitEditModeEventArgs e) { BeforeExitEditMode?.Invoke(this, e); }
        protected virtual void FireAfterExitEditMode() { AfterExitEditMode?.Invoke(this, EventArgs.Empty); }
        protected virtual void OnBeforeEnterEditMode(object sender, CancelEventArgs args) { FireBeforeEnterEditMode(args); }
        protected virtual void OnAfterEnterEditMode(object sender, EventArgs args) { FireAfterEnterEditMode(); }
        protected virtual void OnBeforeExitEditMode(object sender, BeforeExitEditModeEventArgs args) { FireBeforeExitEditMode(args); }
        protected virtual void OnAfterExitEditMode(object sender, EventArgs args) { FireAfterExitEditMode(); }
        protected virtual void OnBeforeDropDown(object sender, CancelEventArgs args) { BeforeDropDown?.Invoke(this, args); }
        protected virtual void OnEditorButtonClick(EditorButtonEventArgs e) { EditorButtonClick?.Invoke(this, e); }

        /// <summary>Entering the control starts an edit unless a handler cancels it.</summary>
        protected override void OnEnter(EventArgs e)
        {
            base.OnEnter(e);
            if (inEditMode) return;
            var args = new CancelEventArgs();
            OnBeforeEnterEditMode(this, args);
            if (args.Cancel) return;
            inEditMode = true;
            OnAfterEnterEditMode(this, EventArgs.Empty);
        }

        protected override void OnValidating(CancelEventArgs e)
        {
            if (!ExitEditMode(false, true)) e.Cancel = true;
            base.OnValidating(e);
        }

        public bool ExitEditMode(bool forceExit, bool applyChanges)
        {
            if (!inEditMode) return true;
            var args = new BeforeExitEditModeEventArgs(forceExit, applyChanges);
            OnBeforeExitEditMode(this, args);
            if (args.Cancel && !forceExit) return false;
            inEditMode = false;
            ShowValue();
            OnAfterExitEditMode(this, EventArgs.Empty);
            return true;
        }

        public virtual void BeginInit() { }
        public virtual void EndInit() { }

        // What the embeddable editor asks of its control.
        public virtual bool SupportsDropDown { get { return false; } }
        public virtual bool IsDroppedDown { get { return false; } }
        public virtual void ShowDropDown(bool show) { }
        string IEditorOwnerControl.EditText { get { return Text; } }
    }

    public delegate void BeforeExitEditModeEventHandler(object sender, BeforeExitEditModeEventArgs e);

    public class UltraTextEditor : TextEditorControlBase
    {
        public override object Value { get { return Text; } set { base.Value = value; } }
        protected override object ParseText(string text) { return base.ParseText(text); }
    }

    /// <summary>A numeric editor: Value is a Decimal (or DBNull when empty and Nullable).</summary>
    public class UltraNumericEditorBase : TextEditorControlBase
    {
        /// <summary>
        /// Typed text is not held to MaskInput in this stub; only the empty display uses the mask.
        /// The library's editor accepts input only at the mask's positions.
        /// </summary>
        private string maskInput;
        private char promptChar = '_';
        // An empty editor shows its mask, so a new mask or prompt is shown at once.
        public string MaskInput { get { return maskInput; } set { maskInput = value; ShowValue(); } }
        public string FormatString { get; set; }
        public char PromptChar { get { return promptChar; } set { promptChar = value; ShowValue(); } }
        public Infragistics.Win.UltraWinMaskedEdit.MaskMode MaskDisplayMode { get; set; }
        public Infragistics.Win.UltraWinMaskedEdit.MaskMode MaskClipMode { get; set; }
        /// <summary>
        /// MinValue and MaxValue are only stored in this stub: ParseText and Value accept any
        /// decimal, unlike the library, which keeps the value within this range.
        /// </summary>
        public object MinValue { get; set; }
        public object MaxValue { get; set; }
        public IFormatProvider FormatProvider { get; set; }

        public UltraNumericEditorBase() { Nullable = false; TextAlign = HorizontalAlignment.Right; }

        protected override string FormatValue(object v)
        {
            if (v == null || v is DBNull) return EmptyMask();
            if (!string.IsNullOrEmpty(FormatString) && v is IFormattable) return ((IFormattable)v).ToString(FormatString, FormatProvider ?? CultureInfo.CurrentCulture);
            return base.FormatValue(v);
        }

        /// <summary>The mask as the control shows it with no value: its input positions as prompts, its literals
        /// ({LOC}: the culture's decimal separator); {double:-I.F} stands for a sign, I digits and F decimals.</summary>
        private string EmptyMask()
        {
            string mask = System.Text.RegularExpressions.Regex.Replace(MaskInput ?? string.Empty, @"\{(?:double|currency):(-?)(\d+)(?:\.(\d+))?\}", m =>
                (m.Groups[1].Length > 0 ? "#" : "") + new string('n', int.Parse(m.Groups[2].Value)) + (m.Groups[3].Success && m.Groups[3].Value != "0" ? "." + new string('n', int.Parse(m.Groups[3].Value)) : ""));
            bool loc = mask.StartsWith("{LOC}");
            string separator = loc ? NumberFormatInfo.GetInstance(FormatProvider ?? CultureInfo.CurrentCulture).NumberDecimalSeparator : ".";
            var shown = new System.Text.StringBuilder();
            foreach (char c in loc ? mask.Substring(5) : mask)
                shown.Append("n#9".IndexOf(c) >= 0 ? PromptChar.ToString() : c == '.' ? separator : c.ToString());
            return shown.ToString();
        }

        protected override object ParseText(string text)
        {
            decimal d;
            string t = (text ?? string.Empty).Replace(PromptChar.ToString(), string.Empty).Trim();
            if (decimal.TryParse(t, NumberStyles.Number, FormatProvider ?? CultureInfo.CurrentCulture, out d)) return d;
            return Nullable ? (object)DBNull.Value : 0m;
        }
    }

    public class UltraNumericEditor : UltraNumericEditorBase { }
    public class UltraCurrencyEditor : UltraNumericEditorBase { }

    /// <summary>A date editor: Value is a Date (or Nothing); the drop-down shows a month calendar.</summary>
    public class UltraDateTimeEditor : TextEditorControlBase
    {
        private ToolStripDropDown dropDown;

        protected override EmbeddableEditorBase CreateEditor() { return new DateTimeEditor(); }
        public DateTimeEditor DateTimeEditor { get { return (DateTimeEditor)Editor; } }
        public string MaskInput { get; set; }
        public string FormatString { get; set; }
        public char PromptChar { get; set; } = '_';
        /// <summary>
        /// MinDate and MaxDate are only stored in this stub, so a typed or calendar date outside
        /// them is accepted, unlike the library, which holds the value within them.
        /// </summary>
        public DateTime MinDate { get; set; } = DateTime.MinValue;
        public DateTime MaxDate { get; set; } = DateTime.MaxValue;
        public IFormatProvider FormatProvider { get; set; }
        public DateTime DateTime
        {
            get { return Value is DateTime ? (DateTime)Value : DateTime.Today; }
            set { Value = value; }
        }

        protected override string FormatValue(object v)
        {
            if (DataFilter == null && v is DateTime)
                return ((DateTime)v).ToString(string.IsNullOrEmpty(FormatString) ? "d" : FormatString, FormatProvider ?? CultureInfo.CurrentCulture);
            return base.FormatValue(v);
        }

        protected override object ParseText(string text)
        {
            object v = base.ParseText(text);
            if (v is string)
            {
                DateTime d;
                if (DateTime.TryParse(((string)v).Replace(PromptChar.ToString(), string.Empty), FormatProvider ?? CultureInfo.CurrentCulture, DateTimeStyles.None, out d)) return d;
                return null;
            }
            return v;
        }

        public override bool SupportsDropDown { get { return true; } }
        public override bool IsDroppedDown { get { return dropDown != null && dropDown.Visible; } }
        public override void ShowDropDown(bool show)
        {
            if (!show) { dropDown?.Close(); return; }
            var args = new CancelEventArgs();
            OnBeforeDropDown(this, args);
            if (args.Cancel) return;
            var calendar = new MonthCalendar { MaxSelectionCount = 1 };
            if (Value is DateTime) calendar.SetDate((DateTime)Value);
            dropDown = new ToolStripDropDown();
            dropDown.Items.Add(new ToolStripControlHost(calendar));
            calendar.DateSelected += (s, e) => { Value = e.Start; dropDown.Close(); };
            dropDown.Show(this, new Point(0, Height));
        }

        protected override void OnKeyDown(KeyEventArgs e)
        {
            if (e.KeyCode == Keys.F4 || (e.Alt && e.KeyCode == Keys.Down)) { ShowDropDown(!IsDroppedDown); e.Handled = true; }
            base.OnKeyDown(e);
        }
    }

    /// <summary>A colour editor: Value and Color hold the chosen colour; the drop-down is a colour dialog.</summary>
    public class UltraColorPicker : TextEditorControlBase
    {
        protected override EmbeddableEditorBase CreateEditor() { return new ColorPickerEditor(); }
        public event EventHandler ColorChanged;
        public bool AllowEmpty { get; set; }
        public bool AllowTransparent { get; set; }
        public Color DefaultColor { get; set; }
        public Color Color
        {
            get { return Value is Color ? (Color)Value : Color.Empty; }
            set { Value = value; }
        }
        public string ColorHtml { get { return ColorTranslator.ToHtml(Color); } set { Color = ColorTranslator.FromHtml(value); } }
        public int ColorOle { get { return ColorTranslator.ToOle(Color); } set { Color = ColorTranslator.FromOle(value); } }

        protected override string FormatValue(object v) { return v is Color ? ((Color)v).Name : base.FormatValue(v); }
        protected override object ParseText(string text)
        {
            if (string.IsNullOrEmpty(text)) return AllowEmpty ? Color.Empty : DefaultColor;
            try { return ColorTranslator.FromHtml(text); } catch { return Color; }
        }
        protected override void OnValueChanged(object sender, EventArgs args)
        {
            if (Value is Color) BackColor = (Color)Value == Color.Empty ? SystemColors.Window : Color.FromArgb(255, (Color)Value);
            base.OnValueChanged(sender, args);
            ColorChanged?.Invoke(this, EventArgs.Empty);
        }
        public override bool SupportsDropDown { get { return true; } }
        public override void ShowDropDown(bool show)
        {
            if (!show) return;
            using (var dialog = new ColorDialog { Color = Color })
                if (dialog.ShowDialog(this) == DialogResult.OK) Color = dialog.Color;
        }
        protected override void OnDoubleClick(EventArgs e) { ShowDropDown(true); base.OnDoubleClick(e); }
    }

    /// <summary>A check box whose Value is its checked state (Boolean, or DBNull when indeterminate).</summary>
    [DefaultBindingProperty("Value")]
    public class UltraCheckEditor : CheckBox, ISupportInitialize
    {
        private readonly AppearanceHolder appearance;
        public UltraCheckEditor() { appearance = new AppearanceHolder(this); }

        public event EventHandler ValueChanged;
        public AppearanceBase Appearance { get { return appearance.Value; } set { appearance.Value = value; } }
        public void ResetAppearance() { appearance.Reset(); }
        public AppearanceBase CheckedAppearance { get; set; }
        public AppearanceBase IndeterminateAppearance { get; set; }
        public TextRenderingMode TextRenderingMode { get; set; }
        public Color ImageTransparentColor { get; set; }
        public new UIElementBorderStyle BorderStyle { get; set; }

        [Bindable(true)]
        public object Value
        {
            get { return CheckState == CheckState.Indeterminate ? (object)DBNull.Value : Checked; }
            set
            {
                if (value == null || value is DBNull) CheckState = ThreeState ? CheckState.Indeterminate : CheckState.Unchecked;
                else Checked = Convert.ToBoolean(value);
            }
        }

        /// <summary>The checked state as a Boolean, for bindings to Boolean columns.</summary>
        [Bindable(true)]
        public bool CheckedValue { get { return Checked; } set { Checked = value; } }
        public event EventHandler CheckedValueChanged;

        protected virtual void OnCheckedValueChanged()
        {
            ValueChanged?.Invoke(this, EventArgs.Empty);
            CheckedValueChanged?.Invoke(this, EventArgs.Empty);
        }
        protected override void OnCheckStateChanged(EventArgs e)
        {
            base.OnCheckStateChanged(e);
            OnCheckedValueChanged();
        }

        public void BeginInit() { }
        public void EndInit() { }
    }
}

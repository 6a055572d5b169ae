// Stand-in for the Infragistics WinForms controls: Appearance, AppearanceBase, FontData.
// An appearance holds the colours, font and alignment the callers set; the controls of this
// stand-in apply BackColor, ForeColor, FontData and TextHAlign; the rest is stored only.
using System;
using System.ComponentModel;
using System.Drawing;

namespace Infragistics.Win
{
    public abstract class AppearanceBase : Component
    {
        private Color backColor = Color.Empty, foreColor = Color.Empty;
        private HAlign textHAlign = HAlign.Default;
        private VAlign textVAlign = VAlign.Default;
        private object image;
        private readonly FontData fontData;

        protected AppearanceBase()
        {
            fontData = new FontData(this);
        }

        /// <summary>Raised when a property that reaches the control changes.</summary>
        public event EventHandler Changed;
        internal void NotifyChanged() { Changed?.Invoke(this, EventArgs.Empty); }

        public Color BackColor { get { return backColor; } set { backColor = value; NotifyChanged(); } }
        public Color ForeColor { get { return foreColor; } set { foreColor = value; NotifyChanged(); } }
        public HAlign TextHAlign { get { return textHAlign; } set { textHAlign = value; NotifyChanged(); } }
        public VAlign TextVAlign { get { return textVAlign; } set { textVAlign = value; NotifyChanged(); } }
        public string TextHAlignAsString { get { return textHAlign.ToString(); } set { TextHAlign = (HAlign)Enum.Parse(typeof(HAlign), value, true); } }
        public string TextVAlignAsString { get { return textVAlign.ToString(); } set { TextVAlign = (VAlign)Enum.Parse(typeof(VAlign), value, true); } }
        public object Image { get { return image; } set { image = value; NotifyChanged(); } }
        public FontData FontData { get { return fontData; } }
        public bool ShouldSerializeFontData() { return fontData.IsSet; }

        /// <summary>
        /// The controls of the real Infragistics library draw gradients, hatches, borders, alpha
        /// levels and background images from these members; no control of this stub reads them.
        /// </summary>
        public Color BackColor2 { get; set; }
        public Color BackColorDisabled { get; set; }
        public Color BackColorDisabled2 { get; set; }
        public Color ForeColorDisabled { get; set; }
        public Color BorderColor { get; set; }
        public Color BorderColor2 { get; set; }
        public GradientStyle BackGradientStyle { get; set; } = GradientStyle.None;
        public GradientAlignment BackGradientAlignment { get; set; }
        public BackHatchStyle BackHatchStyle { get; set; }
        public Alpha ThemedElementAlpha { get; set; }
        public Alpha BorderAlpha { get; set; }
        public Alpha ImageBackgroundAlpha { get; set; }
        public Alpha BackColorAlpha { get; set; }
        public Alpha ForegroundAlpha { get; set; }
        public int AlphaLevel { get; set; }
        public void ResetAlphaLevel() { AlphaLevel = 0; }
        public void ResetBackColor() { BackColor = Color.Empty; }
        public void ResetForeColor() { ForeColor = Color.Empty; }
        public Color BorderColor3DBase { get; set; }
        public TextTrimming TextTrimming { get; set; }
        public Image ImageBackground { get; set; }
        public ImageBackgroundStyle ImageBackgroundStyle { get; set; }
        public ImageBackgroundStretchMargins ImageBackgroundStretchMargins { get; set; }
        public HAlign ImageHAlign { get; set; }
        public VAlign ImageVAlign { get; set; }

        /// <summary>The font this appearance gives over a control's own font.</summary>
        public Font GetFont(Font baseFont)
        {
            if (baseFont == null) baseFont = System.Windows.Forms.Control.DefaultFont;
            if (!fontData.IsSet) return baseFont;
            FontStyle style = baseFont.Style;
            style = Apply(style, FontStyle.Bold, fontData.Bold);
            style = Apply(style, FontStyle.Italic, fontData.Italic);
            style = Apply(style, FontStyle.Underline, fontData.Underline);
            style = Apply(style, FontStyle.Strikeout, fontData.Strikeout);
            string name = string.IsNullOrEmpty(fontData.Name) ? baseFont.Name : fontData.Name;
            float size = fontData.SizeInPoints > 0 ? fontData.SizeInPoints : baseFont.SizeInPoints;
            return new Font(name, size, style, GraphicsUnit.Point);
        }

        private static FontStyle Apply(FontStyle style, FontStyle flag, DefaultableBoolean value)
        {
            if (value == DefaultableBoolean.True) return style | flag;
            if (value == DefaultableBoolean.False) return style & ~flag;
            return style;
        }

        /// <summary>Gives a control the colours and font this appearance sets.</summary>
        public void ApplyTo(System.Windows.Forms.Control control)
        {
            if (control == null) return;
            if (!backColor.IsEmpty)
            {
                // WinForms refuses a transparent colour on controls that can't show one (a text
                // box): such a control keeps its own colour.
                try { control.BackColor = backColor; }
                catch (ArgumentException) { }
            }
            if (!foreColor.IsEmpty) control.ForeColor = foreColor;
            if (fontData.IsSet) control.Font = GetFont(control.Font);
        }
    }

    public class Appearance : AppearanceBase
    {
        public Appearance() { }
        public Appearance(string key) { Key = key; }
        public string Key { get; set; }
    }

    [TypeConverter(typeof(ExpandableObjectConverter))]
    public class FontData
    {
        private readonly AppearanceBase owner;
        private DefaultableBoolean bold, italic, underline, strikeout;
        private string name;
        private float size;

        internal FontData(AppearanceBase owner) { this.owner = owner; }

        internal bool IsSet
        {
            get { return bold != DefaultableBoolean.Default || italic != DefaultableBoolean.Default || underline != DefaultableBoolean.Default || strikeout != DefaultableBoolean.Default || !string.IsNullOrEmpty(name) || size > 0; }
        }

        public DefaultableBoolean Bold { get { return bold; } set { bold = value; owner.NotifyChanged(); } }
        public DefaultableBoolean Italic { get { return italic; } set { italic = value; owner.NotifyChanged(); } }
        public DefaultableBoolean Underline { get { return underline; } set { underline = value; owner.NotifyChanged(); } }
        public DefaultableBoolean Strikeout { get { return strikeout; } set { strikeout = value; owner.NotifyChanged(); } }
        public string BoldAsString { get { return bold.ToString(); } set { Bold = Parse(value); } }
        public string ItalicAsString { get { return italic.ToString(); } set { Italic = Parse(value); } }
        public string StrikeoutAsString { get { return strikeout.ToString(); } set { Strikeout = Parse(value); } }
        public string Name { get { return name; } set { name = value; owner.NotifyChanged(); } }
        public float SizeInPoints { get { return size; } set { size = value; owner.NotifyChanged(); } }

        private static DefaultableBoolean Parse(string s)
        {
            return (DefaultableBoolean)Enum.Parse(typeof(DefaultableBoolean), s, true);
        }
    }

    public struct ImageBackgroundStretchMargins
    {
        public ImageBackgroundStretchMargins(int left, int top, int right, int bottom)
        {
            Left = left; Top = top; Right = right; Bottom = bottom;
        }
        public int Left { get; }
        public int Top { get; }
        public int Right { get; }
        public int Bottom { get; }
    }

    /// <summary>Keeps a control's look in step with an appearance.</summary>
    internal sealed class AppearanceHolder
    {
        private readonly System.Windows.Forms.Control control;
        private AppearanceBase appearance;

        public AppearanceHolder(System.Windows.Forms.Control control) { this.control = control; }

        public AppearanceBase Value
        {
            get
            {
                if (appearance == null) Value = new Appearance();
                return appearance;
            }
            set
            {
                if (appearance != null) appearance.Changed -= OnChanged;
                appearance = value;
                if (appearance != null)
                {
                    appearance.Changed += OnChanged;
                    appearance.ApplyTo(control);
                }
            }
        }

        public bool HasValue { get { return appearance != null; } }
        public void Reset() { Value = new Appearance(); }
        private void OnChanged(object sender, EventArgs e) { appearance.ApplyTo(control); }
    }
}

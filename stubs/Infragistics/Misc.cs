// Stand-in for the Infragistics WinForms controls: UltraLabel, UltraButton (Misc),
// UltraMaskedEdit and ScrollBarLook. Plain Label/Button/TextBox that take an Appearance.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;
using Infragistics.Win;
using Infragistics.Win.UltraWinEditors;

namespace Infragistics.Win.Misc
{
    public class UltraLabel : Label
    {
        private readonly AppearanceHolder appearance;
        public UltraLabel() { appearance = new AppearanceHolder(this); }
        public AppearanceBase Appearance { get { return appearance.Value; } set { appearance.Value = value; ApplyAlignment(); } }
        public UIElementBorderStyle BorderStyleInner { get; set; }
        public UIElementBorderStyle BorderStyleOuter { get; set; }
        public bool WrapText { get; set; } = true;
        /// <summary>Horizontal and vertical space between the border and the text.</summary>
        public new System.Drawing.Size Padding
        {
            get { return new System.Drawing.Size(base.Padding.Left, base.Padding.Top); }
            set { base.Padding = new System.Windows.Forms.Padding(value.Width, value.Height, value.Width, value.Height); }
        }

        /// <summary>
        /// Unlike the library's label, which reads alignment from its appearance as it draws,
        /// alignment is copied into TextAlign only when Appearance is assigned; Middle and Right
        /// give 1&lt;&lt;(1*4+2) = 64, MiddleRight.
        /// </summary>
        private void ApplyAlignment()
        {
            if (!appearance.HasValue) return;
            AppearanceBase a = appearance.Value;
            if (a.TextHAlign == HAlign.Default && a.TextVAlign == VAlign.Default) return;
            int h = a.TextHAlign == HAlign.Center ? 1 : a.TextHAlign == HAlign.Right ? 2 : 0;
            int v = a.TextVAlign == VAlign.Middle ? 1 : a.TextVAlign == VAlign.Bottom ? 2 : 0;
            TextAlign = (ContentAlignment)(1 << (v * 4 + h));
        }
    }

    public class UltraButton : Button
    {
        private readonly AppearanceHolder appearance;
        private bool acceptsFocus = true;
        public UltraButton() { appearance = new AppearanceHolder(this); }
        public AppearanceBase Appearance { get { return appearance.Value; } set { appearance.Value = value; if (value != null && value.Image is Image) Image = (Image)value.Image; } }
        public AppearanceBase PressedAppearance { get; set; }
        public AppearanceBase HotTrackAppearance { get; set; }
        /// <summary>
        /// ButtonStyle, ShowFocusRect, ShowOutline, UseOsThemes and UseHotTracking are only stored
        /// and leave the Button's drawing as it is.
        /// </summary>
        public UIElementButtonStyle ButtonStyle { get; set; }
        public bool ShowFocusRect { get; set; } = true;
        public bool ShowOutline { get; set; } = true;
        public DefaultableBoolean UseOsThemes { get; set; }
        public bool UseAppStyling { get; set; }
        public bool UseHotTracking { get; set; }
        public Size ImageSize { get; set; }
        public Color ImageTransparentColor { get; set; }

        /// <summary>A button that does not accept focus leaves it where it was when clicked.</summary>
        public bool AcceptsFocus
        {
            get { return acceptsFocus; }
            set { acceptsFocus = value; SetStyle(ControlStyles.Selectable, value); }
        }
    }
}

namespace Infragistics.Win.UltraWinMaskedEdit
{
    public enum DurationMode { None }
    public enum EditAsType { DataTypeMask, Integer, String }
    public enum MaskMode { Always, IncludeLiterals, Raw }

    /// <summary>A text editor whose Value follows EditAs (an Integer or the text).</summary>
    public class UltraMaskedEdit : TextEditorControlBase
    {
        /// <summary>
        /// InputMask is only stored: typing is not masked as in the library's editor, and ParseText
        /// just drops PromptChar and trims.
        /// </summary>
        public string InputMask { get; set; }
        public EditAsType EditAs { get; set; }
        public char PromptChar { get; set; } = '_';
        public object MinValue { get; set; }
        public object MaxValue { get; set; }
        public MaskMode DataMode { get; set; }
        public MaskMode DisplayMode { get; set; }
        public MaskMode ClipMode { get; set; }
        public MaskMode MaskDisplayMode { get; set; }
        public MaskMode MaskClipMode { get; set; }

        protected override object ParseText(string text)
        {
            string t = (text ?? string.Empty).Replace(PromptChar.ToString(), string.Empty).Trim();
            if (EditAs == EditAsType.Integer)
            {
                int i;
                if (int.TryParse(t, NumberStyles.Integer, CultureInfo.CurrentCulture, out i)) return i;
                return Nullable ? (object)DBNull.Value : 0;
            }
            return t;
        }
    }
}

namespace Infragistics.Win.UltraWinScrollBar
{
    /// <summary>How scroll bars look; stored only.</summary>
    public class ScrollBarLook
    {
        public AppearanceBase Appearance { get; set; }
        public AppearanceBase AppearanceHorizontal { get; set; }
        public AppearanceBase AppearanceVertical { get; set; }
        public AppearanceBase ThumbAppearance { get; set; }
        public AppearanceBase TrackAppearance { get; set; }
        public AppearanceBase TrackAppearanceHorizontal { get; set; }
        public AppearanceBase TrackAppearanceVertical { get; set; }
    }
}

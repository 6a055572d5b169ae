// Stand-in for Syncfusion's WinForms MetroForm and tab controls (not served by any registry).
// Written from Back end's callers: a plain Form/TabControl keeping the styling properties they set.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Syncfusion.Windows.Forms
{
    /// <summary>A form whose caption bar and border colours are kept as properties.</summary>
    public class MetroForm : Form
    {
        public Color BorderColor { get; set; }
        public int BorderThickness { get; set; } = 1;
        public Color CaptionBarColor { get; set; }
        public int CaptionBarHeight { get; set; } = 30;
        public Color CaptionButtonColor { get; set; }
        public Color CaptionButtonHoverColor { get; set; }
        public Font CaptionFont { get; set; }
        public Color CaptionForeColor { get; set; }
        public Color MetroColor { get; set; }
        public bool ShowMaximizeBox { get => MaximizeBox; set => MaximizeBox = value; }
        public bool ShowMinimizeBox { get => MinimizeBox; set => MinimizeBox = value; }
        /// <summary>A shadow under the window (the window class's drop-shadow style while it is set).</summary>
        public bool DropShadow { get; set; }
        protected override CreateParams CreateParams
        {
            get
            {
                var cp = base.CreateParams;
                if (DropShadow) cp.ClassStyle |= 0x20000;
                return cp;
            }
        }
    }
}

namespace Syncfusion.Windows.Forms.Tools
{
    /// <summary>Marker for the tab look set through TabControlAdv.TabStyle.</summary>
    public class TabRenderer2D { }

    public class TabPageAdv : TabPage
    {
        public TabPageAdv() { }
        public TabPageAdv(string text) : base(text) { }
        public Image Image { get; set; }
        public Size ImageSize { get; set; }
        public bool ShowCloseButton { get; set; }
        public Color TabBackColor { get; set; }
        public bool ThemesEnabled { get; set; }
    }

    public class TabControlAdv : TabControl, ISupportInitialize
    {
        public Color ActiveTabColor { get; set; }
        public Font ActiveTabFont { get; set; }
        public Color ActiveTabForeColor { get; set; }
        public Color InactiveTabColor { get; set; }
        public Color InActiveTabForeColor { get; set; }
        public Size BeforeTouchSize { get; set; }
        public Color CloseButtonForeColor { get; set; }
        public Color CloseButtonHoverForeColor { get; set; }
        public Color CloseButtonPressedForeColor { get; set; }
        public bool CloseTabOnMiddleClick { get; set; }
        public Color SeparatorColor { get; set; }
        public bool ShowSeparator { get; set; }
        public Color TabPanelBackColor { get; set; }
        public Type TabStyle { get; set; }
        public string ThemeName { get; set; }
        public bool ThemesEnabled { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }
}

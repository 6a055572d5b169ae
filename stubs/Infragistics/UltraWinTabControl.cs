// Stand-in for the Infragistics WinForms controls: UltraTabControl, its tabs and tab pages.
// A strip of tab headers over a client area; clicking a header shows its page; the shared
// controls page's controls are shown on whichever page is selected.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using Infragistics.Win;

namespace Infragistics.Win.UltraWinTabs
{
}

namespace Infragistics.Win.UltraWinTabControl
{
    using Infragistics.Win.UltraWinTabs;

    public class UltraTab
    {
        private string text;
        private bool visible = true, enabled = true;
        internal UltraTabControl Control { get; set; }

        public UltraTab() { }
        public UltraTab(string key, string text) { Key = key; this.text = text; }
        /// <summary>The designer's form for a tab that starts as the selected one.</summary>
        public UltraTab(bool selected) { initiallySelected = selected; }
        internal bool initiallySelected;

        public string Key { get; set; }
        public string Text { get { return text; } set { text = value; Control?.Invalidate(); } }
        public object Tag { get; set; }
        public string ToolTipText { get; set; }
        public UltraTabPageControl TabPage { get; set; }
        public bool Visible { get { return visible; } set { visible = value; Control?.OnTabStateChanged(this); } }
        public bool Enabled { get { return enabled; } set { enabled = value; Control?.OnTabStateChanged(this); } }
        public int Index { get { return Control == null ? -1 : Control.Tabs.IndexOf(this); } }
        public bool Selected { get { return Control != null && Control.SelectedTab == this; } set { if (value && Control != null) Control.SelectedTab = this; } }
        public bool Active { get { return Selected; } set { Selected = value; } }
        /// <summary>
        /// Painting here never reads the tab's appearances, nor its ToolTipText. Only the control's
        /// ActiveTabAppearance.BackColor colours a header. Infragistics draws each tab with these
        /// appearances and shows its tooltip.
        /// </summary>
        public AppearanceBase Appearance { get; set; }
        public AppearanceBase ActiveAppearance { get; set; }
        public AppearanceBase SelectedAppearance { get; set; }
        public AppearanceBase ClientAreaAppearance { get; set; }
    }

    public class UltraTabsCollection : IEnumerable
    {
        private readonly UltraTabControl owner;
        private readonly List<UltraTab> tabs = new List<UltraTab>();
        internal UltraTabsCollection(UltraTabControl owner) { this.owner = owner; }

        public int Count { get { return tabs.Count; } }
        public UltraTab this[int index] { get { return tabs[index]; } }
        public UltraTab this[string key] { get { return tabs.Find(t => string.Equals(t.Key, key, StringComparison.OrdinalIgnoreCase)); } }
        public UltraTab Add(UltraTab tab) { tab.Control = owner; tabs.Add(tab); owner.OnTabsChanged(); return tab; }
        public UltraTab Add(string key, string text) { return Add(new UltraTab(key, text)); }
        public void AddRange(UltraTab[] range) { foreach (var t in range) { t.Control = owner; tabs.Add(t); } owner.OnTabsChanged(); foreach (var t in range) if (t.initiallySelected) t.Selected = true; }
        public void Remove(UltraTab tab) { tabs.Remove(tab); owner.OnTabsChanged(); }
        public bool Exists(string key) { return this[key] != null; }
        public int IndexOf(UltraTab tab) { return tabs.IndexOf(tab); }
        public IEnumerator GetEnumerator() { return tabs.GetEnumerator(); }
    }

    public class UltraTabPageControl : Panel
    {
        /// <summary>The tab showing this page.</summary>
        public UltraTab Tab
        {
            get
            {
                var control = Parent as UltraTabControl;
                if (control == null) return null;
                foreach (UltraTab t in control.Tabs) if (t.TabPage == this) return t;
                return null;
            }
        }
    }

    public class UltraTabSharedControlsPage : UltraTabPageControl { }

    public class SelectedTabChangedEventArgs : EventArgs
    {
        public SelectedTabChangedEventArgs(UltraTab previousSelectedTab, UltraTab tab) { PreviousSelectedTab = previousSelectedTab; Tab = tab; }
        public UltraTab PreviousSelectedTab { get; }
        public UltraTab Tab { get; }
    }
    public delegate void SelectedTabChangedEventHandler(object sender, SelectedTabChangedEventArgs e);

    public class SelectedTabChangingEventArgs : CancelEventArgs
    {
        public SelectedTabChangingEventArgs(UltraTab tab) { Tab = tab; }
        public UltraTab Tab { get; }
    }
    public delegate void SelectedTabChangingEventHandler(object sender, SelectedTabChangingEventArgs e);

    public class UltraTabControl : Control, ISupportInitialize
    {
        /// <summary>
        /// The header strip is always a fixed 22 pixels high across the top of the control, and the
        /// page area starts below it. The Infragistics control sizes its header area from its font
        /// and tab settings instead.
        /// </summary>
        private const int HeaderHeight = 22;
        private readonly UltraTabsCollection tabs;
        private readonly AppearanceHolder appearance;
        private UltraTab selected;
        private List<Control> sharedControls;

        public UltraTabControl()
        {
            tabs = new UltraTabsCollection(this);
            appearance = new AppearanceHolder(this);
            SetStyle(ControlStyles.SupportsTransparentBackColor | ControlStyles.ResizeRedraw | ControlStyles.UserPaint | ControlStyles.AllPaintingInWmPaint | ControlStyles.OptimizedDoubleBuffer, true);
        }

        public event SelectedTabChangingEventHandler SelectedTabChanging;
        public event SelectedTabChangedEventHandler SelectedTabChanged;

        public UltraTabsCollection Tabs { get { return tabs; } }
        public UltraTabSharedControlsPage SharedControlsPage { get; set; }
        public Control.ControlCollection SharedControls { get { return SharedControlsPage == null ? null : SharedControlsPage.Controls; } }
        public AppearanceBase Appearance { get { return appearance.Value; } set { appearance.Value = value; } }
        public AppearanceBase ActiveTabAppearance { get; set; } = new Appearance();
        public AppearanceBase SelectedTabAppearance { get; set; } = new Appearance();
        public AppearanceBase ClientAreaAppearance { get; set; } = new Appearance();
        public AppearanceBase TabHeaderAreaAppearance { get; set; } = new Appearance();
        /// <summary>
        /// Apart from TabSize, the settings from here to TabPadding are stored but never read in
        /// this stub, which always draws a single row of horizontal headers along the top. The
        /// control's own Appearance, SelectedTabAppearance, ClientAreaAppearance and
        /// TabHeaderAreaAppearance are likewise not drawn. In Infragistics these settings decide
        /// where the tabs sit, how they wrap into rows, how they are padded and how they look.
        /// </summary>
        public AlphaBlendMode AlphaBlendMode { get; set; }
        public TextRenderingMode TextRenderingMode { get; set; }
        public TabLayoutStyle TabLayoutStyle { get; set; }
        public TabOrientation TabOrientation { get; set; }
        public TextOrientation TextOrientation { get; set; }
        public Size TabSize { get; set; }
        public int TabsPerRow { get; set; }
        public int MaxVisibleTabRows { get; set; }
        public bool ShowPartialTabs { get; set; }
        public bool ShowToolTips { get; set; }
        public bool SupportThemes { get; set; }
        public Size TabPadding { get; set; }

        public UltraTab SelectedTab
        {
            get { return selected; }
            set
            {
                if (value == selected) return;
                var changing = new SelectedTabChangingEventArgs(value);
                OnSelectedTabChanging(changing);
                if (changing.Cancel) return;
                UltraTab previous = selected;
                selected = value;
                ShowSelectedPage();
                OnSelectedTabChanged(new SelectedTabChangedEventArgs(previous, selected));
            }
        }

        public UltraTab ActiveTab { get { return SelectedTab; } set { SelectedTab = value; } }

        protected virtual void OnSelectedTabChanging(SelectedTabChangingEventArgs e) { SelectedTabChanging?.Invoke(this, e); }
        protected virtual void OnSelectedTabChanged(SelectedTabChangedEventArgs e) { SelectedTabChanged?.Invoke(this, e); }

        internal void OnTabsChanged()
        {
            if (selected == null || !selected.Visible)
                foreach (UltraTab t in tabs) if (t.Visible) { SelectedTab = t; break; }
            ShowSelectedPage();
        }

        internal void OnTabStateChanged(UltraTab tab)
        {
            if (tab == selected && !tab.Visible)
            {
                UltraTab next = null;
                foreach (UltraTab t in tabs) if (t.Visible && t != tab) { next = t; break; }
                SelectedTab = next;
            }
            else if (selected == null && tab.Visible) SelectedTab = tab;
            Invalidate();
        }

        private Rectangle ClientArea { get { return new Rectangle(1, HeaderHeight + 1, Math.Max(0, Width - 2), Math.Max(0, Height - HeaderHeight - 2)); } }

        private void ShowSelectedPage()
        {
            if (SharedControlsPage != null && sharedControls == null && selected != null)
            {
                sharedControls = new List<Control>();
                foreach (Control c in SharedControlsPage.Controls) sharedControls.Add(c);
            }
            foreach (UltraTab t in tabs)
            {
                if (t.TabPage == null) continue;
                bool show = t == selected;
                if (show)
                {
                    t.TabPage.Bounds = ClientArea;
                    if (sharedControls != null) foreach (Control c in sharedControls) c.Parent = t.TabPage;
                    t.TabPage.BringToFront();
                }
                t.TabPage.Visible = show;
            }
            if (SharedControlsPage != null) SharedControlsPage.Visible = false;
            Invalidate();
        }

        protected override void OnLayout(LayoutEventArgs levent)
        {
            base.OnLayout(levent);
            if (selected != null && selected.TabPage != null) selected.TabPage.Bounds = ClientArea;
        }

        private IEnumerable<KeyValuePair<UltraTab, Rectangle>> HeaderBounds()
        {
            int x = 2;
            foreach (UltraTab t in tabs)
            {
                if (!t.Visible) continue;
                int w = TabSize.Width > 0 ? TabSize.Width : TextRenderer.MeasureText(t.Text ?? string.Empty, Font).Width + 16;
                yield return new KeyValuePair<UltraTab, Rectangle>(t, new Rectangle(x, 2, w, HeaderHeight - 2));
                x += w + 1;
            }
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            foreach (var h in HeaderBounds())
            {
                bool sel = h.Key == selected;
                Color back = sel ? (ActiveTabAppearance.BackColor.IsEmpty ? SystemColors.Window : ActiveTabAppearance.BackColor) : SystemColors.Control;
                using (var b = new SolidBrush(back)) e.Graphics.FillRectangle(b, h.Value);
                e.Graphics.DrawRectangle(SystemPens.ControlDark, h.Value);
                TextRenderer.DrawText(e.Graphics, h.Key.Text, Font, h.Value, h.Key.Enabled ? ForeColor : SystemColors.GrayText, TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter);
            }
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, HeaderHeight, Width - 1, Height - HeaderHeight - 1);
        }

        protected override void OnMouseDown(MouseEventArgs e)
        {
            base.OnMouseDown(e);
            foreach (var h in HeaderBounds())
                if (h.Value.Contains(e.Location) && h.Key.Enabled) { SelectedTab = h.Key; break; }
        }

        /// <summary>Holds back layout and painting while many tabs change; EndUpdate shows the result once.</summary>
        public void BeginUpdate() { SuspendLayout(); }
        /// <summary>
        /// BeginUpdate above only calls SuspendLayout, so tab changes made between the two calls
        /// still invalidate and repaint as they happen. In Infragistics, BeginUpdate also holds
        /// back painting until EndUpdate.
        /// </summary>
        public void EndUpdate() { ResumeLayout(); Invalidate(); }
        public void BeginInit() { }
        public void EndInit() { ShowSelectedPage(); }
    }
}

namespace Infragistics.Win.UltraWinTabs
{
    public enum TabLayoutStyle { SingleRowFixed, MultiRowSizeToFit }
    public enum TabOrientation { LeftTop, RightTop }
    public enum TextOrientation { Horizontal, VerticalLeftFacing, VerticalLeftFacing180 }
}

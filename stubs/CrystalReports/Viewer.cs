// Stand-in for CrystalDecisions.Windows.Forms (Crystal Reports XI's viewer, not served). Written from
// Back end's callers: a control that shows the given ReportDocument a page at a time (as its stand-in
// engine lays it out), moves between pages and prints it.
using System;
using System.Drawing;
using System.Windows.Forms;
using CrystalDecisions.CrystalReports.Engine;

namespace CrystalDecisions.Windows.Forms
{
    public enum UIComponent { None = 0, GroupTree = 1, Page = 2, Toolbar = 3 }
    public enum ToolPanelViewType { None = 0, GroupTree = 1, ParameterPanel = 2 }

    public class CrystalReportViewer : UserControl
    {
        /// <summary>
        /// Pages are shown as lines of monospaced text in a read-only text box, unlike the Crystal
        /// Reports viewer, which draws the formatted page.
        /// </summary>
        private readonly TextBox _page = new TextBox { Multiline = true, ReadOnly = true, ScrollBars = ScrollBars.Both, WordWrap = false, Dock = DockStyle.Fill, Font = new Font(FontFamily.GenericMonospace, 9) };
        private object _source;
        private int _current = 1;

        public CrystalReportViewer() { Controls.Add(_page); }

        /// <summary>
        /// These settings are only stored: this stub has no toolbar, group tree or parameter panel,
        /// so they change nothing, unlike the real viewer, where they show or hide those parts.
        /// </summary>
        public int ActiveViewIndex { get; set; }
        public bool EnableDrillDown { get; set; }
        public UIComponent InitialFocus { get; set; }
        public bool ShowCloseButton { get; set; }
        public bool ShowCopyButton { get; set; }
        public bool ShowExportButton { get; set; }
        public bool ShowGroupTreeButton { get; set; }
        public bool ShowLogo { get; set; }
        public bool ShowParameterPanelButton { get; set; }
        public bool ShowPrintButton { get; set; }
        public bool ShowRefreshButton { get; set; }
        public ToolPanelViewType ToolPanelView { get; set; }

        public object ReportSource
        {
            get => _source;
            set { _source = value; _current = 1; ShowPage(); }
        }

        private ReportDocument Document => _source as ReportDocument;
        private int PageCount => Document == null ? 0 : Document.Pages().Count;

        private void ShowPage()
        {
            var d = Document;
            _page.Text = d == null ? "" : string.Join("\r\n", d.Pages()[_current - 1]);
        }

        public int GetCurrentPageNumber() => Document == null ? 0 : _current;
        public void ShowFirstPage() => ShowNthPage(1);
        public void ShowLastPage() => ShowNthPage(PageCount);
        public void ShowNextPage() => ShowNthPage(_current + 1);
        public void ShowPreviousPage() => ShowNthPage(_current - 1);
        public void ShowNthPage(int pageNumber)
        {
            if (Document == null) return;
            _current = Math.Max(1, Math.Min(PageCount, pageNumber));
            ShowPage();
        }

        /// <summary>Asks for a printer as the viewer's print button does, then prints the report.</summary>
        public void PrintReport()
        {
            var d = Document;
            if (d == null) return;
            using (var pd = d.CreatePrintDocument())
            using (var dlg = new PrintDialog { Document = pd, UseEXDialog = true })
            {
                if (dlg.ShowDialog(this) == DialogResult.OK) pd.Print();
            }
        }
    }
}

// Stand-in for Syncfusion's PDF viewer control and loaded-document parser (not served by any registry).
// Written from Back end's callers: PdfLoadedDocument reads a PDF file's pages and outline (uncompressed
// objects only); PdfViewerControl keeps the loaded document and the page shown and paints its place.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Drawing;
using System.IO;
using System.Text;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using Syncfusion.Pdf.Interactive;

namespace Syncfusion.Pdf.Parsing
{
    public class PdfLoadedDocument
    {
        private readonly Dictionary<int, string> _objects = new Dictionary<int, string>();
        private readonly List<PdfPageBase> _pages = new List<PdfPageBase>();
        private readonly Dictionary<int, PdfPageBase> _pageByObject = new Dictionary<int, PdfPageBase>();

        /// <summary>The document holds no open file (it is read whole when loaded); it only drops what it read.</summary>
        public void Dispose() { _objects.Clear(); _pages.Clear(); _pageByObject.Clear(); }

        public PdfLoadedDocument(string fileName)
        {
            FileName = fileName;
            string text = Encoding.GetEncoding(28591).GetString(File.ReadAllBytes(fileName));
            foreach (Match m in Regex.Matches(text, @"(\d+)\s+0\s+obj(.*?)endobj", RegexOptions.Singleline))
                _objects[int.Parse(m.Groups[1].Value)] = m.Groups[2].Value;
            foreach (var kv in _objects)
                if (Regex.IsMatch(kv.Value, @"/Type\s*/Page(?![s\w])"))
                {
                    // Every page is given the A4 size whatever its MediaBox says, and no page
                    // content is read, whereas Syncfusion takes each page's real size from the
                    // file.
                    var p = new PdfPageBase(new SizeF(595, 842), PointF.Empty);
                    _pages.Add(p);
                    _pageByObject[kv.Key] = p;
                }
            Bookmarks = new PdfBookmarkBase();
            foreach (var kv in _objects)
            {
                var o = Regex.Match(kv.Value, @"/Outlines\s+(\d+)\s+0\s+R");
                if (o.Success && _objects.TryGetValue(int.Parse(o.Groups[1].Value), out var outlines))
                    ReadChildren(outlines, Bookmarks, 0);
            }
        }

        public string FileName { get; }
        public IList<PdfPageBase> Pages => _pages;
        public PdfBookmarkBase Bookmarks { get; }

        private void ReadChildren(string parent, PdfBookmarkBase into, int depth)
        {
            var first = Regex.Match(parent, @"/First\s+(\d+)\s+0\s+R");
            if (!first.Success || depth > 32) return;
            int id = int.Parse(first.Groups[1].Value);
            var seen = new HashSet<int>();
            while (_objects.TryGetValue(id, out var item) && seen.Add(id))
            {
                var title = Regex.Match(item, @"/Title\s*\(((?:\\.|[^\\)])*)\)");
                var dest = Regex.Match(item, @"/D(?:est)?\s*\[\s*(\d+)\s+0\s+R");
                PdfPageBase page = null;
                if (dest.Success) _pageByObject.TryGetValue(int.Parse(dest.Groups[1].Value), out page);
                var b = new PdfBookmark(title.Success ? Regex.Unescape(title.Groups[1].Value.Replace("\\(", "(").Replace("\\)", ")")) : "",
                    new PdfDestination(page ?? (_pages.Count > 0 ? _pages[0] : null)));
                into.Children.Add(b);
                ReadChildren(item, b, depth + 1);
                var next = Regex.Match(item, @"/Next\s+(\d+)\s+0\s+R");
                if (!next.Success) break;
                id = int.Parse(next.Groups[1].Value);
            }
        }
    }
}

namespace Syncfusion.Pdf.Interactive
{
    public class PdfDestination
    {
        public PdfDestination(PdfPageBase page) { Page = page; }
        public PdfPageBase Page { get; }
    }

    /// <summary>An outline level: enumerating it gives its child bookmarks.</summary>
    public class PdfBookmarkBase : IEnumerable
    {
        internal readonly List<PdfBookmarkBase> Children = new List<PdfBookmarkBase>();
        public int Count => Children.Count;
        public IEnumerator GetEnumerator() => Children.GetEnumerator();
    }

    public class PdfBookmark : PdfBookmarkBase
    {
        public PdfBookmark(string title, PdfDestination destination) { Title = title; Destination = destination; }
        public string Title { get; set; }
        public PdfDestination Destination { get; set; }
    }
}

namespace Syncfusion.Windows.PdfViewer
{
    public class PdfViewerPrinterSettings
    {
        public PointF PrintLocation { get; set; }
    }
}

namespace Syncfusion.Windows.Forms.PdfViewer
{
    public enum ZoomMode { Default, FitPage, FitWidth }

    public class ToolbarItem { public bool IsVisible { get; set; } = true; }

    public class PdfViewerToolbarSettings
    {
        public ToolbarItem OpenButton { get; } = new ToolbarItem();
        public ToolbarItem SaveButton { get; } = new ToolbarItem();
    }

    public class PdfViewerControl : Control
    {
        public event EventHandler DocumentLoaded;
        public bool EnableNotificationBar { get; set; }
        public bool IsBookmarkEnabled { get; set; }
        public int PageBorderThickness { get; set; }
        public Syncfusion.Windows.PdfViewer.PdfViewerPrinterSettings PrinterSettings { get; set; }
        public int ScrollDisplacementValue { get; set; }
        public bool ShowHorizontalScrollBar { get; set; }
        public bool ShowToolBar { get; set; }
        public bool ShowVerticalScrollBar { get; set; }
        public ZoomMode ZoomMode { get; set; }
        public PdfViewerToolbarSettings ToolbarSettings { get; } = new PdfViewerToolbarSettings();
        public Syncfusion.Pdf.Parsing.PdfLoadedDocument LoadedDocument { get; private set; }
        public int CurrentPageIndex { get; private set; }

        public void Load(Syncfusion.Pdf.Parsing.PdfLoadedDocument document)
        {
            LoadedDocument = document;
            CurrentPageIndex = document.Pages.Count > 0 ? 1 : 0;
            Invalidate();
            DocumentLoaded?.Invoke(this, EventArgs.Empty);
        }

        public void GoToPageAtIndex(int index)
        {
            if (LoadedDocument == null || index < 1 || index > LoadedDocument.Pages.Count) return;
            CurrentPageIndex = index;
            Invalidate();
        }

        /// <summary>
        /// Only the file name and the page counter are painted, and the pages themselves are never
        /// rendered. The zoom, toolbar, scroll bar, border and printer settings have no effect in
        /// this stub.
        /// </summary>
        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (LoadedDocument == null) return;
            TextRenderer.DrawText(e.Graphics, Path.GetFileName(LoadedDocument.FileName) + "  " + CurrentPageIndex + " / " + LoadedDocument.Pages.Count,
                Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter);
        }
    }
}

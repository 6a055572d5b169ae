// Stand-in for CrystalDecisions.CrystalReports.Engine (Crystal Reports XI, not served). Written from
// Back end's callers. A .rpt file's layout is in the maker's own format and can't be opened here:
// Load only checks that the file is there and keeps its name. What a report shows, prints and exports
// is the data and the parameters it was given, as plain rows (parameters first, then the main table,
// then each subreport's table), paged at a fixed number of lines.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Drawing.Printing;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text;
using CrystalDecisions.Shared;

namespace CrystalDecisions.CrystalReports.Engine
{
    public class LoadSaveReportException : Exception
    {
        public LoadSaveReportException(string message) : base(message) { }
    }

    public class SubreportCollection
    {
        private readonly Dictionary<string, ReportDocument> _items = new Dictionary<string, ReportDocument>(StringComparer.OrdinalIgnoreCase);
        internal readonly List<string> Order = new List<string>();
        /// <summary>The layout can't be read, so a subreport exists once it is named.</summary>
        public ReportDocument this[string name]
        {
            get
            {
                if (!_items.TryGetValue(name, out var d))
                {
                    d = new ReportDocument { SubreportName = name };
                    _items[name] = d;
                    Order.Add(name);
                }
                return d;
            }
        }
        public int Count => _items.Count;
        internal void Clear() { _items.Clear(); Order.Clear(); }
    }

    public class ReportDocument : Component
    {
        /// <summary>Lines a page holds: A4 in 9 pt Courier with 12 pt lines and half-inch margins.</summary>
        public const int LinesPerPage = 64;

        private readonly List<DataTable> _tables = new List<DataTable>();
        private readonly List<KeyValuePair<string, object>> _parameters = new List<KeyValuePair<string, object>>();

        public string FileName { get; private set; } = "";
        public bool IsLoaded { get; private set; }
        internal string SubreportName { get; set; }
        public SubreportCollection Subreports { get; } = new SubreportCollection();
        public ExportOptions ExportOptions { get; } = new ExportOptions();

        /// <summary>
        /// Only checks that the file exists and keeps its name. Crystal Reports instead opens the
        /// .rpt and reads its layout, so a file it can't parse fails there but loads here.
        /// </summary>
        public void Load(string filename)
        {
            if (string.IsNullOrEmpty(filename) || !File.Exists(filename))
                throw new LoadSaveReportException("Load report failed: " + filename);
            Close();
            FileName = filename;
            IsLoaded = true;
        }

        public void Close()
        {
            _tables.Clear();
            _parameters.Clear();
            Subreports.Clear();
            IsLoaded = false;
            FileName = "";
        }

        /// <summary>
        /// Takes only a DataSet, a DataTable or null here, and any other object throws
        /// ArgumentException. Crystal Reports also takes data readers and collections of objects.
        /// </summary>
        public void SetDataSource(object dataSource)
        {
            _tables.Clear();
            if (dataSource is DataSet ds) { foreach (DataTable t in ds.Tables) _tables.Add(t); }
            else if (dataSource is DataTable dt) _tables.Add(dt);
            else if (dataSource != null) throw new ArgumentException("Unsupported data source: " + dataSource.GetType().FullName);
        }

        public void SetParameterValue(string name, object val)
        {
            int i = _parameters.FindIndex(p => string.Equals(p.Key, name, StringComparison.OrdinalIgnoreCase));
            if (i >= 0) _parameters[i] = new KeyValuePair<string, object>(name, val);
            else _parameters.Add(new KeyValuePair<string, object>(name, val));
        }

        // ---- rendering ----
        private static string Value(object v)
        {
            if (v == null || v is DBNull) return "";
            if (v is DateTime d) return d.TimeOfDay == TimeSpan.Zero ? d.ToString("d", CultureInfo.CurrentCulture) : d.ToString("g", CultureInfo.CurrentCulture);
            if (v is IFormattable f) return f.ToString(null, CultureInfo.CurrentCulture);
            return v.ToString();
        }

        /// <summary>The rows of a table as cells, header first.</summary>
        internal static List<string[]> Cells(DataTable t)
        {
            var rows = new List<string[]> { t.Columns.Cast<DataColumn>().Select(c => c.ColumnName).ToArray() };
            foreach (DataRow r in t.Rows)
                if (r.RowState != DataRowState.Deleted)
                    rows.Add(t.Columns.Cast<DataColumn>().Select(c => Value(r[c])).ToArray());
            return rows;
        }

        private static IEnumerable<string> Aligned(List<string[]> cells)
        {
            if (cells.Count == 0) yield break;
            int n = cells[0].Length;
            var w = new int[n];
            foreach (var row in cells) for (int i = 0; i < n; i++) w[i] = Math.Min(40, Math.Max(w[i], row[i].Length));
            foreach (var row in cells)
                yield return string.Join(" ", row.Select((s, i) => (s.Length > w[i] ? s.Substring(0, w[i]) : s.PadRight(w[i])))).TrimEnd();
        }

        private IEnumerable<string> Body()
        {
            foreach (var t in _tables) foreach (var l in Aligned(Cells(t))) yield return l;
            foreach (var name in Subreports.Order)
            {
                var sub = Subreports[name];
                yield return "";
                yield return "[" + name + "]";
                foreach (var l in sub.Body()) yield return l;
            }
        }

        /// <summary>The report as lines: its parameters, then its data.</summary>
        public IList<string> Lines()
        {
            var lines = new List<string>();
            foreach (var p in _parameters) lines.Add(p.Key + ": " + Value(p.Value));
            if (lines.Count > 0) lines.Add("");
            lines.AddRange(Body());
            return lines;
        }

        /// <summary>The report's lines cut into pages.</summary>
        public IList<IList<string>> Pages()
        {
            var lines = Lines();
            var pages = new List<IList<string>>();
            for (int i = 0; i < lines.Count; i += LinesPerPage) pages.Add(lines.Skip(i).Take(LinesPerPage).ToList());
            if (pages.Count == 0) pages.Add(new List<string>());
            return pages;
        }

        // ---- export ----
        public void ExportToDisk(ExportFormatType formatType, string fileName)
        {
            Write(formatType, fileName, Pages());
        }

        /// <summary>
        /// Only a disk-file destination works here, and any other throws InvalidOperationException.
        /// Crystal Reports can also export to mail and Exchange destinations.
        /// </summary>
        public void Export()
        {
            var dest = ExportOptions.ExportDestinationOptions as DiskFileDestinationOptions;
            if (ExportOptions.ExportDestinationType != ExportDestinationType.DiskFile || dest == null || string.IsNullOrEmpty(dest.DiskFileName))
                throw new InvalidOperationException("Only export to a disk file is available.");
            var pages = Pages();
            if (ExportOptions.ExportFormatOptions is PdfRtfWordFormatOptions o && o.UsePageRange)
            {
                int first = Math.Max(1, o.FirstPageNumber), last = Math.Min(pages.Count, o.LastPageNumber);
                pages = pages.Skip(first - 1).Take(Math.Max(0, last - first + 1)).ToList();
            }
            Write(ExportOptions.ExportFormatType, dest.DiskFileName, pages);
        }

        /// <summary>
        /// Every format writes the parameters and table rows as plain text lines, not the report's
        /// layout as Crystal Reports renders it. Excel gives tab-separated text, not a workbook,
        /// and HTML, CSV and the other formats throw NotSupportedException.
        /// </summary>
        private void Write(ExportFormatType format, string fileName, IList<IList<string>> pages)
        {
            switch (format)
            {
                case ExportFormatType.PortableDocFormat: WritePdf(fileName, pages); break;
                case ExportFormatType.Text: File.WriteAllText(fileName, string.Join("\r\n", pages.SelectMany(p => p)) + "\r\n", Encoding.UTF8); break;
                case ExportFormatType.WordForWindows:
                case ExportFormatType.RichText:
                case ExportFormatType.EditableRTF: WriteRtf(fileName, pages); break;
                case ExportFormatType.Excel: WriteTabs(fileName, true); break;
                case ExportFormatType.ExcelRecord: WriteTabs(fileName, false); break;
                default: throw new NotSupportedException("Export format not available in this stand-in: " + format);
            }
        }

        private static void WritePdf(string fileName, IList<IList<string>> pages)
        {
            var doc = new Syncfusion.Pdf.PdfDocument();
            doc.PageSettings.SetMargins(36, 36);
            var font = new Syncfusion.Pdf.Graphics.PdfStandardFont(Syncfusion.Pdf.Graphics.PdfFontFamily.Courier, 9);
            var brush = new Syncfusion.Pdf.Graphics.PdfSolidBrush(Color.Black);
            foreach (var p in pages)
            {
                var page = doc.Pages.Add();
                float y = 0;
                foreach (var l in p) { page.Graphics.DrawString(l, font, brush, new RectangleF(0, y, 0, 0), null); y += 12; }
            }
            doc.Save(fileName);
            doc.Close(true);
        }

        private static void WriteRtf(string fileName, IList<IList<string>> pages)
        {
            var sb = new StringBuilder(@"{\rtf1\ansi\ansicpg1252\deff0{\fonttbl{\f0\fmodern Courier New;}}\f0\fs18" + "\r\n");
            for (int i = 0; i < pages.Count; i++)
            {
                if (i > 0) sb.Append(@"\page" + "\r\n");
                foreach (var l in pages[i])
                {
                    foreach (char c in l)
                    {
                        if (c == '\\' || c == '{' || c == '}') sb.Append('\\').Append(c);
                        else if (c > 127) sb.Append(@"\u" + (short)c + "?");
                        else sb.Append(c);
                    }
                    sb.Append(@"\par" + "\r\n");
                }
            }
            sb.Append("}");
            File.WriteAllText(fileName, sb.ToString(), Encoding.ASCII);
        }

        /// <summary>Tab-separated rows Excel opens; data only leaves out the parameters and subreports.</summary>
        private void WriteTabs(string fileName, bool withAll)
        {
            var lines = new List<string>();
            if (withAll) foreach (var p in _parameters) lines.Add(p.Key + "\t" + Value(p.Value));
            foreach (var t in _tables) foreach (var row in Cells(t)) lines.Add(string.Join("\t", row));
            if (withAll)
                foreach (var name in Subreports.Order)
                    foreach (var t in Subreports[name]._tables) foreach (var row in Cells(t)) lines.Add(string.Join("\t", row));
            File.WriteAllText(fileName, string.Join("\r\n", lines) + "\r\n", Encoding.UTF8);
        }

        // ---- printing ----
        /// <summary>A print document that prints the report's pages.</summary>
        internal PrintDocument CreatePrintDocument()
        {
            var pages = Pages();
            int n = 0;
            var pd = new PrintDocument { DocumentName = Path.GetFileNameWithoutExtension(FileName) };
            pd.BeginPrint += (s, e) => n = 0;
            pd.PrintPage += (s, e) =>
            {
                using (var f = new Font(FontFamily.GenericMonospace, 9))
                {
                    float y = e.MarginBounds.Top;
                    foreach (var l in pages[n]) { e.Graphics.DrawString(l, f, Brushes.Black, e.MarginBounds.Left, y); y += f.GetHeight(e.Graphics); }
                }
                n++;
                e.HasMorePages = n < pages.Count;
            };
            return pd;
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing) Close();
            base.Dispose(disposing);
        }
    }
}

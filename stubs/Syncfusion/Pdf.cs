// Stand-in for Syncfusion's PDF library (not served by any registry). Written from Back end's callers:
// a small PDF 1.4 writer with the standard fonts, filled/stroked rectangles, text in a box and JPEG images.
// Digital signatures are not available in this stand-in: PdfSignature refuses with an exception.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Imaging;
using System.Globalization;
using System.IO;
using System.Text;

namespace Syncfusion.Pdf
{
    public enum PdfPageOrientation { Portrait, Landscape }

    public class PdfPageSettings
    {
        public PdfPageOrientation Orientation { get; set; }
        /// <summary>
        /// Pages default to A4 in points, measured with the y axis running downwards from the
        /// page's top-left corner.
        /// </summary>
        public SizeF Size { get; set; } = new SizeF(595, 842);
        public float MarginLeft { get; private set; }
        public float MarginTop { get; private set; }
        public void SetMargins(float leftRight, float topBottom) { MarginLeft = leftRight; MarginTop = topBottom; }
    }

    public class PdfPageBase
    {
        internal PdfPageBase(SizeF size, PointF origin) { Size = size; Graphics = new Graphics.PdfGraphics(size, origin); }
        public SizeF Size { get; }
        public Graphics.PdfGraphics Graphics { get; }
    }

    public class PdfPage : PdfPageBase
    {
        internal PdfPage(SizeF size, PointF origin) : base(size, origin) { }
    }

    public class PdfPageCollection : IEnumerable<PdfPageBase>
    {
        private readonly PdfDocument _doc;
        internal readonly List<PdfPageBase> Items = new List<PdfPageBase>();
        internal PdfPageCollection(PdfDocument doc) { _doc = doc; }
        public int Count => Items.Count;
        public PdfPageBase this[int index] => Items[index];
        public PdfPage Add()
        {
            var s = _doc.PageSettings;
            var size = s.Size;
            if (s.Orientation == PdfPageOrientation.Landscape && size.Height > size.Width) size = new SizeF(size.Height, size.Width);
            var p = new PdfPage(size, new PointF(s.MarginLeft, s.MarginTop));
            Items.Add(p);
            return p;
        }
        public IEnumerator<PdfPageBase> GetEnumerator() => Items.GetEnumerator();
        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator() => Items.GetEnumerator();
    }

    public class PdfDocumentBase { }

    public class PdfDocument : PdfDocumentBase
    {
        public PdfDocument() { Pages = new PdfPageCollection(this); }
        public PdfPageSettings PageSettings { get; } = new PdfPageSettings();
        public PdfPageCollection Pages { get; }

        public void Save(Stream stream)
        {
            var objs = new List<byte[]>();
            // 1: catalog, 2: pages; then per page: page, contents, resources (fonts/images)
            var fontNames = new[] { "Helvetica", "Helvetica-Bold", "Helvetica-Oblique", "Helvetica-BoldOblique",
                "Courier", "Courier-Bold", "Courier-Oblique", "Courier-BoldOblique",
                "Times-Roman", "Times-Bold", "Times-Italic", "Times-BoldItalic", "ZapfDingbats" };
            int fontBase = 3;
            var body = new List<string>();
            var binaries = new Dictionary<int, byte[]>();
            int next = fontBase + fontNames.Length;
            var kids = new StringBuilder();
            var pageObjs = new List<(int page, int content, Graphics.PdfGraphics g, SizeF size, List<int> imgs)>();
            foreach (var p in Pages.Items)
            {
                int po = next++, co = next++;
                var imgs = new List<int>();
                foreach (var im in p.Graphics.Images) imgs.Add(next++);
                pageObjs.Add((po, co, p.Graphics, p.Size, imgs));
                kids.Append(po).Append(" 0 R ");
            }
            var sections = new SortedDictionary<int, byte[]>();
            sections[1] = Ascii("<< /Type /Catalog /Pages 2 0 R >>");
            sections[2] = Ascii("<< /Type /Pages /Kids [" + kids + "] /Count " + Pages.Count + " >>");
            for (int i = 0; i < fontNames.Length; i++)
                sections[fontBase + i] = Ascii("<< /Type /Font /Subtype /Type1 /BaseFont /" + fontNames[i] +
                    (fontNames[i] == "ZapfDingbats" ? "" : " /Encoding /WinAnsiEncoding") + " >>");
            var fontRes = new StringBuilder("/Font << ");
            for (int i = 0; i < fontNames.Length; i++) fontRes.Append("/F" + i + " " + (fontBase + i) + " 0 R ");
            fontRes.Append(">>");
            foreach (var po in pageObjs)
            {
                var xo = new StringBuilder("/XObject << ");
                for (int i = 0; i < po.imgs.Count; i++)
                {
                    var im = po.g.Images[i];
                    xo.Append("/Im" + i + " " + po.imgs[i] + " 0 R ");
                    var head = Ascii("<< /Type /XObject /Subtype /Image /Width " + im.PixelWidth + " /Height " + im.PixelHeight +
                        " /ColorSpace /DeviceRGB /BitsPerComponent 8 /Filter /DCTDecode /Length " + im.Jpeg.Length + " >>\nstream\n");
                    sections[po.imgs[i]] = Concat(head, im.Jpeg, Ascii("\nendstream"));
                }
                xo.Append(">>");
                var content = Encoding.GetEncoding(1252).GetBytes(po.g.Content.ToString());
                sections[po.page] = Ascii("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 " + F(po.size.Width) + " " + F(po.size.Height) +
                    "] /Resources << " + fontRes + " " + xo + " >> /Contents " + po.content + " 0 R >>");
                sections[po.content] = Concat(Ascii("<< /Length " + content.Length + " >>\nstream\n"), content, Ascii("\nendstream"));
            }
            var ms = new MemoryStream();
            var hdr = Ascii("%PDF-1.4\n%\xE2\xE3\xCF\xD3\n");
            ms.Write(hdr, 0, hdr.Length);
            var offsets = new List<long>();
            foreach (var kv in sections)
            {
                offsets.Add(ms.Position);
                var a = Ascii(kv.Key + " 0 obj\n"); ms.Write(a, 0, a.Length);
                ms.Write(kv.Value, 0, kv.Value.Length);
                var b = Ascii("\nendobj\n"); ms.Write(b, 0, b.Length);
            }
            long xref = ms.Position;
            var x = new StringBuilder("xref\n0 " + (sections.Count + 1) + "\n0000000000 65535 f \n");
            foreach (var o in offsets) x.Append(o.ToString("0000000000") + " 00000 n \n");
            x.Append("trailer\n<< /Size " + (sections.Count + 1) + " /Root 1 0 R >>\nstartxref\n" + xref + "\n%%EOF\n");
            var t = Ascii(x.ToString()); ms.Write(t, 0, t.Length);
            ms.Position = 0;
            ms.CopyTo(stream);
        }

        public void Save(string fileName) { using (var f = File.Create(fileName)) Save(f); }
        public void Close(bool completely) { if (completely) Pages.Items.Clear(); }

        internal static string F(float v) => v.ToString("0.###", CultureInfo.InvariantCulture);
        private static byte[] Ascii(string s) => Encoding.GetEncoding(28591).GetBytes(s);
        private static byte[] Concat(params byte[][] parts)
        {
            var ms = new MemoryStream();
            foreach (var p in parts) ms.Write(p, 0, p.Length);
            return ms.ToArray();
        }
    }
}

namespace Syncfusion.Pdf.Graphics
{
    public enum PdfDashStyle { Solid, Dash, Dot, DashDot, DashDotDot, Custom }
    [Flags] public enum PdfFontStyle { Regular = 0, Bold = 1, Italic = 2, Underline = 4, Strikeout = 8 }
    public enum PdfFontFamily { Helvetica, Courier, TimesRoman, Symbol, ZapfDingbats }
    public enum PdfTextAlignment { Left, Center, Right, Justify }
    public enum PdfVerticalAlignment { Top, Middle, Bottom }

    public abstract class PdfBrush { }
    public class PdfSolidBrush : PdfBrush
    {
        public PdfSolidBrush(Color color) { Color = color; }
        public Color Color { get; set; }
    }

    public class PdfPen
    {
        public PdfPen(Color color, float width) { Color = color; Width = width; }
        public Color Color { get; set; }
        public float Width { get; set; }
        public PdfDashStyle DashStyle { get; set; }
    }

    public abstract class PdfFont
    {
        protected PdfFont(float size, PdfFontStyle style) { Size = size; Style = style; }
        public float Size { get; }
        public PdfFontStyle Style { get; }
        internal abstract int ResourceIndex { get; }
        /// <summary>Average glyph width of the standard fonts, as a share of the size.</summary>
        internal virtual float MeasureWidth(string s) => s.Length * Size * (ResourceIndex >= 4 && ResourceIndex <= 7 ? 0.6f : 0.5f);
    }

    public class PdfStandardFont : PdfFont
    {
        public PdfStandardFont(PdfFontFamily family, float size, PdfFontStyle style = PdfFontStyle.Regular) : base(size, style) { FontFamily = family; }
        public PdfFontFamily FontFamily { get; }
        internal override int ResourceIndex
        {
            get
            {
                int v = ((Style & PdfFontStyle.Bold) != 0 ? 1 : 0) + ((Style & PdfFontStyle.Italic) != 0 ? 2 : 0);
                switch (FontFamily)
                {
                    case PdfFontFamily.Courier: return 4 + v;
                    case PdfFontFamily.TimesRoman: return 8 + v;
                    // The Symbol family is set in ZapfDingbats in this stub, unlike Syncfusion,
                    // which uses the Symbol font for it.
                    case PdfFontFamily.Symbol:
                    case PdfFontFamily.ZapfDingbats: return 12;
                    default: return v;
                }
            }
        }
    }

    /// <summary>This stand-in embeds no TrueType data: the text is set in Helvetica of the same size and style.</summary>
    public class PdfTrueTypeFont : PdfFont
    {
        /// <summary>
        /// The Font argument and the unicode and embed flags are ignored, and only Bold and Italic
        /// are taken from the style. Underline and Strikeout in the FontStyle are dropped.
        /// Characters outside code page 1252 cannot appear, since Save writes every content stream
        /// in that code page.
        /// </summary>
        public PdfTrueTypeFont(Font font, FontStyle style, float size, bool unicode, bool embed)
            : base(size, (style.HasFlag(FontStyle.Bold) ? PdfFontStyle.Bold : 0) | (style.HasFlag(FontStyle.Italic) ? PdfFontStyle.Italic : 0)) { }
        internal override int ResourceIndex => ((Style & PdfFontStyle.Bold) != 0 ? 1 : 0) + ((Style & PdfFontStyle.Italic) != 0 ? 2 : 0);
    }

    public class PdfStringFormat
    {
        public PdfTextAlignment Alignment { get; set; }
        public PdfVerticalAlignment LineAlignment { get; set; }
        public bool LineLimit { get; set; } = true;
    }

    public abstract class PdfImage
    {
        internal byte[] Jpeg;
        internal int PixelWidth, PixelHeight;
        /// <summary>
        /// Every image is redrawn onto a white bitmap and stored as JPEG, so transparency is lost.
        /// A metafile becomes a raster image at its pixel size, where Syncfusion draws a metafile
        /// as vector graphics.
        /// </summary>
        protected void Load(Image image)
        {
            using (var bmp = new Bitmap(image.Width, image.Height))
            {
                using (var g = System.Drawing.Graphics.FromImage(bmp)) { g.Clear(Color.White); g.DrawImage(image, 0, 0, image.Width, image.Height); }
                var ms = new MemoryStream();
                bmp.Save(ms, ImageFormat.Jpeg);
                Jpeg = ms.ToArray();
            }
            PixelWidth = image.Width; PixelHeight = image.Height;
            // The pixel count is taken as the size in points, whatever resolution the image has.
            PhysicalDimension = new SizeF(image.Width, image.Height);
        }
        public SizeF PhysicalDimension { get; private set; }
    }

    public class PdfBitmap : PdfImage
    {
        public PdfBitmap(Image image) { Load(image); }
    }

    public class PdfMetafile : PdfImage
    {
        public PdfMetafile(Metafile metafile) { Load(metafile); }
    }

    public class PdfRectangle
    {
        public PdfRectangle(RectangleF bounds) { Bounds = bounds; }
        public RectangleF Bounds { get; set; }
        public PdfBrush Brush { get; set; }
        public PdfPen Pen { get; set; }
        public void Draw(PdfGraphics graphics) { graphics.DrawRectangle(Pen, Brush, Bounds); }
    }

    /// <summary>Writes a page's content stream; y grows downwards from the top-left corner as the callers expect.</summary>
    public class PdfGraphics
    {
        internal readonly StringBuilder Content = new StringBuilder();
        internal readonly List<PdfImage> Images = new List<PdfImage>();
        public PdfGraphics(SizeF pageSize, PointF origin)
        {
            Size = pageSize;
            // flip the y axis and move to the margins
            Content.Append("1 0 0 -1 " + PdfDocument.F(origin.X) + " " + PdfDocument.F(pageSize.Height - origin.Y) + " cm\n");
        }
        public SizeF Size { get; }
        private static string F(float v) => PdfDocument.F(v);
        private static string Rgb(Color c) => F(c.R / 255f) + " " + F(c.G / 255f) + " " + F(c.B / 255f);

        public void ScaleTransform(float sx, float sy) { Content.Append(F(sx) + " 0 0 " + F(sy) + " 0 0 cm\n"); }

        public void DrawRectangle(PdfPen pen, PdfBrush brush, RectangleF r)
        {
            // Only a solid brush fills. Any other brush, or a colour with zero alpha, leaves the
            // shape unfilled.
            var solid = brush as PdfSolidBrush;
            bool fill = solid != null && solid.Color.A > 0;
            bool stroke = pen != null && pen.Width > 0;
            if (!fill && !stroke) return;
            Content.Append("q ");
            if (fill) Content.Append(Rgb(solid.Color) + " rg ");
            if (stroke)
            {
                Content.Append(Rgb(pen.Color) + " RG " + F(pen.Width) + " w ");
                // Only Dash and Dot get a dash pattern. DashDot, DashDotDot and Custom are stroked
                // as solid lines in this stub.
                if (pen.DashStyle == PdfDashStyle.Dash) Content.Append("[" + F(pen.Width * 3) + " " + F(pen.Width) + "] 0 d ");
                else if (pen.DashStyle == PdfDashStyle.Dot) Content.Append("[" + F(pen.Width) + " " + F(pen.Width) + "] 0 d ");
            }
            Content.Append(F(r.X) + " " + F(r.Y) + " " + F(r.Width) + " " + F(r.Height) + " re " + (fill && stroke ? "B" : fill ? "f" : "S") + " Q\n");
        }

        public void DrawImage(PdfImage image, float x, float y) => DrawImage(image, new RectangleF(x, y, image.PhysicalDimension.Width, image.PhysicalDimension.Height));

        public void DrawImage(PdfImage image, RectangleF r)
        {
            int n = Images.IndexOf(image);
            if (n < 0) { Images.Add(image); n = Images.Count - 1; }
            // image space is unit square with y up: undo the flip inside the box
            Content.Append("q " + F(r.Width) + " 0 0 " + F(-r.Height) + " " + F(r.X) + " " + F(r.Y + r.Height) + " cm /Im" + n + " Do Q\n");
        }

        public void DrawString(string s, PdfFont font, PdfBrush brush, RectangleF r, PdfStringFormat format)
        {
            if (string.IsNullOrEmpty(s)) return;
            var lines = new List<string>();
            foreach (var para in s.Replace("\r\n", "\n").Split('\n'))
            {
                var line = "";
                foreach (var word in para.Split(' '))
                {
                    var tryLine = line.Length == 0 ? word : line + " " + word;
                    // Lines break only at spaces, and widths are estimated from an average glyph
                    // width rather than each glyph's metrics, as Syncfusion measures them, so
                    // breaks and alignment can differ from the library's. A single word wider than
                    // the box stays on its own line unbroken.
                    if (r.Width > 0 && line.Length > 0 && font.MeasureWidth(tryLine) > r.Width) { lines.Add(line); line = word; }
                    else line = tryLine;
                }
                lines.Add(line);
            }
            float lh = font.Size * 1.15f;
            float total = lh * lines.Count;
            float y = r.Y;
            if (format != null && format.LineAlignment == PdfVerticalAlignment.Middle) y += (r.Height - total) / 2;
            else if (format != null && format.LineAlignment == PdfVerticalAlignment.Bottom) y += r.Height - total;
            var color = (brush as PdfSolidBrush)?.Color ?? Color.Black;
            foreach (var l in lines)
            {
                if (format != null && format.LineLimit && r.Height > 0 && y + lh > r.Y + r.Height + 0.01f) break;
                float w = font.MeasureWidth(l);
                float x = r.X;
                // Justify is laid out as left alignment here.
                if (format != null && format.Alignment == PdfTextAlignment.Right) x = r.X + r.Width - w;
                else if (format != null && format.Alignment == PdfTextAlignment.Center) x = r.X + (r.Width - w) / 2;
                float baseLine = y + font.Size * 0.8f;
                // text space is flipped back so glyphs stand upright
                Content.Append("q BT /F" + font.ResourceIndex + " " + F(font.Size) + " Tf " + Rgb(color) + " rg 1 0 0 -1 " + F(x) + " " + F(baseLine) + " Tm (" + Escape(l) + ") Tj ET Q\n");
                // Underline is drawn, but Strikeout has no effect in this stub, unlike Syncfusion,
                // which draws it.
                if ((font.Style & PdfFontStyle.Underline) != 0)
                    Content.Append("q " + Rgb(color) + " RG " + F(font.Size / 15) + " w " + F(x) + " " + F(baseLine + 1) + " m " + F(x + w) + " " + F(baseLine + 1) + " l S Q\n");
                y += lh;
            }
        }

        private static string Escape(string s) => s.Replace("\\", "\\\\").Replace("(", "\\(").Replace(")", "\\)");
    }
}

namespace Syncfusion.Pdf.Security
{
    public enum CryptographicStandard { CMS, CADES }

    public class PdfCertificate
    {
        public PdfCertificate(System.Security.Cryptography.X509Certificates.X509Certificate2 certificate) { Certificate = certificate; }
        public System.Security.Cryptography.X509Certificates.X509Certificate2 Certificate { get; }
    }

    public class PdfSignatureSettings { public CryptographicStandard CryptographicStandard { get; set; } }

    public class TimeStampServer
    {
        public TimeStampServer(Uri server, string userName, string password) { Server = server; UserName = userName; Password = password; }
        public Uri Server { get; }
        public string UserName { get; }
        public string Password { get; }
    }

    /// <summary>This stand-in cannot sign PDF documents: creating a signature throws.</summary>
    public class PdfSignature
    {
        public PdfSignature(PdfDocument document, PdfPageBase page, PdfCertificate certificate, string signatureName)
        {
            throw new NotSupportedException("PDF signing is not available in this build");
        }
        public RectangleF Bounds { get; set; }
        public string ContactInfo { get; set; }
        public string LocationInfo { get; set; }
        public string Reason { get; set; }
        public PdfSignatureSettings Settings { get; } = new PdfSignatureSettings();
        public TimeStampServer TimeStampServer { get; set; }
        public bool EnableLtv { get; set; }
    }
}

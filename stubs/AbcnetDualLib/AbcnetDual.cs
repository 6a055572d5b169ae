// Stand-in for the AbcnetDual barcode control (not served by any registry). Written from Back end's
// callers: it keeps the settings they set and draws the symbol with ZXing.Net. Symbologies that
// ZXing cannot write set ErrorCode and draw nothing, as the callers expect of a failed barcode.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Imaging;
using System.Windows.Forms;
using ZXing;
using ZXing.Common;

namespace AbcnetDualLib
{
    public class AbcnetDual : Control
    {
        /// <summary>Symbologies, valued as the numbers the callers keep in CodeTypeValue.</summary>
        public enum bCode
        {
            Code39 = 0, Code93 = 6, Code128 = 8, EAN128 = 9, EAN13 = 12, EAN8 = 15,
            ISBN = 30, ISSN = 31, ISMN = 32, Code11 = 37, Code128B = 45,
            eDataMatrix = 81, eMaxiCode = 82, ePdf417 = 83, eMicroPdf = 84, eDatabar = 85,
            eQRCode = 86, ePdf417Truncated = 87, eMicroQR = 88, Aztec_Rune = 89
        }
        public enum bAspect { None, Square, Rectangle }

        public AbcnetDual() { }
        public AbcnetDual(IContainer container) { container?.Add(this); }

        public string SerialNo { get; set; } = "";
        public bCode CodeType { get; set; } = bCode.Code128;
        public int CodeTypeValue { get => (int)CodeType; set => CodeType = (bCode)value; }
        public string Caption { get; set; } = "";
        public int Orientation { get; set; }
        public StringAlignment TextAlign { get; set; } = StringAlignment.Center;
        public bool ShowText { get; set; } = true;
        public bool ShowCheckdigit { get; set; }
        public bool AutoCheckdigit { get; set; }
        public int StartMode { get; set; }
        public int SecurityLevel { get; set; }
        public float Ymultiplier { get; set; } = 3;
        public float Xunit { get; set; } = 20;
        public GraphicsUnit Unit { get; set; } = GraphicsUnit.Millimeter;
        public int ErrorCode { get; set; }
        public string Status { get; set; } = "";
        public bAspect AspectFlag { get; set; }
        public bool AzFlag { get; set; }
        public bool AzMenu { get; set; }
        public bool AzRvideo { get; set; }
        public float BarcodeHeight { get; set; } = 16;
        public float BarcodeWidth { get; set; } = 36;
        public float BarRatio { get; set; } = 2.5f;
        public float BearerSize { get; set; }
        public float BorderWidth { get; set; }
        public bool BothBearers { get; set; }
        public int ByteNumber { get; set; }
        public string CCData { get; set; } = "";
        public int Columns { get; set; }
        public int DefResolution { get; set; } = 96;
        public bool DeutschePost { get; set; }
        public int EPScorrection { get; set; }
        public int EPSPreview { get; set; }
        public string Esc { get; set; } = "";
        public bool ExtendBearers { get; set; }
        public bool Extra1 { get; set; }
        public bool Extra2 { get; set; }
        public bool Flag { get; set; }
        public System.Text.Encoding FlagEncoding { get; set; }
        public bool GS1_Flag { get; set; }
        public float ImageHeight { get; set; } = 16;
        public float ImageWidth { get; set; } = 36;
        public bool Indicators { get; set; }
        public string LinData { get; set; } = "";
        public float MarginSize { get; set; }
        public bool Mirror { get; set; }
        public int PairsPerRow { get; set; }
        public bool PostFlag { get; set; }
        public float Reduction { get; set; }
        public string String2 { get; set; } = "";

        private BarcodeFormat? Format()
        {
            switch (CodeType)
            {
                case bCode.Code39: return BarcodeFormat.CODE_39;
                case bCode.Code93: return BarcodeFormat.CODE_93;
                case bCode.Code128: case bCode.Code128B: case bCode.EAN128: return BarcodeFormat.CODE_128;
                case bCode.EAN13: case bCode.ISBN: case bCode.ISSN: case bCode.ISMN: return BarcodeFormat.EAN_13;
                case bCode.EAN8: return BarcodeFormat.EAN_8;
                case bCode.eDataMatrix: return BarcodeFormat.DATA_MATRIX;
                case bCode.ePdf417: case bCode.ePdf417Truncated: return BarcodeFormat.PDF_417;
                case bCode.eQRCode: return BarcodeFormat.QR_CODE;
                case bCode.Aztec_Rune: return BarcodeFormat.AZTEC;
                default: return null;
            }
        }

        /// <summary>Draws the symbol for Caption into a bitmap of the graphics' size (or the control's).</summary>
        private Bitmap Draw(Graphics g)
        {
            ErrorCode = 0; Status = "";
            var format = Format();
            if (format == null) { ErrorCode = 1; Status = "Symbology not available"; return null; }
            var size = Size.IsEmpty ? new Size(200, 80) : Size;
            if (g != null && !g.VisibleClipBounds.IsEmpty && g.VisibleClipBounds.Width < 10000)
                size = Size.Round(g.VisibleClipBounds.Size);
            if (size.Width < 1 || size.Height < 1) size = new Size(200, 80);
            var text = Caption ?? "";
            bool linear = CodeTypeValue < 80;
            try
            {
                var writer = new BarcodeWriter
                {
                    Format = format.Value,
                    Options = new EncodingOptions { Width = size.Width, Height = size.Height, Margin = 0, PureBarcode = !(linear && ShowText) }
                };
                using (var raw = writer.Write(text))
                {
                    var bmp = new Bitmap(raw.Width, raw.Height);
                    using (var gb = Graphics.FromImage(bmp))
                    {
                        gb.Clear(BackColor);
                        var attrs = new ImageAttributes();
                        gb.DrawImage(raw, new Rectangle(0, 0, raw.Width, raw.Height), 0, 0, raw.Width, raw.Height, GraphicsUnit.Pixel, attrs);
                    }
                    if (Orientation == 90) bmp.RotateFlip(RotateFlipType.Rotate90FlipNone);
                    else if (Orientation == 180) bmp.RotateFlip(RotateFlipType.Rotate180FlipNone);
                    else if (Orientation == 270) bmp.RotateFlip(RotateFlipType.Rotate270FlipNone);
                    return bmp;
                }
            }
            catch (Exception ex)
            {
                ErrorCode = 2; Status = ex.Message;
                return null;
            }
        }

        /// <summary>The symbol as a metafile recorded against the given graphics; Nothing when ErrorCode is set.</summary>
        public Metafile Barcode(Graphics g)
        {
            using (var bmp = Draw(g))
            {
                if (bmp == null) return null;
                Graphics reference = g ?? CreateGraphics();
                IntPtr hdc = reference.GetHdc();
                Metafile emf;
                try { emf = new Metafile(hdc, new Rectangle(0, 0, bmp.Width, bmp.Height), MetafileFrameUnit.Pixel, EmfType.EmfPlusDual); }
                finally { reference.ReleaseHdc(hdc); }
                using (var gm = Graphics.FromImage(emf)) gm.DrawImage(bmp, 0, 0, bmp.Width, bmp.Height);
                return emf;
            }
        }
    }
}

// Stand-in for Syncfusion's gradient label and brush description (not served by any registry).
// Written from Back end's callers (the point of sale's status labels): a Label that fills its
// background from a BrushInfo and draws a border on the sides it is given.
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace Syncfusion.Drawing
{
    public enum GradientStyle { ForwardDiagonal }

    /// <summary>A gradient fill: its style and the colours it runs through.</summary>
    public class BrushInfo
    {
        public GradientStyle Style { get; }
        public Color[] Colors { get; }

        public BrushInfo(GradientStyle style, Color from, Color to) : this(style, new[] { from, to }) { }

        public BrushInfo(GradientStyle style, Color[] colors)
        {
            Style = style;
            Colors = colors;
        }
    }
}

namespace Syncfusion.Windows.Forms.Tools
{
    public class GradientLabel : Label
    {
        private Syncfusion.Drawing.BrushInfo backgroundColor;
        private Border3DSide borderSides = Border3DSide.All;

        public Size BeforeTouchSize { get; set; }

        public Syncfusion.Drawing.BrushInfo BackgroundColor
        {
            get => backgroundColor;
            set { backgroundColor = value; Invalidate(); }
        }

        public Border3DSide BorderSides
        {
            get => borderSides;
            set { borderSides = value; Invalidate(); }
        }

        protected override void OnPaintBackground(PaintEventArgs e)
        {
            var colors = backgroundColor?.Colors;
            if (colors == null || colors.Length == 0 || Width <= 0 || Height <= 0)
            {
                base.OnPaintBackground(e);
                return;
            }
            if (colors.Length == 1)
            {
                using (var solid = new SolidBrush(colors[0])) e.Graphics.FillRectangle(solid, ClientRectangle);
            }
            else
            {
                // Forward diagonal: from the top-left corner to the bottom-right one, the colours evenly spaced.
                using (var brush = new LinearGradientBrush(ClientRectangle, colors[0], colors[colors.Length - 1], LinearGradientMode.ForwardDiagonal))
                {
                    var blend = new ColorBlend(colors.Length) { Colors = colors, Positions = new float[colors.Length] };
                    for (int i = 0; i < colors.Length; i++) blend.Positions[i] = (float)i / (colors.Length - 1);
                    brush.InterpolationColors = blend;
                    e.Graphics.FillRectangle(brush, ClientRectangle);
                }
            }
            if (BorderStyle != BorderStyle.None)
                ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle, Border3DStyle.Etched, borderSides);
        }
    }
}

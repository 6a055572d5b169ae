/*
 * Converts colours between HTML strings, System.Drawing colours and WPF media colours. Every
 * conversion drops the source alpha and forces full opacity (255), so translucent input comes back
 * opaque.
 */
using System.Windows.Media;

namespace SelreTia
{
    public static class ClsColoresUtil
    {
        public static Color ColorHtmlToColor(string ColorHtml)
        {
            System.Drawing.Color c = System.Drawing.ColorTranslator.FromHtml(ColorHtml);

            return ColorToColorMedia(c);
        }
        public static Color ColorToColorMedia(System.Drawing.Color c)
        {
            return System.Windows.Media.Color.FromArgb(255, c.R, c.G, c.B);

        }
        public static System.Drawing.Color ColorMediaToColor(Color c)
        {
            return System.Drawing.Color.FromArgb(255, c.R, c.G, c.B);
        }

        public static string ColorMediaToHtml(Color c)
        {
            // Rebuilding through FromArgb gives an unnamed colour, so ToHtml returns the #RRGGBB
            // form rather than a colour name.
            return System.Drawing.ColorTranslator.ToHtml(System.Drawing.Color.FromArgb(255, c.R, c.G, c.B));
        }

    }
}

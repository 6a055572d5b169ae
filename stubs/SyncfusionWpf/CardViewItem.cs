// Stand-in for Syncfusion's WPF CardView item (not served by any registry).
// Written from SelreTia's caller, a StyleSelector that sizes each item's container: a plain
// HeaderedContentControl.
using System.Windows.Controls;

namespace Syncfusion.Windows.Tools.Controls
{
    public class CardViewItem : HeaderedContentControl
    {
    }
}

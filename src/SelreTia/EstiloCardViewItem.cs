/*
 * Sets each card container's width to the configured item width when a style is requested, and
 * returns the container's existing style unchanged.
 */
using System.Windows;
using System.Windows.Controls;
using CapaDatosRestEntrega;
using Syncfusion.Windows.Tools.Controls;

namespace SelreTia
{
    class EstiloCardViewItem : StyleSelector
    {
        public override Style SelectStyle(object item, DependencyObject container)
        {
            var ret = (FrameworkElement)(CardViewItem)container;
            ret.Width = DataProvider.Instancia().Config.AnchoItem;

            return ret.Style;
        }

    }
}

/*
 * List widget kinds, valued 0 to 3 by declaration order.
 */
namespace GALVONIA.WelraNor.Hermes.Data
{
    internal enum ListWidgetType
    {
        Button,
        DoubleRegionButton,
        ImageButton,
        TextBox
    }
}

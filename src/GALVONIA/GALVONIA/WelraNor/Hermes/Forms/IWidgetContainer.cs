/*
 * A widget that also adds and removes child widgets.
 */
namespace GALVONIA.WelraNor.Hermes.Forms
{
    public interface IWidgetContainer: IWidget
    {
        void AddChild(Widget widget);
        void RemoveChild(Widget widget);
    }
}

namespace GALVONIA.WelraNor.Hermes.Forms
{
    internal interface IWidgetContainer: IWidget
    {
        void AddChild(Widget widget);
        void RemoveChild(Widget widget);
    }
}

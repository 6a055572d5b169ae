namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    internal enum FlipState
    {
        NORMAL,
        INVERTED
    }
}

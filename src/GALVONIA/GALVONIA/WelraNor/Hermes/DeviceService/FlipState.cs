/*
 * Flip states; NORMAL is 0, so default(FlipState) is NORMAL.
 */
namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    public enum FlipState
    {
        NORMAL,
        INVERTED
    }
}

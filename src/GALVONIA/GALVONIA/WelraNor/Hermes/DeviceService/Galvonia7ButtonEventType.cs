/*
 * Button event kinds valued 0 to 4; the back button has only a down event.
 */
namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    public enum Galvonia7ButtonEventType
    {
        LEFT_BUTTON_DOWN,
        LEFT_BUTTON_UP,
        RIGHT_BUTTON_DOWN,
        RIGHT_BUTTON_UP,
        BACK_BUTTON_DOWN
    }
}

/*
 * Button event modes; 0x03 and 0x04 pair click or gestures with postback.
 */
namespace GALVONIA.WelraNor.Hermes.Forms
{
    public enum ButtonEventType
    {
        CLICK                   = 0x00,
        GESTURES                = 0x01,
        POSTBACK                = 0x02,
        CLICK_POSTBACK          = 0x03,
        GESTURES_POSTBACK       = 0x04
    }
}

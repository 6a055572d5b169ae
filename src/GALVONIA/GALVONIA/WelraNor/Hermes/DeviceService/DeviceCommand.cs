/*
 * Device service event and command bytes; both enums reuse 0x01, 0x03, 0x04 and 0x10, so the enum
 * type decides the meaning.
 */
namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    internal enum DeviceEvent: byte
    {
        POWER_ON = 0x01,
        POWER_STATE_CHANGED = 0x03,
        FLIP_STATE_CHANGED = 0x04,
        ENABLE_ORDERCARD_RESULT = 0x10,
        /// <summary>
        /// Declared last but valued 0x05, between FLIP_STATE_CHANGED and ENABLE_ORDERCARD_RESULT.
        /// </summary>
        GALVONIA7_BUTTON_STATE_CHANGED = 0x05
    }

    internal enum DeviceCommand: byte
    {
        START_SESSION = 0x01,
        ENABLE_POWERSTATE_EVENTS = 0x02,
        ENABLE_FLIPSTATE_EVENTS = 0x03,
        ENABLE_ORDERCARD = 0x10,
        DISABLE_ORDERCARD = 0x11,
        SET_FRIENDLY_EXCEPTION = 0x20,
        ENABLE_GALVONIA7_BUTTON_EVENTS = 0x04
    }
}

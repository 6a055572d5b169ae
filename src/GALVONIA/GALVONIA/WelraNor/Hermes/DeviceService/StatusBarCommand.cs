/* From Hermes_Dev.h # HERMES_DEV_STATUS_BAR_ICON_COMMANDS and 
 * HERMES_DEV_STATUS_BAR_ICON_EVENTS */
namespace GALVONIA.WelraNor.Hermes.DeviceService
{

    /// <summary>
    /// ICON_TOUCHED is 0x10, above the command codes 0x01 to 0x03, so event and command values
    /// never coincide.
    /// </summary>
    internal enum StatusBarEvent: byte
    {
        ICON_TOUCHED = 0x10
    }

    internal enum StatusBarCommand : byte
    {
        ENABLE_ICON_EVENTS = 0x01,
        SET_ICON_STATE = 0x02,
        RESTORE_ICON_STATE = 0x03
    }
}

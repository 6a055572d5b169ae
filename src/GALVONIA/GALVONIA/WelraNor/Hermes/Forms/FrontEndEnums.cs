/*
 * Enums for device forms: widget, form and event kinds, gestures, alignment, wrapping, tabs,
 * checkbox and textbox modes, and message box buttons and close reasons; those typed as byte fit
 * in one byte each.
 */
namespace GALVONIA.WelraNor.Hermes.Forms
{
    /// <summary>
    /// Three groups, 0x00 to 0x07, 0x40 to 0x46 without 0x41 to 0x43, and 0x50 to 0x51; other
    /// values are unassigned.
    /// </summary>
    internal enum WidgetType
    {
        LABEL           = 0x00,
        BUTTON          = 0x01,
        TOGGLEBUTTON    = 0x02,
        PANEL           = 0x03,
        KEYBOARD        = 0x04,
        RADIOBUTTON     = 0x05,
        CHECKBOX        = 0x06,
        TABWIDGET       = 0x07,

        DROP_DOWN_MENU  = 0x40,
        LIST            = 0x44,
        TEXTBOX         = 0x45,
        PROGRESSBAR     = 0x46,

        PAINT_AND_TOUCH = 0x50,
        FAX             = 0x51
    }

    internal enum FormType: byte
    {
        Form        = 0x00,
        MessageBox  = 0x10,
        Popup       = 0x20
    }

    internal enum FormEventType: byte
    {
        POSTBACK_COMPLETE   = 0x50
    }

    /// <summary>
    /// Implicit values 0, 1 and 2 by order, so reordering the members changes their values.
    /// </summary>
    public enum ListActionForButton
    {
        ClearList,
        SendData,
        SendDataReset
    }

    public enum ExpandCollapseMode
    {
        HANDLE_CHILDREN,
        IGNORE_CHILDREN
    }

    /// <summary>
    /// Starts at 0x03, so default(GestureType), value 0, names no member.
    /// </summary>
    public enum GestureType
    {
        CLICK       = 0x03,
        UP          = 0x04,
        DOWN        = 0x05,
        LEFT        = 0x06,
        RIGHT       = 0x07,
        LONG_TOUCH  = 0x08
    }

    internal enum PaintTouchEventType
    {
        CLICK,
        GESTURES
    }

    internal enum TextboxMode: byte
    {
        NORMAL  = 0x00,
        PASSWORD= 0x01
    }

    public enum ScrollbarMode
    {
        HIDE,
        SHOW,
        AUTO
    }

    public enum HorizontalAlignment: byte
    {
        LEFT    = 0x00,
        CENTER  = 0x01,
        RIGHT   = 0x02
    }

    public enum VerticalAlignment: byte
    {
        TOP     = 0x00,
        CENTER  = 0x01,
        BOTTOM  = 0x02
    }

    public enum AutowrapMode: byte
    {
        WORD        = 0x00,
        CHAR        = 0x01,
        WORDCHAR    = 0x02,

        /// <summary>
        /// NONE is 0xFF, well outside the 0x00 to 0x02 wrap modes.
        /// </summary>
        NONE        = 0xFF
    }

    internal enum TabOrientation: byte
    {
        HORIZONTAL      = 0x01,
        VERTICAL_LEFT   = 0x02,
        VERTICAL_RIGHT  = 0x03
    }

    internal enum CheckBoxMode
    {
        NORMAL,
        TRISTATE
    }

    internal enum CheckBoxState
    {
        UNCHECKED,
        CHECKED,
        INDETERMINATE
    }

    internal enum TextboxPostbackBehavior: byte
    {
        NONE        = 0x00,
        CLEAR       = 0x01,
        SELECTALL   = 0x02,
        CURSORTOEND = 0x03
    }

    /// <summary>
    /// Each reason is a single bit, so the MessageBoxButtons values are unions of them.
    /// </summary>
    internal enum MessageBoxCloseReason: byte
    {
        OKAY =  0x01,
        CANCEL= 0x02,
        YES =   0x04,
        NO =    0x08                        
    }

    /// <summary>
    /// OKAY_CANCEL 0x03 = OKAY | CANCEL and YES_NO 0x0C = YES | NO; for example, NO 0x08 &amp; 0x0C
    /// = 0x08 shows that NO belongs to YES_NO.
    /// </summary>
    public enum MessageBoxButtons: byte
    {
        OKAY = 0x01,
        OKAY_CANCEL = 0x03,
        YES_NO = 0x0C
    }
}

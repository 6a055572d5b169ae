/*
 * Declares status bar control: enable touch events for chosen icons, set an icon's color with a
 * byte interval, restore its state, and receive IconTouched.
 */
using System;
using System.Drawing;

namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    public delegate void IconTouchedEventHandler(Object sender, IconTouchedEventArgs e);

    public interface IStatusBar
    {
        void EnableEvents(params StatusBarIcon[] icons);
        void SetState(StatusBarIcon icon, Color color, byte interval);
        void RestoreState(StatusBarIcon icon);

        event IconTouchedEventHandler IconTouched;
    }
}

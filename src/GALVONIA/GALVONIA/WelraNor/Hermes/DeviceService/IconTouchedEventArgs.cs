/*
 * Carries which status bar icon was touched; only this assembly can create it, because its
 * constructor is internal.
 */
using System;

namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    public class IconTouchedEventArgs : EventArgs
    {
        private StatusBarIcon _icon;

        internal IconTouchedEventArgs(StatusBarIcon icon)
        {
            _icon = icon;
        }

        public StatusBarIcon Icon { get { return _icon; } }
    }
}

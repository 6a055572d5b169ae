/*
 * Drives the device's status bar icons through sub-commands of command 0x01: 1 selects which icons
 * send touch events, 2 sets an icon's color and blink interval, and 3 restores the last set state.
 * Touch packets coming back through HandleSubsystemCommand raise IconTouched, with byte 1 mapped
 * to an icon. Reset removes all touch subscribers.
 */
using System.Collections.Generic;
using System.Linq;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.Sol2.DeviceService;
using GALVONIA.WelraNor.ProtocolLayer;
using System.Drawing;

namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    internal class StatusBar : SubSystem, IStatusBar
    {
        private DeviceService _deviceService;

        internal StatusBar(DeviceService deviceService)
        {
            _deviceService = deviceService;
        }

        /// <summary>
        /// Casts the owning service's device on every access; a device that is not ISol causes an
        /// InvalidCastException.
        /// </summary>
        private ISol device
        {
            get { return (ISol)_deviceService.Device; }
        }

        private byte GetIconIndex(StatusBarIcon icon)
        {
            // Maps GetMore to 0 and every other icon to 1, which is the reverse of the mapping
            // used for touch packets.
            if (icon == StatusBarIcon.GetMore)
                return 0;
            else
                return 1;
        }

        /// <summary>
        /// Enables events from these icons.
        /// </summary>
        public void EnableEvents(params StatusBarIcon[] icons)
        {
            byte[] cmd = new byte[2] { 1, 0 };
            int flags = 0;
            // Icon value n sets bit n, and the result is cut to one byte, so only values 0 to 7
            // fit; for example, values 0 and 2 give 0x05, and no icons sends 0.
            foreach (StatusBarIcon icon in icons)
            {
                flags |= (1 << (byte)(icon));
            }
            cmd[1] = (byte)flags;

            device.Commands.AddCMDBlock(
                (byte)HermesService.DEVICE,
                (byte)0x01,
                false,
                ProtocolFactory.CreateCommand(cmd));
        }

        private void SetIconState(StatusBarIcon icon, byte red, byte green, byte blue, byte interval)
        {
            // Layout is sub-command 2, the icon value, red, green, blue and then the interval.
            byte[] cmd = new byte[6];
            cmd[0] = 2;
            cmd[1] = (byte)icon;
            cmd[2] = red;
            cmd[3] = green;
            cmd[4] = blue;
            cmd[5] = interval;
            device.Commands.AddCMDBlock(
                (byte)HermesService.DEVICE,
                (byte)0x01,
                false,
                ProtocolFactory.CreateCommand(cmd));
        }

        /// <summary>
        /// Sets the current state of an icon to the provided color and blinking interval.
        /// </summary>
        /// <param name="icon">The icon to set the state of</param>
        /// <param name="color">The color to set the icon to</param>
        /// <param name="interval">The interval the icon should blink.</param>
        public void SetState(StatusBarIcon icon, Color color, byte interval)
        {
            // The color's alpha channel is not sent.
            SetIconState(icon, color.R, color.G, color.B, interval);
        }

        /// <summary>
        /// Restores the last set state of an icon.
        /// </summary>
        public void RestoreState(StatusBarIcon icon)
        {
            byte[] cmd = new byte[2];
            cmd[0] = 3;
            cmd[1] = (byte)icon;
            device.Commands.AddCMDBlock(
                (byte)HermesService.DEVICE,
                (byte)0x01,
                false,
                ProtocolFactory.CreateCommand(cmd));
        }


        public event IconTouchedEventHandler IconTouched;

        internal override void HandleSubsystemCommand(IList<byte> commandData)
        {
            byte commandID = commandData[0];

            switch(commandID)
            {
                case 0x10: // Icon touched
                    if (IconTouched != null)
                    {
                        using (EventLogger.EventScope("StatusBar", "IconTouched"))
                        {
                            // Byte 1 equal to 0 means GetMore and any other value means Messaging;
                            // the sender passed is this status bar, not the device.
                            IconTouched(this, new IconTouchedEventArgs(commandData[1] == 0x00 ? StatusBarIcon.GetMore : StatusBarIcon.Messaging));
                        }
                    }
                    break;
            }
        }

        internal override void Reset()
        {
            IconTouched = null;
        }
    }
}

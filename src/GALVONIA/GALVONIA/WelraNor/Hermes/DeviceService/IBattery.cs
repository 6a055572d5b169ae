/*
 * Declares battery events: enable them with a byte list, then receive BatteryEvent with
 * BatteryEventArgs.
 */
using System;
using System.Collections.Generic;

namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    public interface IBattery
    {
        event EventHandler<BatteryEventArgs> BatteryEvent;

        void EnableBatteryEvents(IList<byte> values);
    }
}

using System;
using System.Collections.Generic;

namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    internal interface IBattery
    {
        event EventHandler<BatteryEventArgs> BatteryEvent;

        void EnableBatteryEvents(IList<byte> values);
    }
}

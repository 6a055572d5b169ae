/*
 * Carries the new power state to handlers of a power-state change; the value is set once and
 * exposed read-only.
 */
using System;

namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    public class PowerStateChangedEventArgs : EventArgs
    {
        private PowerState _powerState;

        public PowerStateChangedEventArgs(PowerState powerState)
        {
            _powerState = powerState;
        }

        public PowerState PowerState { get { return _powerState; } }
    }
}

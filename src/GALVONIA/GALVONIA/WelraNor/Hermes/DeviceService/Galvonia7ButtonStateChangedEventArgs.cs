/*
 * Carries the Galvonia7 button event type that DeviceService reads from byte 1 of a
 * button-state-changed block and passes to Galvonia7ButtonStateChanged subscribers; the value is
 * fixed at construction.
 */
using System;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Hermes.DeviceService;
using GALVONIA.WelraNor.Hermes.Galvonia7;

namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    public class Galvonia7ButtonStateChangedEventArgs : EventArgs
    {
        private readonly Galvonia7ButtonEventType _eventType;
        public Galvonia7ButtonStateChangedEventArgs(Galvonia7ButtonEventType eventType)
        {
            _eventType = eventType;
        }

        public Galvonia7ButtonEventType EventType
        {
            get { return _eventType; }
        }
    }
}

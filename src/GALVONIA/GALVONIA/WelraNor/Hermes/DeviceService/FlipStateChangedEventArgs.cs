/*
 * Carries the new flip state to handlers of a flip-state change; the value is set once and exposed
 * read-only.
 */
using System;

namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    public class FlipStateChangedEventArgs : EventArgs
    {
        private FlipState _flipState;

        public FlipStateChangedEventArgs(FlipState flipState)
        {
            _flipState = flipState;
        }

        public FlipState FlipState { get { return _flipState; } }
    }
}

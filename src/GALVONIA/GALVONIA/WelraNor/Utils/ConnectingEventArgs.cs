/*
 * Immutable event data carrying a ConnectingState and a baud rate, both fixed by the constructor
 * and exposed through read-only properties.
 */
using System;

namespace GALVONIA.WelraNor.Utils
{
    class ConnectingEventArgs : EventArgs
    {
        public ConnectingEventArgs(ConnectingState state,int baudrate)
        {
            _state = state;
            _baudrate = baudrate;
        }

        public ConnectingState State
        {
            get { return _state; }
        }

        public int Baudrate
        {
            get { return _baudrate; }
        }

        ConnectingState _state;
        int _baudrate;
    }
}

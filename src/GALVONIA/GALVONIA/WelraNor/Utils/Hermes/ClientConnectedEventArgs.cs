/*
 * Event data that carries only the serial number of a newly connected client, set once by the
 * constructor.
 */
using System;

namespace GALVONIA.WelraNor.Utils.Hermes
{
    internal class ClientConnectedEventArgs : EventArgs
    {
        private readonly int _serialNumber;

        public int SerialNumber
        {
            get { return _serialNumber; }
        }

        public ClientConnectedEventArgs(int serialNumber) : base()
        {
            _serialNumber = serialNumber;
        }
    }
}

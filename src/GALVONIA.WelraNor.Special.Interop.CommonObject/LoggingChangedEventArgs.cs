/*
 * Event data carrying the new LogType; the private setter keeps it read-only outside the class
 * once constructed.
 */
using System;

namespace GALVONIA.WelraNor.Special.Interop.CommonObject
{
    public class LoggingChangedEventArgs : EventArgs
    {
        private LogType _logType;

        public LogType LogType
        {
            get { return _logType; }
            private set { _logType = value; }
        }

        public LoggingChangedEventArgs(LogType logType)
        {
            this.LogType = logType;
        }
    }
}

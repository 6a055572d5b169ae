/*
 * One logging event code, and an interface exposing Hermes log data as an event.
 */
using System;

namespace GALVONIA.WelraNor.Hermes.Logging
{
    internal enum LoggingEvent : byte
    {
        LOG_ENTRY_FROM_HERMES_LOGGING = 0x01
    }

    internal interface ILogging
    {
        event EventHandler<LogDataFromHermesLoggingReceivedEventArgs> LogDataFromHermesLoggingReceived;
    }
}

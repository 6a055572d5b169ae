/*
 * Formats a log line from an optional prefix, the current local time of day, the message and a
 * trailing newline.
 */
namespace VellaLio.Infrastructure.Logging;

public class LogMessageBuilder
{
    public static string GetLogMessage(string message, string prefix)
    {
        if (!string.IsNullOrEmpty(prefix))
            prefix = "M: " + prefix + ": ";
        return prefix + $"M: {TimeProvider.System.GetLocalNow().TimeOfDay}: " + message + Environment.NewLine;
    }
}

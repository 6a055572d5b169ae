/*
 * Exposes console-style logging through static methods and through the ILog interface. Every
 * overload ends up in PrintLine(string, string).
 */
namespace VellaLio.Infrastructure.Logging;

public class LogDebug : ILog
{

    public static void PrintLine(string message, string prefix)
    {
    }
    public static void PrintLine(string message)
    {
        PrintLine(message, "");
    }

    public static void PrintLine(Exception exception)
    {
        // A missing prefix is passed on as an empty string.
        PrintLine(exception, "");
    }
    public static void PrintLine(Exception exception, string prefix)
    {
        // The exception is formatted with ToString, which includes the type, message and stack
        // trace.
        PrintLine(exception.ToString(), prefix);
    }

    /// <summary>
    /// The explicit interface members forward to the static methods, so instance callers and static
    /// callers behave the same.
    /// </summary>
    void ILog.PrintLine(string x) { PrintLine(x); }
    void ILog.PrintLine(string x, string prefix) { PrintLine(x, prefix); }
    void ILog.PrintLine(Exception x) { PrintLine(x); }
    void ILog.PrintLine(Exception x, string prefix) { PrintLine(x, prefix); }
}

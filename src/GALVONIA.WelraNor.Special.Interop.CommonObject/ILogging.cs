/*
 * Minimal contract for anything that can write a log message to a given LogTarget.
 */
namespace GALVONIA.WelraNor.Special.Interop.CommonObject
{
    public interface ILogging
    {
        void Log(string message, LogTarget logTarget);
    }
}

/*
 * Logging members common to both interop endpoints: write a message to a target, set LogType
 * flags, read the log path.
 */
namespace GALVONIA.WelraNor.Special.Interop.CommonObject
{
    public interface IConnectibleInterop
    {
        void Log(string message, LogTarget logTarget);

        void SetLogging(LogType logType);

        string LogPath { get; }
    }
}

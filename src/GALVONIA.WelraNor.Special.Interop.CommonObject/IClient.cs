/*
 * Notifications shared by both client callbacks: network connect and loss, a liveness call and
 * logging changes.
 */
namespace GALVONIA.WelraNor.Special.Interop.CommonObject
{
    public interface IClient
    {
        void NetworkConnected();
        void NetworkConnectionLost();

        void IsAlive();

        void LoggingChanged(LogType logType);
    }
}

/*
 * Contract of the classic endpoint: clients register and unregister as callbacks, telegrams go out
 * through Send, and the Open overloads take a COM port and baud rate.
 */
namespace GALVONIA.WelraNor.Special.Interop.CommonObject
{
    public interface IClassicInterop : IConnectibleInterop
    {
        void Connect(IClassicClient client);
        void Disconnect(IClassicClient client);

        void Send(ClassicTelegram tele);

        void Open(string comPort, int baudRate);

        void Open(string comPort, int baudRate, int hermesPort);

        void OpenNet175();
    }
}

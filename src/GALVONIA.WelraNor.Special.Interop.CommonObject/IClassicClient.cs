/*
 * Callback contract a classic client implements to be handed received ClassicTelegram objects.
 */
namespace GALVONIA.WelraNor.Special.Interop.CommonObject
{
    public interface IClassicClient : IClient
    {
        void Received(ClassicTelegram telegram);
    }
}

/*
 * Extends IClassicInterop with an Open overload that takes all settings as one
 * ClassicConnectParams.
 */
namespace GALVONIA.WelraNor.Special.Interop.CommonObject
{
    public interface IClassicInterop2 : IClassicInterop, IConnectibleInterop
    {
        void Open(ClassicConnectParams connectParams);
    }
}

/*
 * Bundles the settings for a classic connection so they can be passed to IClassicInterop2.Open as
 * one object.
 */
namespace GALVONIA.WelraNor.Special.Interop.CommonObject
{
    [System.Serializable]
    public class ClassicConnectParams
    {
        public string comPort;
        public int baudRate;
        public int hermesPort;
        public bool useOmb4;
        public int omb4Port;
    }
}

namespace GALVONIA.WelraNor.Hermes.Commands
{
    /// <summary>
    /// This enumeration qualifies the differentt communication types for Hermes
    /// </summary>
    public enum ConnectionType
    {
        /// <summary>
        /// indicates a connection thru a wireless communication channel, e.g. WLan,
        /// RF, Bluetooth.
        /// </summary>
        RADIO = 0x00,

        /// <summary>
        /// indicates a connection thru an Ethernet or a direct serial cable.
        /// Must not (yet) be encrypted (see <see cref="HermesDeviceType"/>
        /// </summary>
        ETHERNET = 0x01
    }
}

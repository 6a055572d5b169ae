namespace GALVONIA.WelraNor.Hermes.Commands
{
    /// <summary>
    /// Identifies the client device type.
    /// </summary>
    internal enum HermesDeviceType
    {
        /// <summary>
        /// The SOL unit.
        /// </summary>
        SOL  = 0x00
    }
}

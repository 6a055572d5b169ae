namespace GALVONIA.WelraNor.Hermes.Commands
{
    /// <summary>
    /// This is just a collection of all Hermes Services to make them more 
    /// accessible.
    /// </summary>
    public enum HermesService: int
    {
        /// <summary>
        /// The Device Service.
        /// </summary>
        DEVICE              = 0x00,

        /// <summary>
        /// The File Service.
        /// </summary>
        FILE_IO             = 0x01,

        /// <summary>
        /// The Frontend Service.
        /// </summary>
        FRONTEND            = 0x02,

        /// <summary>
        /// The Cryptography Service.
        /// </summary>
        CRYPTOGRAPHY        = 0x03,

        /// <summary>
        /// The Android Service.
        /// </summary>
        ANDROID             = 0x04,

        /// <summary>
        /// The Logging Service.
        /// </summary>
        LOGGING           = 0x7,

        /// <summary>
        /// The Bluetooth Service
        /// </summary>
        BLUETOOTH = 16,

        /// <summary>
        /// The Scripting Service
        /// </summary>
        SCRIPTING = 14,

        /// <summary>
        /// The Maintenance Service.
        /// </summary>
        MAINTENANCE = 0x0f,

        /// <summary>
        /// The Diagnostics Service.
        /// </summary>
        DIAGNOSTICS = 0x80,

        /// <summary>
        /// The Macro Service.
        /// </summary>
        MACROS      = 0x81,

        /// <summary>
        /// An undefined or invalid Service.
        /// </summary>
        UNKNOWN             = 0xffff
    }
}

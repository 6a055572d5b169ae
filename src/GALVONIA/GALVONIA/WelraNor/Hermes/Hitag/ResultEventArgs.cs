using System;
using GALVONIA.WelraNor.ProtocolLayer;

namespace GALVONIA.WelraNor.Hermes.Hitag
{
    /// <summary>
    /// The Result event of a Hitag Read command. This command is
    /// fired when a Hitag was read or an error occurred.
    /// </summary>
    public class ResultEventArgs : EventArgs
    {
        public ResultEventArgs(ReadHitagResult result, byte[] hitagData)
        {
            this.Result = result;
            this.HitagData = hitagData;
        }

        /// <summary>
        /// The result code of the Hitag operation
        /// </summary>
        public ReadHitagResult Result
        {
            get;
            private set;
        }

        /// <summary>
        /// The bytes of data read from a Hitag card.
        /// Only valid if the result was OK.
        /// </summary>
        public Byte[] HitagData
        {
            get;
            private set;
        }
    }
}

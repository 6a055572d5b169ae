using System;
using GALVONIA.WelraNor.Utils.Hermes;
using GALVONIA.WelraNor.Hermes.Commands;
using NLog;

namespace GALVONIA.WelraNor.Hermes
{
    /// <summary>
    /// EventArgs helper; which allows to send a command block objects via an delegate call
    /// </summary>
    public class ReceivedCommandBlockEventArgs : EventArgs
    {
        private ICommandBlock _block;

        /// <summary>
        /// Constructor of this class
        /// </summary>
        /// <param name="block"></param>
        internal ReceivedCommandBlockEventArgs(ICommandBlock block)
        {
            _block = block;
        }

        /// <summary>
        /// Property to return the command block object 
        /// </summary>
        public ICommandBlock Block
        {
            get { return _block; }
        }
    }
}

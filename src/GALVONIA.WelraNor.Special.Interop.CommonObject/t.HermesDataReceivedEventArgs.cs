/*
 * Event data pairing a source ID with the command blocks received from it, matching the parameters
 * of IHermesClient.Received.
 */
using System;
using System.Collections.Generic;

namespace GALVONIA.WelraNor.Special.Interop.CommonObject
{
    [Serializable]
    public class HermesDataReceivedEventArgs : EventArgs
    {
        /// <summary>
        /// Backs SourceID.
        /// </summary>
        private int _snr;
        /// <summary>
        /// The sequence is stored as given and never enumerated here, so a lazy sequence runs only
        /// when a reader enumerates it.
        /// </summary>
        private IEnumerable<RemotingCommandBlock> _cmdBlocks;

        public HermesDataReceivedEventArgs(int sourceID, IEnumerable<RemotingCommandBlock> cmdBlocks)
        {
            SourceID = sourceID;
            CommandBlocks = cmdBlocks;
        }

        public int SourceID
        {
            get { return _snr; }
            set { _snr = value; }
        }

        public IEnumerable<RemotingCommandBlock> CommandBlocks
        {
            get { return _cmdBlocks; }
            set { _cmdBlocks = value; }
        }
    }
}

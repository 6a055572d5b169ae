// Types of the Hermes channel layer that no file of the part holds, written from their callers and
// implementers (CommunicationManager, TeleProcessingImpl, ConnectionSelector, DeviceRepository).
using System;
using System.Collections.Generic;

namespace GALVONIA.WelraNor.Utils.Hermes
{
    /// <summary>One way to the Hermes handhelds (radio or ethernet); it also carries classic telegrams.</summary>
    interface IHermesCommChannel : IHermesComm, IOMComm
    {
        event EventHandler<ClientConnectedEventArgs> ClientConnected;
        void DisconnectClient(int serialNumber);
    }

    class CommandBlocksReceivedEventArgs : EventArgs
    {
        private readonly int _sourceId;
        private readonly IEnumerable<RawCommandBlock> _commandBlocks;

        public CommandBlocksReceivedEventArgs(int sourceId, IEnumerable<RawCommandBlock> commandBlocks)
        {
            _sourceId = sourceId;
            _commandBlocks = commandBlocks;
        }

        public int SourceId
        {
            get { return _sourceId; }
        }

        public IEnumerable<RawCommandBlock> CommandBlocks
        {
            get { return _commandBlocks; }
        }
    }
}

/*
 * Hermes counterpart of IClassicInterop: clients register and unregister as callbacks, and Send
 * passes command blocks tagged with a source ID.
 */
using System.Collections.Generic;

namespace GALVONIA.WelraNor.Special.Interop.CommonObject
{
    public interface IHermesInterop : IConnectibleInterop
    {
        void Connect(IHermesClient client);
        void Disconnect(IHermesClient client);

        void Send(int sourceID, IEnumerable<RemotingCommandBlock> cmdBlocks);
    }
}

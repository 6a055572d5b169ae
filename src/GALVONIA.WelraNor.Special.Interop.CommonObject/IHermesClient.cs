/*
 * Callback contract through which a Hermes client is handed command blocks received from a source
 * ID.
 */
using System.Collections.Generic;

namespace GALVONIA.WelraNor.Special.Interop.CommonObject
{
    public interface IHermesClient : IClient
    {
        void Received(int sourceID, IEnumerable<RemotingCommandBlock> cmdBlocks);
    }
}

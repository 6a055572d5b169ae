using System;
using System.Collections.Generic;
using System.Net;

namespace GALVONIA.WelraNor.Utils.Hermes
{
    interface IHermesComm : IDisposable
    {
        // Serialnumber / Deviceid of the receiver
        void Send(int receiverId, IEnumerable<RawCommandBlock> commandBlocks);

        event EventHandler<CommandBlocksReceivedEventArgs> Received;
        
        // Returns null on error
        IPAddress GetIPAddress(int receiverId);
    }
}

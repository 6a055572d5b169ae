/*
 * Declares the agent control contract that the loader stops before a library swap and starts once
 * an uploader exists, plus event data holding a current and a new library version.
 */
using System;

namespace PriraRex.AgentServiceInterface
{
    public class NewLibraryReadyEventArgs : EventArgs
    {
        public Version CurrentVersion { get; set; }
        public Version NewVersion { get; set; }
    }

    public interface IAgentManager
    {
        void StartProcessing();
        void StopProcessing();
        void SetStoreId(string storeId);
    }
}

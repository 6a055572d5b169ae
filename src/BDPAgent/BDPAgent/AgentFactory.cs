/*
 * Hands out agent managers by reference across app domains; each GetManager call returns a new
 * Connectivity.ExportAgent.
 */
using PriraRex.AgentServiceInterface;
using PriraRex.Infrastructure;

namespace BDPAgent
{
    public class AgentFactory : System.MarshalByRefObject, IAgentFactory
    {
        public IAgentManager GetManager()
        {
            return new Connectivity.ExportAgent();
        }
    }
}

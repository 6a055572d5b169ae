/*
 * Declares a contract that hands out an IAgentManager instance.
 */
using PriraRex.AgentServiceInterface;

namespace PriraRex.Infrastructure
{
    public interface IAgentFactory
    {
        IAgentManager GetManager();
    }
}

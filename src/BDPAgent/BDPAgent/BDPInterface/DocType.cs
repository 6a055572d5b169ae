/*
 * Kinds of document a finalized check can produce; 0, the default, is Unspecified.
 */
namespace BDPAgent.BDPInterface
{
    public enum DocType
    {
        Unspecified = 0,
        Ticket = 1,
        Bill = 2,
        Note = 3
    }
}

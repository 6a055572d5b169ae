/*
 * Gives mutual exclusion and admits threads in the order they called Enter. Enter draws a ticket
 * from _idCounter and waits on the monitor until _currentId reaches that ticket. Exit advances
 * _currentId and wakes every waiter. Example: with tickets 1 and 2, the holder of ticket 2 waits
 * until the first Exit moves _currentId to 2.
 */
using System.Threading;

namespace BDPAgent
{
    public sealed class QueuedLock
    {
        private readonly object _innerLock;
        private volatile int _idCounter;
        private volatile int _currentId = 1;

        public QueuedLock()
        {
            _innerLock = new object();
        }

        public void Enter()
        {
            int id = Interlocked.Increment(ref _idCounter);
            Monitor.Enter(_innerLock);

            while (id != _currentId)
            {
                // Wait releases the monitor while blocked, so the current holder can reach Exit.
                Monitor.Wait(_innerLock);
            }
        }

        public void Exit()
        {
            Interlocked.Increment(ref _currentId);
            Monitor.PulseAll(_innerLock);
            Monitor.Exit(_innerLock);
        }
    }
}

/*
 * Hands out a first-come, first-served lock. Each caller draws a ticket number and waits on a
 * monitor until the serving number reaches its ticket, so threads enter in arrival order.
 */
using System.Threading;

namespace BDPAgent
{
    public sealed class QueuedLock
    {
        private readonly object _innerLock;
        private volatile int _idCounter;
        private volatile int _currentId;

        public QueuedLock()
        {
            _innerLock = new object();
            // Starts at 1 because the first Interlocked.Increment of _idCounter, from 0, returns
            // ticket 1.
            _currentId = 1;
        }

        public void Enter()
        {
            var id = Interlocked.Increment(ref _idCounter);
            Monitor.Enter(_innerLock);
            while (id != _currentId)
                Monitor.Wait(_innerLock);
        }

        public void Exit()
        {
            // Advancing the serving number and then calling PulseAll wakes every waiter. Only the
            // holder of the next ticket leaves its wait loop; the others wait again.
            Interlocked.Increment(ref _currentId);
            Monitor.PulseAll(_innerLock);
            Monitor.Exit(_innerLock);
        }
    }
}

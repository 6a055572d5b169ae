// Written from its callers (CommServer, WelraNorFacade, DeviceRepository, CommunicationManager,
// TeleProcessingImpl): no file of the part holds it.
using System;
using System.Collections.Generic;
using System.Threading;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Hermes;

namespace GALVONIA.WelraNor.ProtocolLayer
{
    /// <summary>
    /// Runs the callbacks posted by the communication threads on one thread of its own, in the order posted.
    /// An exception thrown by a callback is handed to ErrorProvider.
    /// </summary>
    internal class InputDataSynchronizationContext : IInputDataSynchronizationContext
    {
        /// <summary>
        /// Only Run writes to this logger, when a callback throws.
        /// </summary>
        private static NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.WelraNor.ProtocolLayer.InputDataSynchronizationContext");
        /// <summary>
        /// Callbacks not yet run. Every access locks on this queue, which is also the monitor that
        /// Run waits on and that Post and Dispose pulse.
        /// </summary>
        private readonly Queue<Action> _queue = new Queue<Action>();
        private readonly Thread _thread;
        /// <summary>
        /// Written only under the lock. Post refuses once it is set, and Run returns once it is set
        /// and the queue is empty.
        /// </summary>
        private bool _disposed;

        public event EventHandler<ErrorProviderEventArgs> ErrorProvider;

        public InputDataSynchronizationContext()
        {
            _thread = new Thread(Run);
            _thread.Name = "InputDataSynchronizationContext";
            // Marked background so a context that is never disposed does not keep the process
            // alive.
            _thread.IsBackground = true;
            _thread.Start();
        }

        public void PostTelegram(TelegramReceivedCallback callback, ITelegramType0 telegram)
        {
            // The delegate captures callback and telegram, so the caller returns before the
            // callback runs on the worker thread.
            Post(delegate { callback(telegram); });
        }

        public void PostCommandBlocks(CommandBlocksReceivedCallback callback, int sourceId, IEnumerable<RawCommandBlock> blocks)
        {
            Post(delegate { callback(sourceId, blocks); });
        }

        private void Post(Action action)
        {
            lock (_queue)
            {
                if (_disposed)
                    throw new ObjectDisposedException("InputDataSynchronizationContext");
                _queue.Enqueue(action);
                Monitor.Pulse(_queue);
            }
        }

        private void Run()
        {
            while (true)
            {
                Action action;
                lock (_queue)
                {
                    // The condition is checked again after each wake, because a pulse from Dispose
                    // or a spurious wake can arrive with nothing queued.
                    while (_queue.Count == 0 && !_disposed)
                        Monitor.Wait(_queue);
                    // Reached with an empty queue only after Dispose. Callbacks queued before
                    // disposal still run first; with three queued, all three run and then Run
                    // returns.
                    if (_queue.Count == 0)
                        return;
                    action = _queue.Dequeue();
                }
                try
                {
                    // Runs outside the lock, so a slow callback does not block Post on other
                    // threads.
                    action();
                }
                catch (Exception ex)
                {
                    _logger.Error("InputDataSynchronizationContext: callback failed - ex=" + ex);
                    // The handler is copied to a local so that an unsubscribe between the null
                    // check and the call cannot leave it null.
                    EventHandler<ErrorProviderEventArgs> handler = ErrorProvider;
                    if (handler != null)
                        handler(this, new ErrorProviderEventArgs(this, ex));
                }
            }
        }

        public void Dispose()
        {
            lock (_queue)
            {
                _disposed = true;
                Monitor.Pulse(_queue);
            }
            // Join is skipped when Dispose runs from a callback on the worker thread, which would
            // otherwise wait for itself. The 5 second wait's result is ignored.
            if (Thread.CurrentThread != _thread)
                _thread.Join(5000);
        }
    }
}

/*
 * Adapts System.Threading.Timer to ITimer, raising Elapsed with itself as sender each time the
 * timer fires. The parameterless constructor creates the timer stopped.
 */
using System;
using System.Threading;

namespace GALVONIA.WelraNor.Utils
{
    sealed class ThreadingTimer : ITimer
    {
        public event EventHandler Elapsed;

        private System.Threading.Timer timer;

        public ThreadingTimer()
            : this(Timeout.Infinite, Timeout.Infinite)
        {
        }

        public ThreadingTimer(int dueTime, int period)
        {
            timer = new Timer(this.TimerCallback, null, dueTime, period);
        }

        /// <summary>
        /// dueTime and period are in milliseconds; Timeout.Infinite as the period fires only once.
        /// </summary>
        public void Start(int dueTime, int period)
        {
            timer.Change(dueTime, period);
        }

        public void Stop()
        {
            timer.Change(Timeout.Infinite, Timeout.Infinite);
        }

        /// <summary>
        /// Runs on a thread-pool thread, not on the caller's.
        /// </summary>
        private void TimerCallback(object state)
        {
            if (Elapsed != null)
            {
                Elapsed(this, EventArgs.Empty);
            }
        }

        #region IDisposable Members

        public void Dispose()
        {
            timer.Dispose();
        }

        #endregion
    }
}

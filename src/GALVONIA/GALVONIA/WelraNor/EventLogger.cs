/*
 * Logs when a component starts and finishes handling an event, and warns repeatedly while the
 * handling takes too long. EventScope returns a disposable object that logs the start when it is
 * created and runs a timer. Each timer tick logs the accumulated duration, and Dispose stops the
 * timer and logs the finish, so callers wrap the handling in a using block.
 */
using System;
using System.Timers;
using NLog;

namespace GALVONIA.WelraNor
{
    static class EventLogger
    {
        /// <summary>
        /// This is the interval in milliseconds between long-running warnings. It is read when a
        /// scope is created, so a change affects only scopes created later.
        /// </summary>
        internal static double TimeoutInterval = 10000;
        static readonly Logger _logger = LogManager.GetLogger(typeof(EventLogger).ToString());

        #region work methods

        /// <summary>
        /// Log start/stop message into the log file
        /// </summary>
        /// <param name="component">Name of the component which sends/receives the event</param>
        /// <param name="eventType">Destination or source of the event</param>
        /// <returns></returns>
        internal static IDisposable EventScope(string component, string eventType)
        {
            return new EventScopeObject(component, eventType);
        }

        private static void LogEvent(string component, string eventType, bool isBeginning)
        {
            _logger.Info(String.Format("Component {0} {1} processing of the event {2}", component, isBeginning ? "has started" : "has finished", eventType));
        }

        private static void LogEventTooLong(string component, string eventType, double durationInSeconds)
        {
            _logger.Warn(String.Format("Component {0} did not finish processing of the event {1}. It is taking {2} seconds now.", component, eventType, durationInSeconds));
        }

        #endregion work methods




        #region helper classes

        class EventScopeObject : IDisposable
        {
            readonly string _component;
            readonly string _eventType;
            bool _isDisposed;
            readonly Timer _timer;
            double _totalDuration;

            internal EventScopeObject(string component, string eventType)
            {
                _component = component;
                _eventType = eventType;
                _isDisposed = false;
                LogEvent(_component, _eventType, true);
                // System.Timers.Timer keeps firing on a thread pool thread until it is stopped, so
                // a warning is logged every interval while the scope is open.
                _timer = new Timer(EventLogger.TimeoutInterval);
                _timer.Elapsed += new ElapsedEventHandler(TimerOnElapsed);
                _timer.Start();
            }

            void TimerOnElapsed(object sender, ElapsedEventArgs elapsedEventArgs)
            {
                // Each tick adds the interval in seconds; for example, 10000 ms gives 10, 20 and
                // 30 on successive warnings.
                _totalDuration += _timer.Interval / 1000;
                LogEventTooLong(_component, _eventType, _totalDuration);
            }

            #region IDisposable Members

            public void Dispose()
            {
                // This makes Dispose idempotent, so the finish message is logged once even when
                // the finalizer calls Dispose after an explicit call.
                if (_isDisposed)
                {
                    return;
                }

                _timer.Stop();
                _isDisposed = true;
                LogEvent(_component, _eventType, false);
            }

            ~EventScopeObject()
            {
                Dispose();
            }
            #endregion IDisposable Members
        }

        #endregion helper classes
    }
}

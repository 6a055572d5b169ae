using System;
using GALVONIA.WelraNor.Hermes.Commands;

namespace GALVONIA.WelraNor.Hermes.Ordercard
{
    #region ResultEventArgs
    /// <summary>
    /// Contains all event arguments of the ResultReceived event;
    /// </summary>
    public class ResultEventArgs : EventArgs
    {
        /// <summary>
        /// Creates a new ResultEventArgs object
        /// </summary>
        /// <param name="result"></param>
        /// <param name="transponderId"></param>
        public ResultEventArgs(ReadOrdercardResult result, byte[] transponderId)
        {
            Result = result;
            TransponderId = transponderId;
        }

        /// <summary>
        /// Gets the result value that is returned to the host from the OCF
        /// </summary>
        public ReadOrdercardResult Result { get; private set; }
        /// <summary>
        /// Gets the transponders serial number (might be null)
        /// </summary>
        public byte[] TransponderId { get; private set; }

        /// <summary>
        /// Timeout occourred
        /// </summary>
        [Obsolete("use Result property instead")]
        public bool TimeoutOccurred
        {
            get
            {
                return Result != ReadOrdercardResult.DataReady; 
            }
        }

        public enum ReadOrdercardResult
        { 
            DataReady = 0x00, 
            Timeout = 0x01, 
            Cancelled = 0x02, 
        };
    }
    #endregion

    #region OrdercardImpl (OrdercardService)
    /// <summary>
    /// Implementation of the ordercard service.
    /// </summary>
    internal class OrdercardImpl : IOrdercard, IDisposable
    {
        private readonly GALVONIA.WelraNor.Devices.Hermes.HermesDevice _device;

        #region Constructor

        /// <summary>
        /// Creates a new OrdercardImpl.
        /// </summary>
        /// <param name="device"></param>
        public OrdercardImpl(GALVONIA.WelraNor.Devices.Hermes.HermesDevice device)
        {
            _device = device;
            _device.DeviceService.Ordercard.ResultReceived += new EventHandler<ResultEventArgs>(Ordercard_OrdercardEnabled);
        }

        #endregion

        #region Misc
        private void Ordercard_OrdercardEnabled(object sender, ResultEventArgs e)
        {
            if (ResultReceived != null)
            {
                using (EventLogger.EventScope( "Ordercard", "ResultReceived"))
                {
                    ResultReceived(this, e);
                }
            }
        }
        #endregion Misc

        #region IOrdercard Implementation

        /// <summary>
        /// Activates the ordercard feature.
        /// </summary>
        /// <param name="timeout">The timeout.</param>
        public void Enable(byte timeout)
        {
            _device.DeviceService.Ordercard.Enable(timeout);
        }

        /// <summary>
        /// Disables the ordercard feature.
        /// </summary>
        public void Disable()
        {
            _device.DeviceService.Ordercard.Disable();
        }

        /// <summary>
        /// Occurrs when ordercards are detected or a timeout occurs
        /// </summary>
        public event EventHandler<ResultEventArgs> ResultReceived;

        #endregion

        #region IDisposable Members

        public void Dispose()
        {
            _device.DeviceService.Ordercard.ResultReceived -= new EventHandler<ResultEventArgs>(Ordercard_OrdercardEnabled);
        }

        #endregion
    }
    #endregion
}

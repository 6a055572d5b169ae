using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Hermes.Hitag;

namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    class Hitag : SubSystem, IHitag
    {

        private readonly IHermesDevice _device;

        public Hitag(IHermesDevice device)
        {
            _device = device;
        }

        private bool _readIsPending = false;

        /// <summary>
        /// Start a Hitag read operation. The command
        /// returns immediately. Once the result is available
        /// the <see cref="ReadFinished"/> event is fired.
        /// Only one Hitag read can be active at a time.
        /// </summary>
        /// <param name="mode">The read mode.</param>
        /// <param name="timeout">Timeout in seconds. The allowed range is between 0 and 255,
        /// a value of zero is rejected.</param>
        public void ReadHitag(Mode mode, int timeout)
        {
            if (timeout < 0 || timeout > 255)
                throw new ArgumentOutOfRangeException("timeout", "Only values between 0 and 255 are supported");

            ReadHitag(mode, (byte)timeout);
        }

        /// <summary>
        /// Start a Hitag read operation. The command
        /// returns immediately. Once the result is available
        /// the <see cref="ReadFinished"/> event is fired.
        /// Only one Hitag read can be active at a time.
        /// </summary>
        /// <param name="mode">The read mode.</param>
        /// <param name="timeout">Timeout in seconds. It has to be greater than zero.</param>
        public void ReadHitag(Mode mode, byte timeout)
        {
            if (_readIsPending)
                throw new InvalidOperationException("A Read-Hitag operation is in progress - cannot start a second one!");
            if (timeout == 0)
                throw new ArgumentOutOfRangeException("timeout", "Timeout has to be greater than zero");

            byte[] data = { 0x1, (byte)mode , timeout };
            _device.Commands.AddCMDBlock(0, 5, false, ProtocolFactory.CreateCommand(data));

            _readIsPending = true;
        }

        /// <summary>
        /// Abort a Hitag Read operation.
        /// This method only has an effect if Hitag Read operation has been stared
        /// using <see cref="ReadHitag"/>. Otherwise it is ignored.
        /// </summary>
        public void CancelReadHitag()
        {
            if (_readIsPending)
            {
                byte[] data = { 0x02 };
                _device.Commands.AddCMDBlock(0, 5, false, ProtocolFactory.CreateCommand(data));
            }
        }

        /// <summary>
        /// Notifies a listener that a Hitag read operation has finished.
        /// </summary>
        public event EventHandler<ResultEventArgs> ReadFinished;


        #region IDeviceSubSystem Members

        internal override void HandleSubsystemCommand(IList<byte> commandData)
        {
            byte command = commandData[0];

            if (1 == command)
            {
                if (!_readIsPending)
                {
                    throw new InvalidOperationException("Did not expect Read Result now!");
                }

                ReadHitagResult result = (ReadHitagResult)commandData[1];
                if (ReadHitagResult.Successfull == result)
                {
                    byte size = commandData[2];
                    var tmp = new List<byte>();
                    for (int i = 3; i < (size + 3); ++i)
                    {
                        tmp.Add(commandData[i]);
                    }
                    OnReadFinished(result, tmp.ToArray());
                }
                else
                {
                    OnReadFinished(result, null);
                }
            }
        }

        protected virtual void OnReadFinished(ReadHitagResult result, Byte[] hitagData)
        {
            _readIsPending = false;
            if (ReadFinished != null)
            {
                ReadFinished(_device, new ResultEventArgs(result, hitagData));
            }
        }

        internal override void Reset()
        {
            _readIsPending = false;
            ReadFinished = null;
        }
        #endregion

    }
}

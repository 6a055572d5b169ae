/*
 * Drives the device's ordercard reader. Enable and Disable add commands 0x10 (with a timeout) and
 * 0x11 for the DEVICE service. DeviceService forwards ENABLE_ORDERCARD_RESULT blocks to
 * HandleCommandBlock, which validates the result code, extracts the card data when the result is
 * DataReady, and raises ResultReceived.
 */
using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.Ordercard;
using GALVONIA.WelraNor.Devices.Hermes;
using GALVONIA.WelraNor.ProtocolLayer;

namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    internal class Ordercard
    {
        private HermesDevice _device;
        internal Ordercard(HermesDevice device)
        {
            _device = device;
        }

        /// <summary>
        /// Enables the ordercard reader.
        /// </summary>
        public void Enable(byte timeout)
        {
            // Zero is rejected, so the accepted timeout range is 1 to 255.
            if(timeout == 0)
                throw new ArgumentException("The timeout value when enabling the ordercard must be in [1;255]", "timeout");
            List<byte> cmd = new List<byte>() { (byte)0x10, timeout }; // Command is: enable card reader
            _device.Commands.AddCMDBlock((byte)HermesService.DEVICE, (byte)0x00, false,
                                        ProtocolFactory.CreateCommand(cmd)
                                        );
        }

        /// <summary>
        /// Disables the ordercard reader.
        /// </summary>
        public void Disable()
        {
            List<byte> cmd = new List<byte>() { (byte)0x11 };
            _device.Commands.AddCMDBlock((byte)HermesService.DEVICE, (byte)0x00, false,
                                        ProtocolFactory.CreateCommand(cmd)
                                        );
        }

        /// <summary>
        /// Raised when the device sends an ordercard read result.
        /// </summary>
        public event EventHandler<ResultEventArgs> ResultReceived;

        internal void HandleCommandBlock(ICommandBlock cmdBlock)
        {
            ResultEventArgs.ReadOrdercardResult result = getOperationResult(cmdBlock);
            // Results other than DataReady still report an empty array, never null.
            byte[] cardData = new byte[0];
            if (result == ResultEventArgs.ReadOrdercardResult.DataReady)
            {
                // Byte 2 is the data length and the data starts at index 3. For example, a length
                // of 4 copies bytes 3 to 6.
                int dataSize = cmdBlock.CommandData[2];
                cardData = new byte[dataSize];
                for (int i = 0; i < dataSize; i++)
                {
                    cardData[i] = cmdBlock.CommandData[i + 3];
                }
            }

            if (ResultReceived != null)
            {
                using (EventLogger.EventScope("Ordercard", "ResultReceived"))
                {
                    // The event sender is this Ordercard, not the device.
                    ResultReceived(this, new ResultEventArgs(result, cardData));
                }
            }
        }

        /// <summary>
        /// Byte 1 must be a defined ReadOrdercardResult value; any other value throws before
        /// ResultReceived is raised.
        /// </summary>
        private static ResultEventArgs.ReadOrdercardResult getOperationResult(ICommandBlock cmdBlock)
        {
            int opResult = cmdBlock.CommandData[1];
            if (Enum.IsDefined(typeof(ResultEventArgs.ReadOrdercardResult), opResult))
            {
                return (ResultEventArgs.ReadOrdercardResult)opResult;
            }
            else
            {
                throw new InvalidOperationException(
                    String.Format("Unexpected result of reading ordercard operation: {0}",
                                  opResult)
                );
            }
        }

        internal void Reset()
        {
            // Only subscribers are dropped; no disable command is sent to the reader.
            ResultReceived = null;
        }
        
    }
}

using System;
using System.Collections.Generic;
using NLog;
using GALVONIA.WelraNor.Hermes.Commands;

namespace GALVONIA.WelraNor.Hermes.Diagnostics
{
    #region DiagnosticsService
    /// <summary>
    /// Implementation of the diagnostics service.
    /// </summary>
    internal class DiagnosticsService : ServiceBase, IDiagnostics
    {
        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.Hermes.Diagnostics");

        /// <summary>
        /// Command code of a ping request and its echo reply
        /// </summary>
        private const byte ECHO_COMMAND = 0x01;

        /// <summary>
        /// Creates a new diagnostics service for a device.
        /// </summary>
        /// <param name="target">the target device</param>
        public DiagnosticsService(IHermesDevice target)
            : base(target, HermesService.DIAGNOSTICS)
        {
            ReceivedCommandBlock += new EventHandler<ReceivedCommandBlockEventArgs>(DiagnosticsService_ReceivedCommandBlock);
        }

        private void DiagnosticsService_ReceivedCommandBlock(object sender, ReceivedCommandBlockEventArgs e)
        {
            if (e.Block.ID == 0)
            {
                HandleServiceCommand(e.Block.CommandData);
            }
        }

        private void HandleServiceCommand(IList<byte> commandData)
        {
            if (commandData[0] == ECHO_COMMAND && EchoReplyReceived != null)
            {
                EchoReplyReceived(this, new EchoReplyReceivedEventArgs(new DataPackageView(commandData, 2, commandData[1])));
            }
        }

        /// <summary>
        /// Sends a ping with the given data to the device.
        /// </summary>
        /// <param name="data">Data that is echoed back by the device (maximum 255 bytes)</param>
        public void Ping(IList<byte> data)
        {
            if (data.Count > byte.MaxValue)
            {
                throw new InvalidOperationException("Ping data exceeds maximum size of " + byte.MaxValue.ToString() + " bytes");
            }
            List<byte> command = new List<byte>(data.Count + 2);
            command.Add(ECHO_COMMAND);
            command.Add((byte)data.Count);
            command.AddRange(data);
            AddCommand(command);
        }

        /// <summary>
        /// Occurrs when the device answers a ping.
        /// </summary>
        public event EventHandler<EchoReplyReceivedEventArgs> EchoReplyReceived;
    }
    #endregion

    #region EchoReplyReceivedEventArgs
    /// <summary>
    /// Contains all event arguments for the EchoReplyReceived event.
    /// </summary>
    internal class EchoReplyReceivedEventArgs : EventArgs
    {
        private readonly IList<byte> _data;

        /// <summary>
        /// Gets the data echoed by the device.
        /// </summary>
        public IList<byte> Data
        {
            get { return _data; }
        }

        public EchoReplyReceivedEventArgs(IList<byte> data)
        {
            _data = data;
        }
    }
    #endregion
}

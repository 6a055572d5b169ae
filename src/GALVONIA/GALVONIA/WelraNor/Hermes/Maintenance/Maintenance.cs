using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.Devices.Hermes;
using GALVONIA.WelraNor.Hermes.Commands;

namespace GALVONIA.WelraNor.Hermes.Maintenance
{
    #region SetupExitedEventArgs
    /// <summary>
    /// Contains all event arguments for SetupExited event.
    /// </summary>
    public class SetupExitedEventArgs : EventArgs
    {
        private SetupExitMode exitMode;
        private bool clientRestarts;

        internal SetupExitedEventArgs(SetupExitMode exitMode, bool clientRestarts)
        {
            this.exitMode = exitMode;
            this.clientRestarts = clientRestarts;
        }

        /// <summary>
        /// Gets the setup's exit mode.
        /// </summary>
        public SetupExitMode ExitMode
        {
            get { return exitMode; }
        }

        /// <summary>
        /// Gets a bool indicating whether the client software restarts after
        /// setup closed.
        /// </summary>
        public bool ClientRestarts
        {
            get { return clientRestarts; }
        }
    }
    #endregion

    #region UidReceivedEventArgs
    /// <summary>
    /// Contains all event arguments for UidReceived event.
    /// </summary>
    internal class UidReceivedEventArgs : EventArgs
    {
        private List<byte> m_uid = new List<byte>();

        /// <summary>
        /// Internal constructor for creating an instance.
        /// </summary>
        /// <param name="uid">List of bytes of data of device identification. 
        /// i.e. serial number of CPU.</param>
        internal UidReceivedEventArgs(List<byte> uid)
        {
            m_uid = uid;
        }

        public IList<byte> Uid
        {
            get { return m_uid; }
        }
    }
    #endregion

    #region MeasuredBrightnessEventArgs
    /// <summary>
    /// Contains all event arguments for MeasuredBrightness event.
    /// </summary>
    internal class MeasuredBrightnessEventArgs : EventArgs
    {
        /// <summary>
        /// Brightness value reported by the device when measuring failed
        /// </summary>
        private const ushort MEASURING_FAILED = 0xFFFF;

        private ushort brightness;
        private bool successful;

        internal MeasuredBrightnessEventArgs(ushort brightness)
        {
            this.brightness = brightness;
            successful = ( brightness != MEASURING_FAILED );
        }

        public bool Successfull
        {
            get { return successful; }
        }

        public ushort Brightness
        {
            get { return brightness; }
        }
    }
    #endregion

    #region BrightnessEventArgs
    /// <summary>
    /// Contains event arguments for events for getting brightness values
    /// </summary>
    internal class BrightnessEventArgs : EventArgs
    {
        private readonly GetBrightnessStatus _status;
        private readonly double _value;

        internal BrightnessEventArgs(GetBrightnessStatus status, double value)
        {
            _status = status;
            _value = value;
        }

        /// <summary>
        /// The result state of the device to measure the brightness
        /// </summary>
        public GetBrightnessStatus Status
        {
            get { return _status; }
        }

        /// <summary>
        /// The resulting brightness
        /// </summary>
        public double Value
        {
            get { return _value; }
        }
    }
    #endregion

    #region ReceivedMessageEventArgs
    /// <summary>
    /// Contains all event arguments for ReceivedMessage event.
    /// </summary>
    public class ReceivedMessageEventArgs : EventArgs
    {
        private string message = String.Empty;

        internal ReceivedMessageEventArgs(string message)
        {
            this.message = message;
        }

        public string Message
        {
            get { return message; }
        }
    }
    #endregion

    #region MessageConfirmedByDeviceEventArgs
    /// <summary>
    /// Contains all event arguments for MessageConfirmedByDevice event.
    /// </summary>
    internal class MessageConfirmedByDeviceEventArgs : EventArgs
    {
        private ushort  id;

        internal MessageConfirmedByDeviceEventArgs(ushort id)
        {
            this.id = id;
        }

        public ushort Id
        {
            get { return id; }
        }
    }
    #endregion
}

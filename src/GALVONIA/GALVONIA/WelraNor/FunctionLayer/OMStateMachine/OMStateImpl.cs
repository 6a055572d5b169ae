/*
 * Common base for classic-device states. Each state holds the device that the context assigns on
 * transition. It reads the per-device shared states and data from the context's Tag. It turns
 * incoming type-0 telegrams into an event for subclasses to handle. The context calls
 * ProcessReceivedTelegram on the current state; telegrams of other types are ignored at this
 * level.
 */
using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.Utils;
using GALVONIA.State.GenericStateMachine;
using NLog;
using GALVONIA.WelraNor.Devices.Classic;
using GALVONIA.WelraNor.RalraRia;

namespace GALVONIA.WelraNor.FunctionLayer.OMStateMachine
{
    #region Class: OMStateImpl
    internal abstract class OMStateImpl : GenericState, IOMState
    {
        #region Private fields
        /// <summary>
        /// The logger is named after OMStateImpl's full type name, so every subclass instance logs
        /// through this one logger.
        /// </summary>
        private static Logger _logger = LogManager.GetLogger(typeof(OMStateImpl).ToString());  // Instance of the logger interface
        /// <summary>
        /// This is assigned by the context's ExecuteTransition before the state becomes current.
        /// </summary>
        private IClassicDevice _targetDevice;
        #endregion

        #region Public events
        /// <summary>
        /// Subclasses subscribe to handle type-0 telegrams; with no subscriber, such telegrams are
        /// dropped.
        /// </summary>
        protected event ReceivedTelegramType0EventHandler ReceivedTelegramType0;
        #endregion

        #region Constructor
        // Creates a OMStateImpl state.
        public OMStateImpl()
			: base()
        {
            _logger.Debug("OMStateImpl.OMStateImpl");
        }
        #endregion

        #region Properties
        /// <summary>
        /// Named state instances are kept in the context's Tag, so all states of one device share
        /// the same dictionary. This throws if the Tag is not an IDeviceDataRepository or its
        /// States is null.
        /// </summary>
        protected IDictionary<string, IOMState> States
        {
            get
            {
				IDeviceDataRepository deviceData = Context.Tag as IDeviceDataRepository;
				if (deviceData == null)
				{
					throw new Exception("The states context data is not of type IDeviceDataRepository.");
				}


				if (deviceData.States == null)
				{
					throw new Exception("The states collection of the context does not have the correct type (IDictionary<string, IOMState>).");
				}

				return deviceData.States;
            }
        }
        /// <summary>
        /// Per-device values are shared through the context's Tag in the same way, and the same two
        /// failure cases throw.
        /// </summary>
        protected IDictionary<string, Object> Data
        {
            get
            {
				IDeviceDataRepository deviceData = Context.Tag as IDeviceDataRepository;
				if (deviceData == null)
				{
					throw new Exception("The context data is not of type IDeviceDataRepository.");
				}

                if (deviceData.Data == null)
                {
					throw new Exception("The data collection of the context does not have the correct type (IDictionary<string, object>).");
                }

				return deviceData.Data;
            }
        }
        public IClassicDevice Device
        { 
            get 
            {
                _logger.Debug("OMStateImpl.Device get");
                return _targetDevice; 
            }
            set 
            {
                _logger.Debug("OMStateImpl.Device set");
                _targetDevice = value; 
            }
        }

        /// <summary>
        /// Device must already be set, which ExecuteTransition does before this state becomes
        /// current.
        /// </summary>
        internal GALVONIA.WelraNor.RalraRia.ICommands Commands
        {
            get
            {
                _logger.Debug("OMStateImpl.Commands get");
                return _targetDevice.Commands;
            }
        }
        #endregion
        #region ProcessReceivedTelegram
        public void ProcessReceivedTelegram(ITelegram tele)
		{
            _logger.Debug("OMStateImpl.ProcessReceivedTelegram");
            // The as-cast makes null and non-type-0 telegrams fall through without any effect.
            ITelegramType0 tele0 = (tele as ITelegramType0);
            if (tele0 != null)
            {
                if (this.ReceivedTelegramType0 != null)
                {
                    ReceivedTelegramType0EventArgs e = new ReceivedTelegramType0EventArgs(tele0);
                    this.ReceivedTelegramType0(this, e);
                }
            }
        }
        #endregion
    }
    #endregion
}
